Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Pelravia
Imports Pelravia.Bank
Imports MelleLio

Partial Class AccountDetails
    Inherits System.Web.UI.Page


    ''' <summary>
    ''' Runs on every request. On the first load it binds the account grid, which checks the first
    ''' row. It then reads the aid and oid query values into session state and shows any Msg text.
    ''' Outside the IsPostBack test it always calls checked_changed, so the detail panel is reloaded
    ''' for whichever grid row is checked on every request.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Not IsPostBack Then
            Try
                ' Bind the Account No Grid for PROP on page load 
                BindAccountGrid()

                ' Binding of the account Id from the session 

                If Not Request("aid") Is Nothing Then
                    ' Both aid and oid must be present. The CType conversions below throw on
                    ' non-numeric text, and the Catch shows that exception's message in a message
                    ' box.
                    If Not Request("oid") Is Nothing Then
                        Dim accountId As Integer
                        Dim orgElementId As Integer
                        accountId = CType(Request("aid"), Integer)
                        orgElementId = CType(Request("oid"), Integer)
                        ' Reached only after both query values have already converted to integers.
                        If Not String.IsNullOrEmpty(Request("aid")) Then

                            Dim myAccountvalue As New DataSet
                            ' The raw query text is stored here and converted back to an integer
                            ' on the following service call.
                            Session.Add("HelpDesk_AccountId", Request("aid"))
                            SessionHelper.SelectedAccountOrgElementId = Request("oid")
                            Dim Accountdetailsproxy As New WsHelpDesk.Proxy.AppGlobalClient
                            ' GetAccountBasicDetails returns a DataSet that is read by position,
                            ' not by column name.
                            myAccountvalue = Accountdetailsproxy.GetAccountBasicDetails(CType(Session("HelpDesk_AccountId"), Integer), CType(Request("oid"), Integer))
                            Accountdetailsproxy.Close()
                            ' The first column of row 0 becomes the account head id and the first
                            ' column of row 1 becomes the account type code. A result with fewer
                            ' than two rows throws, and the Catch reports it.
                            Session.Add("HelpDesk_AccountHeadId", myAccountvalue.Tables(0).Rows(0)(0).ToString())
                            Session.Add("HelpDesk_AccountTypeCode", myAccountvalue.Tables(0).Rows(1)(0).ToString())

                        End If

                    End If
                End If
                ' Any Msg query text is shown whether or not aid and oid were supplied, so a
                ' redirecting page can pass a message here.
                If Not String.IsNullOrEmpty(Request("Msg")) Then
                    UserControls.MessageBox.Show(Request("Msg"))
                End If

            Catch ex As Exception
                ' Failures in binding or the basic-details lookup are shown to the user;
                ' checked_changed still runs afterwards.
                UserControls.MessageBox.Show(ex.Message)
            End Try
        End If
        ' Because this sits outside the IsPostBack test, paging, row editing and balance-toggle
        ' postbacks all re-fetch the details of the checked row.
        checked_changed()

    End Sub

    ''' <summary>
    ''' Scans every row on the current grid page and, for each checked radio button, fetches that
    ''' account's details with GetAccountDetails and fills the labels. It stores accountId and
    ''' orgElementId in ViewState, where the PreRender handlers read them to build popup links.
    ''' Table 0 holds the account and client row, tables 1 and 2 go to session, and tables 3 and 4
    ''' feed the type-specific panels. If several rows are checked, the last one processed leaves
    ''' its values on screen.
    ''' </summary>
    Public Sub checked_changed()
        Try
            Dim accountdetailtable As New DataSet


            ' The row index is also used as the DataKeys index, since both cover only the current
            ' page.
            For rowindex As Integer = 0 To uxaccountdetailsGV.Rows.Count - 1
                Dim RadioButton As RadioButton = CType(uxaccountdetailsGV.Rows(rowindex).Cells(0).FindControl("uxselectrdo"), RadioButton)
                Dim AccountId As HiddenField = CType(uxaccountdetailsGV.Rows(rowindex).Cells(0).FindControl("hidgridaccountId"), HiddenField)
                ' Reads OrgElementId from the grid's DataKeys, so the grid's DataKeyNames must
                ' include OrgElementId or this lookup fails.
                Dim OrgElementId As Integer = Convert.ToInt32(uxaccountdetailsGV.DataKeys(rowindex).Values("OrgElementId"))


                If (RadioButton.Checked = True) Then
                    Dim accountDetails As New WsHelpDesk.Proxy.ClientClient
                    accountdetailtable = accountDetails.GetAccountDetails(OrgElementId, CType(AccountId.Value, Integer))
                    accountDetails.Close()
                    ' StateBag.Add updates an existing key, so these always hold the most recently
                    ' processed checked row.
                    Me.ViewState.Add("accountId", AccountId.Value)
                    Me.ViewState.Add("orgElementId", OrgElementId)
                    If accountdetailtable.Tables.Count > 0 Then
                        If accountdetailtable.Tables(0).Rows.Count > 0 Then
                            ' Parsed from text; this value decides which of the loan, FD or RD
                            ' panels is loaded further down.
                            Dim AccountTypeCode As Integer = CType(accountdetailtable.Tables(0).Rows(0)("AccountTypeCode").ToString(), Integer)
                            uxAccountdetailPnl.Visible = True
                            ' A positive balance gets " Cr", a negative one keeps its minus sign
                            ' and gets " Dr", and zero gets no suffix. For example, 1234.5 gives
                            ' "1234.50 Cr" and -20 gives "-20.00 Dr". The sign is tested after
                            ' rounding to two places, so 0.004 shows as "0.00" with no suffix. A
                            ' null or empty value shows "0.00".
                            If Not String.IsNullOrEmpty(accountdetailtable.Tables(0).Rows(0)("Balance").ToString()) Then
                                If Val(Decimal.Parse(accountdetailtable.Tables(0).Rows(0)("Balance")).ToString("#0.00")) > 0 Then
                                    uxClientBalance.Text = Decimal.Parse(accountdetailtable.Tables(0).Rows(0)("Balance")).ToString("#0.00") & " Cr"
                                ElseIf Val(Decimal.Parse(accountdetailtable.Tables(0).Rows(0)("Balance")).ToString("#0.00")) < 0 Then
                                    uxClientBalance.Text = Decimal.Parse(accountdetailtable.Tables(0).Rows(0)("Balance")).ToString("#0.00") & " Dr"
                                Else
                                    uxClientBalance.Text = Decimal.Parse(accountdetailtable.Tables(0).Rows(0)("Balance")).ToString("#0.00")
                                End If
                            Else
                                uxClientBalance.Text = "0.00"
                            End If

                            ' The withdrawable balance follows the same Cr/Dr and empty-value
                            ' rules as the balance above.
                            If Not String.IsNullOrEmpty(accountdetailtable.Tables(0).Rows(0)("WithdrawableBalance").ToString()) Then
                                If Val(Decimal.Parse(accountdetailtable.Tables(0).Rows(0)("WithdrawableBalance")).ToString("#0.00")) > 0 Then
                                    uxClientWBalance.Text = Decimal.Parse(accountdetailtable.Tables(0).Rows(0)("WithdrawableBalance")).ToString("#0.00") & " Cr"
                                ElseIf Val(Decimal.Parse(accountdetailtable.Tables(0).Rows(0)("WithdrawableBalance")).ToString("#0.00")) < 0 Then
                                    uxClientWBalance.Text = Decimal.Parse(accountdetailtable.Tables(0).Rows(0)("WithdrawableBalance")).ToString("#0.00") & " Dr"
                                Else
                                    uxClientWBalance.Text = Decimal.Parse(accountdetailtable.Tables(0).Rows(0)("WithdrawableBalance")).ToString("#0.00")
                                End If

                            Else
                                uxClientWBalance.Text = "0.00"
                            End If



                            uxClientAccountTitle.Text = accountdetailtable.Tables(0).Rows(0)("HeadName").ToString()
                            ' Cleared first so that a previously loaded account's date does not
                            ' remain when this row's date is empty.
                            uxClientAccountOpenDate.Text = ""
                            If (accountdetailtable.Tables(0).Rows(0)("AccountOpenDate").ToString() <> "") Then
                                ' Formatted as day, abbreviated month name and four-digit year,
                                ' using the current culture's month names.
                                uxClientAccountOpenDate.Text = DateTime.Parse(accountdetailtable.Tables(0).Rows(0)("AccountOpenDate")).ToString("dd-MMM-yyyy")
                            End If
                            uxBranchName.Text = accountdetailtable.Tables(0).Rows(0)("Name").ToString()
                            uxCurrency.Text = accountdetailtable.Tables(0).Rows(0)("Currency").ToString()
                            uxClientAddress1.Text = accountdetailtable.Tables(0).Rows(0)("AddressLine1").ToString()
                            uxClientAddress2.Text = accountdetailtable.Tables(0).Rows(0)("AddressLine2").ToString()
                            uxCustomerId.Text = accountdetailtable.Tables(0).Rows(0)("ClientId").ToString()
                            uxClientCity.Text = accountdetailtable.Tables(0).Rows(0)("CityName").ToString()
                            uxClientCountry.Text = accountdetailtable.Tables(0).Rows(0)("Country").ToString()
                            uxClientEmail.Text = accountdetailtable.Tables(0).Rows(0)("Email").ToString()
                            uxClientTelephone.Text = accountdetailtable.Tables(0).Rows(0)("Telephone1").ToString()
                            uxClientMobile.Text = accountdetailtable.Tables(0).Rows(0)("Mobile").ToString()
                            ' The label is assigned twice; only the Nationality column's value
                            ' stays displayed.
                            uxClientNationality.Text = accountdetailtable.Tables(0).Rows(0)("Description").ToString()
                            uxClientNationality.Text = accountdetailtable.Tables(0).Rows(0)("Nationality").ToString()
                            ' A ClientType of 1 relabels the date field as a registration date;
                            ' every other value labels it as a date of birth.
                            If Val(accountdetailtable.Tables(0).Rows(0)("ClientType")) = 1 Then
                                uxlblDOB.Text = "Date Of Registration"
                            Else
                                uxlblDOB.Text = "Date Of Birth:"
                            End If
                            ' Cleared for the same reason as the open date, before an optional
                            ' parse.
                            uxDateOfBirth.Text = ""
                            If (accountdetailtable.Tables(0).Rows(0)("DateofBirth").ToString() <> "") Then
                                uxDateOfBirth.Text = DateTime.Parse(accountdetailtable.Tables(0).Rows(0)("DateofBirth")).ToString("dd-MMM-yyyy")
                            End If


                            uxClientName.Text = accountdetailtable.Tables(0).Rows(0)("ClientName").ToString()


                            ' The joint-holder and nominee tables are kept in session under the
                            ' Joint and Nominee keys, replacing the tables from any earlier
                            ' selection.
                            If accountdetailtable.Tables.Count > 0 Then
                                Session("Joint") = accountdetailtable.Tables(1)

                            End If
                            If accountdetailtable.Tables.Count > 0 Then
                                Session("Nominee") = accountdetailtable.Tables(2)

                            End If

                            ' Capture Inward Clearing Amount from client void 
                            Dim Myproxy As New WsHelpDesk.Proxy.AppGlobalClient
                            ' flg stays 0 when the feature lookup returns no row, and in that case
                            ' the inward clearing controls are hidden.
                            Dim flg As Integer = 0
                            Dim InwordClrg As DataSet
                            ' The UNDER_CLEARING_INWARD_DETAIL feature setting is fetched again on
                            ' every call; its first cell must be integer text.
                            InwordClrg = Myproxy.getFeature("UNDER_CLEARING_INWARD_DETAIL")
                            Myproxy.Close()
                            If Not InwordClrg Is Nothing AndAlso InwordClrg.Tables.Count > 0 AndAlso InwordClrg.Tables(0).Rows.Count > 0 Then
                                flg = CType(InwordClrg.Tables(0).Rows(0)(0).ToString(), Integer)
                            End If
                            Dim UnappliedAmount As DataSet
                            If (flg = 1) Then
                                Dim obj As New WsHelpDesk.Proxy.ClientClient
                                ' Shown as the default when the service returns no row for the
                                ' account.
                                uxInwardClearingAmount.Text = " 0.00"
                                ' Uses the account id just saved to ViewState, together with this
                                ' row's OrgElementId.
                                UnappliedAmount = obj.GetInwordClearingAmount(CType(ViewState("accountId"), Integer), OrgElementId, 0)
                                obj.Close()
                                If Not UnappliedAmount Is Nothing AndAlso UnappliedAmount.Tables.Count > 0 AndAlso UnappliedAmount.Tables(0).Rows.Count > 0 Then
                                    uxInwardClearingAmount.Text = UnappliedAmount.Tables(0).Rows(0)("uncleared amount").ToString()
                                End If
                                uxInwardClearingAmountLink.Visible = True
                                uxInwardClearingAmount.Visible = True
                            Else
                                uxInwardClearingAmountLink.Visible = False
                                uxInwardClearingAmount.Visible = False
                            End If


                            ' All type-specific panels are hidden first. LoadLoanDetails,
                            ' LoadFDDetails and LoadRDDetails re-show uxOtherDetails and their own
                            ' panel only when table 3 has a row, so a panel from a previously
                            ' selected account does not stay visible.
                            uxOtherDetails.Visible = False
                            uxLnAccDetailPnl.Visible = False
                            uxFDAccDetailPnl.Visible = False
                            uxRDAccDetailPnl.Visible = False
                            If AccountTypeCode = 81 Then
                                'Loan Account
                                If accountdetailtable.Tables.Count > 0 Then
                                    If accountdetailtable.Tables(3).Rows.Count > 0 Then
                                        LoadLoanDetails(accountdetailtable.Tables(3))
                                    End If
                                End If
                                'Repayment Schedule
                                If accountdetailtable.Tables.Count = 5 Then
                                    ' The repayment schedule is stored only when exactly five
                                    ' tables come back; otherwise any earlier Repayment session
                                    ' value is left as it was.
                                    Session.Add("Repayment", accountdetailtable.Tables(4))
                                End If
                            End If
                            If AccountTypeCode = 75 Then
                                'FD Account
                                If accountdetailtable.Tables.Count > 0 Then
                                    If accountdetailtable.Tables(3).Rows.Count > 0 Then
                                        LoadFDDetails(accountdetailtable.Tables(3))
                                    End If
                                End If
                            End If

                            If AccountTypeCode = 77 Then
                                'RD Account
                                If accountdetailtable.Tables.Count > 0 Then
                                    If accountdetailtable.Tables(3).Rows.Count > 0 Then
                                        LoadRDDetails(accountdetailtable.Tables(3))
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If



            Next
        Catch ex As Exception
            ' An exception stops the loop at the failing row, and labels already set for that row
            ' keep their values.
            UserControls.MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Switches the multiview back to the grid view and loads the accounts for the current user and
    ''' the ParentLoginId session value. It binds the table named Account and checks the first row's
    ''' radio button. Rebinding recreates the rows, so the first row on the current page becomes the
    ''' selection that checked_changed later picks up. The page must have at least one row, or the
    ''' Rows(0) lookup throws.
    ''' </summary>
    Public Sub BindAccountGrid()
        'reset view to the Account Grid(default view). 
        uxHelpDeskMV.SetActiveView(uxAccountDetailsGridView)

        Dim accountTable As DataSet
        Dim myproxy As New WsHelpDesk.Proxy.AuthenticationClient
        ' In Visual Basic, CType turns a missing ParentLoginId session value (Nothing) into 0.
        accountTable = myproxy.GetHdAccountsAndMenus(SessionHelper.User.UserId, CType(Session("ParentLoginId"), Integer))
        myproxy.Close()
        uxaccountdetailsGV.DataSource = accountTable.Tables("Account")
        uxaccountdetailsGV.DataBind()
        Dim RadioButton As RadioButton = CType(uxaccountdetailsGV.Rows(0).Cells(0).FindControl("uxselectrdo"), RadioButton)
        RadioButton.Checked = True
    End Sub

    ''' <summary>
    ''' Sets the new page index before rebinding so that the new page's rows are bound. The first
    ''' row of that page is then checked and its details are loaded. Page_Load has already run
    ''' checked_changed once earlier in this same postback.
    ''' </summary>
    Protected Sub uxaccountdetailsGV_Pageindexchanging(ByVal sender As Object, ByVal e As System.Web.UI.WebControls.GridViewPageEventArgs)

        uxaccountdetailsGV.PageIndex = e.NewPageIndex
        BindAccountGrid()
        checked_changed()
    End Sub
    Protected Sub uxJointDetailLink_PreRender(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxJointDetailLink.PreRender
        ' ViewState holds accountId only after checked_changed has processed a checked row. Until
        ' then no onclick handler is attached.
        If (Me.ViewState.Item("accountId") <> Nothing) Then
            ' For account 12 this produces
            ' openmodaldialog('JointDetails.aspx?accountid=',12);return false; — the URL prefix
            ' and the id are passed as separate arguments, and returning false cancels the link's
            ' own postback.
            uxJointDetailLink.Attributes.Add("onclick", String.Format("javascript:openmodaldialog('{0}',{1});return false;", "JointDetails.aspx?accountid=", Me.ViewState.Item("accountId").ToString()))
        End If

    End Sub

    Protected Sub uxNomineeDetailsLink_PreRender(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxNomineeDetailsLink.PreRender
        If (Me.ViewState.Item("accountId") <> Nothing) Then
            ' Builds the same kind of handler as the joint-details link, pointing at
            ' NomineeDetails.aspx.
            uxNomineeDetailsLink.Attributes.Add("onclick", String.Format("javascript:openmodaldialog('{0}',{1});return false;", "NomineeDetails.aspx?accountid=", Me.ViewState.Item("accountId").ToString()))
        End If
    End Sub

    ''' <summary>
    ''' The grid's Edit command, raised by the row's uxShowBalance link, is used as a show/hide
    ''' toggle. The first click replaces the link text with that row's balance from its hidden
    ''' field, and the next click restores "Show Balance". If the toggled row is the account loaded
    ''' in the detail panel, that panel's balance labels are shown or hidden as well.
    ''' </summary>
    Private Sub uxaccountdetailsGV_RowEditing(ByVal sender As Object, ByVal e As System.Web.UI.WebControls.GridViewEditEventArgs) Handles uxaccountdetailsGV.RowEditing
        Dim lnkbtn As LinkButton
        Dim AccId As Integer
        Dim EllipseBalance As String
        lnkbtn = CType(uxaccountdetailsGV.Rows(e.NewEditIndex).FindControl("uxShowBalance"), LinkButton)

        If (lnkbtn.Text = "Show Balance") Then
            EllipseBalance = CType(uxaccountdetailsGV.Rows(e.NewEditIndex).FindControl("hdBalance"), HiddenField).Value
            ' An empty hidden balance counts as 0. Because the suffix test is "> 0", zero shows as
            ' "0.00 Dr".
            If EllipseBalance = "" Then EllipseBalance = "0"
            ' Math.Abs drops the sign, so only the suffix carries direction. For example, "-150.5"
            ' gives "150.50 Dr" and "200" gives "200.00 Cr".
            lnkbtn.Text = Math.Abs(CDec(EllipseBalance)).ToString("F2") + IIf(EllipseBalance > 0, " Cr ", " Dr ")
            lnkbtn.ForeColor = Drawing.Color.Navy
            CType(uxaccountdetailsGV.Rows(e.NewEditIndex).FindControl("uxHideBalance"), LinkButton).Visible = True
            AccId = CType(uxaccountdetailsGV.Rows(e.NewEditIndex).FindControl("hidgridaccountId"), HiddenField).Value
            ' Both comparisons are always evaluated because And does not short-circuit. The detail
            ' click handlers are called directly with Nothing arguments, since they never read
            ' sender or e.
            If Me.ViewState("accountId") <> Nothing And Me.ViewState("accountId") = AccId Then
                uxShowBalanceDet_Click(Nothing, Nothing)
                uxShowWBalanceDet_Click(Nothing, Nothing)
            End If

        Else
            ' Hiding resets the detail panel's balance labels whichever row was toggled, not only
            ' when it matches the loaded account.
            uxHideBalanceDet_Click(Nothing, Nothing)
            uxHideWBalanceDet_Click(Nothing, Nothing)
            CType(uxaccountdetailsGV.Rows(e.NewEditIndex).FindControl("uxHideBalance"), LinkButton).Visible = False
            lnkbtn.Text = "Show Balance"
        End If

    End Sub
    ''' <summary>
    ''' Each show/hide pair sets its balance label's visibility and swaps which of its two buttons
    ''' is visible, so only one button of the pair is visible at a time.
    ''' </summary>
    Private Sub uxShowBalanceDet_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxShowBalanceDet.Click
        uxClientBalance.Visible = True
        uxHideBalanceDet.Visible = True
        uxShowBalanceDet.Visible = False
    End Sub
    Private Sub uxHideBalanceDet_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxHideBalanceDet.Click
        uxClientBalance.Visible = False
        uxHideBalanceDet.Visible = False
        uxShowBalanceDet.Visible = True
    End Sub
    ''' <summary>
    ''' The same show/hide pattern as the balance label, applied to the withdrawable-balance label.
    ''' </summary>
    Private Sub uxShowWBalanceDet_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxShowWBalanceDet.Click
        uxClientWBalance.Visible = True
        uxHideWBalanceDet.Visible = True
        uxShowWBalanceDet.Visible = False
    End Sub
    Private Sub uxHideWBalanceDet_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxHideWBalanceDet.Click
        uxClientWBalance.Visible = False
        uxHideWBalanceDet.Visible = False
        uxShowWBalanceDet.Visible = True
    End Sub
    ''' <summary>
    ''' Reads row 0 of the loan details table. Amounts are converted to Double and shown with two
    ''' decimals, for example 50000 becomes "50000.00". Dates and the loan period are assigned as
    ''' they come, through implicit string conversion.
    ''' </summary>
    Private Sub LoadLoanDetails(ByVal Dt As DataTable)
        If Dt.Rows.Count > 0 Then
            uxLoanAmount.Text = CType(Dt.Rows(0)("DisbursementAmount"), Double).ToString("F2")
            uxDisbursementDate.Text = Dt.Rows(0)("DisbursementDate")
            uxlnExpiryAmount.Text = Dt.Rows(0)("ExpiryDate")
            uxlnInstAmount.Text = CType(Dt.Rows(0)("InstallmentAmount"), Double).ToString("F2")
            uxLnPeriod.Text = Dt.Rows(0)("LoanPeriod")
            ' A null interest rate is skipped, which leaves the label's earlier text in place.
            If Not (IsDBNull(Dt.Rows(0)("InterestRate"))) Then
                uxLnInterestRate.Text = Dt.Rows(0)("InterestRate")
            End If
            uxOtherDetails.Visible = True
            uxLnAccDetailPnl.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Fills the FD panel from row 0. Every column here, including the interest rate, is read
    ''' without a DBNull check.
    ''' </summary>
    Private Sub LoadFDDetails(ByVal Dt As DataTable)
        If Dt.Rows.Count > 0 Then
            uxCertificateNumber.Text = Dt.Rows(0)("CertificateNumber")
            uxDepositAmount.Text = CType(Dt.Rows(0)("DepositAmount"), Double).ToString("F2")
            uxDepositDate.Text = Dt.Rows(0)("DepositDate")
            uxDepositPeriod.Text = Dt.Rows(0)("DepositPeriod")
            uxMaturityAmount.Text = CType(Dt.Rows(0)("MaturityAmount"), Double).ToString("F2")
            uxInterestRate.Text = Dt.Rows(0)("InterestRate")
            uxMaturityDate.Text = Dt.Rows(0)("MaturityDate")
            uxSchemeName.Text = Dt.Rows(0)("SchemeName")
            uxOtherDetails.Visible = True
            uxFDAccDetailPnl.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Fills the RD panel from row 0. The installment amount is shown as returned, while the
    ''' maturity amount is formatted to two decimals.
    ''' </summary>
    Private Sub LoadRDDetails(ByVal Dt As DataTable)
        If Dt.Rows.Count > 0 Then
            uxInstallmentAmountRD.Text = Dt.Rows(0)("InstallmentAmount")
            uxDepositPeriodRD.Text = Dt.Rows(0)("DepositPeriod")
            uxMaturityAmountRD.Text = CType(Dt.Rows(0)("MaturityAmount"), Double).ToString("F2")
            uxInterestRateRD.Text = Dt.Rows(0)("InterestRate")
            uxMaturityDateRD.Text = Dt.Rows(0)("MaturityDate")
            uxSchemeNameRD.Text = Dt.Rows(0)("SchemeName")
            uxOtherDetails.Visible = True
            uxRDAccDetailPnl.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Attaches a popup for RepaymentSchedule.aspx with the account id as the second argument, but
    ''' only once an account has been loaded.
    ''' </summary>
    Private Sub uxLnChart_PreRender(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxLnChart.PreRender
        If (Me.ViewState.Item("accountId") <> Nothing) Then
            uxLnChart.Attributes.Add("onclick", String.Format("javascript:openmodaldialog('{0}',{1});return false;", "RepaymentSchedule.aspx?accountid=", Me.ViewState.Item("accountId").ToString()))
        End If
    End Sub

    ' Capture Inward Clearing Amount from client void 
    Private Sub uxInwardClearingAmountLink_PreRender(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxInwardClearingAmountLink.PreRender
        ' The Try lets a failure while building the URL appear as a message box instead of an
        ' unhandled error.
        Try
            If (Me.ViewState.Item("accountId") <> Nothing) Then
                ' For account 12 in org element 3, this produces
                ' openmodaldialog('x_TransactionOtherDetails.aspx?id=12&OrgelementId=',3); the org
                ' element id is passed as the separate second argument.
                uxInwardClearingAmountLink.Attributes.Add("onclick", String.Format("javascript:openmodaldialog('{0}',{1});return false;", "x_TransactionOtherDetails.aspx?id=" & Me.ViewState("accountId").ToString() & "&OrgelementId=", Me.ViewState("orgElementId")))
            End If
        Catch ex As Exception
            UserControls.MessageBox.Show(ex.Message)
        End Try

    End Sub
End Class
