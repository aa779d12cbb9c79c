' STAND-IN: the clients of the bank's help-desk web service, a server that can't be had here.
' They answer from the DataSet XML file that the site's setting HelpDeskDataFile names (a path
' relative to the site's folder), selecting its rows by the ids they are given.
Imports System.Configuration
Imports System.IO
Imports System.Web

Namespace WsHelpDesk.Proxy

    Friend Module HelpDeskData

        Function Load() As DataSet
            Dim data As New DataSet
            data.ReadXml(Path.Combine(HttpRuntime.AppDomainAppPath, ConfigurationManager.AppSettings("HelpDeskDataFile")))
            Return data
        End Function

        ' The rows of a table that the filter selects, as a table of their own.
        Function Rows(ByVal data As DataSet, ByVal table As String, ByVal filter As String) As DataTable
            Return New DataView(data.Tables(table), filter, "", DataViewRowState.CurrentRows).ToTable(table)
        End Function

        Function AccountFilter(ByVal accountId As Integer, ByVal orgElementId As Integer) As String
            Return String.Format("AccountId = '{0}' AND OrgElementId = '{1}'", accountId, orgElementId)
        End Function

    End Module

    Public Class AppGlobalClient

        Private ReadOnly data As DataSet = HelpDeskData.Load()

        ' One column: the account's head id in the first row, its type code in the second.
        Public Function GetAccountBasicDetails(ByVal accountId As Integer, ByVal orgElementId As Integer) As DataSet
            Dim result As New DataSet
            Dim basic As DataTable = result.Tables.Add("AccountBasicDetails")
            basic.Columns.Add("Value")
            For Each account As DataRow In Rows(data, "Account", AccountFilter(accountId, orgElementId)).Rows
                basic.Rows.Add(account("AccountHeadId"))
                basic.Rows.Add(account("AccountTypeCode"))
            Next
            Return result
        End Function

        ' The feature's value (1 on, 0 off), or no row where the feature is unknown.
        Public Function getFeature(ByVal featureCode As String) As DataSet
            Dim result As New DataSet
            Dim feature As DataTable = result.Tables.Add("Feature")
            feature.Columns.Add("Value")
            For Each row As DataRow In data.Tables("Feature").Rows
                If row("FeatureCode").ToString() = featureCode Then feature.Rows.Add(row("Value"))
            Next
            Return result
        End Function

        Public Sub Close()
        End Sub

    End Class

    Public Class ClientClient

        Private ReadOnly data As DataSet = HelpDeskData.Load()

        ' Table 0 the account and its customer, 1 its joint holders, 2 its nominees,
        ' 3 its loan or deposit details, 4 a loan's repayment schedule.
        Public Function GetAccountDetails(ByVal orgElementId As Integer, ByVal accountId As Integer) As DataSet
            Dim result As New DataSet
            Dim account As DataTable = Rows(data, "Account", AccountFilter(accountId, orgElementId))
            account.Columns.Add("Name", GetType(String), "BranchName")
            result.Tables.Add(account)
            For Each table As String In New String() {"Joint", "Nominee", "AccountInfo", "Repayment"}
                result.Tables.Add(Rows(data, table, String.Format("AccountId = '{0}'", accountId)))
            Next
            Return result
        End Function

        ' The amount under inward clearing for the account at the org element.
        Public Function GetInwordClearingAmount(ByVal accountId As Integer, ByVal orgElementId As Integer, ByVal clearingType As Integer) As DataSet
            Dim result As New DataSet
            result.Tables.Add(Rows(data, "InwardClearing", AccountFilter(accountId, orgElementId)))
            Return result
        End Function

        Public Sub Close()
        End Sub

    End Class

    Public Class AuthenticationClient

        Private ReadOnly data As DataSet = HelpDeskData.Load()

        ' The user's accounts, in table "Account".
        Public Function GetHdAccountsAndMenus(ByVal userId As Integer, ByVal parentLoginId As Integer) As DataSet
            Dim result As New DataSet
            result.Tables.Add(Rows(data, "Account", String.Format("UserId = '{0}' AND ParentLoginId = '{1}'", userId, parentLoginId)))
            Return result
        End Function

        Public Sub Close()
        End Sub

    End Class

End Namespace
