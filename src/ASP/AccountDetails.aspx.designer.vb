Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class accountdetails_aspx
    Inherits Global.AccountDetails
    Implements System.Web.SessionState.IRequiresSessionState

    Private Shared __initialized As Boolean

    Private Shared __stringResource As Object

    Private Shared __fileDependencies As Object

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/AccountDetails.aspx"
        If (accountdetails_aspx.__initialized = False) Then
            accountdetails_aspx.__stringResource = Me.ReadStringResource()
            Dim dependencies() As String
            dependencies = New String(7) {}
            dependencies(0) = "~/AccountDetails.aspx.vb"
            dependencies(1) = "~/UserControls/VerticalMenu.ascx"
            dependencies(2) = "~/AccountDetails.aspx"
            dependencies(3) = "~/HelpDesk.master"
            dependencies(4) = "~/UserControls/HorizontalMenu.ascx.vb"
            dependencies(5) = "~/UserControls/HorizontalMenu.ascx"
            dependencies(6) = "~/HelpDesk.master.vb"
            dependencies(7) = "~/UserControls/VerticalMenu.ascx.vb"
            accountdetails_aspx.__fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            accountdetails_aspx.__initialized = True
        End If
        Me.Server.ScriptTimeout = 30000000
    End Sub

    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlvldSummary() As ValidationSummary
        Dim __ctrl As ValidationSummary = New ValidationSummary()
        Me.vldSummary = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "vldSummary"
        __ctrl.DisplayMode = ValidationSummaryDisplayMode.BulletList
        __ctrl.ShowMessageBox = True
        __ctrl.ShowSummary = False
        __ctrl.HeaderText = "Please refer following error(s)."
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control5() As RadioButton
        Dim __ctrl As RadioButton = New RadioButton()
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "uxselectrdo"
        __ctrl.AutoPostBack = True
        CType(__ctrl, IAttributeAccessor).SetAttribute("AllowSorting", "True")
        CType(__ctrl, IAttributeAccessor).SetAttribute("onclick", "RadioCheck(this); ")
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control6() As HiddenField
        Dim __ctrl As HiddenField = New HiddenField()
        __ctrl.TemplateControl = Me
        __ctrl.ID = "hidgridaccountId"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control6
        Return __ctrl
    End Function

    Public Sub __DataBinding__control6(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As IDataItemContainer
        Dim dataBindingExpressionBuilderTarget As HiddenField = CType(sender, HiddenField)
        Container = CType(dataBindingExpressionBuilderTarget.BindingContainer, IDataItemContainer)
        dataBindingExpressionBuilderTarget.Value = System.Convert.ToString(Me.Eval("AccountId"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control4(ByVal __ctrl As Control)
        Dim __ctrl1 As RadioButton
        Dim __ctrl2 As HiddenField
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        __ctrl1 = Me.__BuildControl__control5()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        __ctrl2 = Me.__BuildControl__control6()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control7(ByVal __ctrl As TableItemStyle)
        __ctrl.HorizontalAlign = HorizontalAlign.Left
        __ctrl.CssClass = ".selnora-th"
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control3() As TemplateField
        Dim __ctrl As TemplateField = New TemplateField()
        __ctrl.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control4), Nothing)
        Me.__BuildControl__control7(__ctrl.HeaderStyle)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control9(ByVal __ctrl As TableItemStyle)
        __ctrl.HorizontalAlign = HorizontalAlign.Left
        __ctrl.CssClass = ".selnora-th"
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control10(ByVal __ctrl As TableItemStyle)
        __ctrl.HorizontalAlign = HorizontalAlign.Left
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control8() As BoundField
        Dim __ctrl As BoundField = New BoundField()
        __ctrl.HeaderText = "Account Number"
        __ctrl.DataField = "FullAccountNumber"
        Me.__BuildControl__control9(__ctrl.HeaderStyle)
        Me.__BuildControl__control10(__ctrl.ItemStyle)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control12(ByVal __ctrl As TableItemStyle)
        __ctrl.HorizontalAlign = HorizontalAlign.Left
        __ctrl.CssClass = ".selnora-th"
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control11() As BoundField
        Dim __ctrl As BoundField = New BoundField()
        __ctrl.HeaderText = "Account Type"
        __ctrl.DataField = "AccountType"
        Me.__BuildControl__control12(__ctrl.HeaderStyle)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control14(ByVal __ctrl As TableItemStyle)
        __ctrl.HorizontalAlign = HorizontalAlign.Left
        __ctrl.CssClass = ".selnora-th"
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control13() As BoundField
        Dim __ctrl As BoundField = New BoundField()
        __ctrl.HeaderText = "Branch Name"
        __ctrl.DataField = "BranchName"
        Me.__BuildControl__control14(__ctrl.HeaderStyle)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control17() As LinkButton
        Dim __ctrl As LinkButton = New LinkButton()
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "uxShowBalance"
        CType(__ctrl, IAttributeAccessor).SetAttribute("AutoPostBack", "true")
        __ctrl.Text = "Show Balance"
        __ctrl.CommandName = "Edit"
        __ctrl.CausesValidation = False
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control18() As HiddenField
        Dim __ctrl As HiddenField = New HiddenField()
        __ctrl.TemplateControl = Me
        __ctrl.ID = "hdBalance"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control18
        Return __ctrl
    End Function

    Public Sub __DataBinding__control18(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As IDataItemContainer
        Dim dataBindingExpressionBuilderTarget As HiddenField = CType(sender, HiddenField)
        Container = CType(dataBindingExpressionBuilderTarget.BindingContainer, IDataItemContainer)
        dataBindingExpressionBuilderTarget.Value = System.Convert.ToString(Me.Eval("Balance"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control19() As LinkButton
        Dim __ctrl As LinkButton = New LinkButton()
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "uxHideBalance"
        CType(__ctrl, IAttributeAccessor).SetAttribute("AutoPostBack", "true")
        __ctrl.Text = "Hide Balance"
        __ctrl.CommandName = "Edit"
        __ctrl.Visible = False
        __ctrl.CausesValidation = False
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control16(ByVal __ctrl As Control)
        Dim __ctrl1 As LinkButton
        Dim __ctrl2 As HiddenField
        Dim __ctrl3 As LinkButton
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
        __ctrl1 = Me.__BuildControl__control17()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
        __ctrl2 = Me.__BuildControl__control18()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
        __ctrl3 = Me.__BuildControl__control19()
        __parser.AddParsedSubObject(__ctrl3)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control20(ByVal __ctrl As TableItemStyle)
        __ctrl.HorizontalAlign = HorizontalAlign.Left
        __ctrl.CssClass = ".selnora-th"
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control15() As TemplateField
        Dim __ctrl As TemplateField = New TemplateField()
        __ctrl.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control16), Nothing)
        __ctrl.HeaderText = "Balance"
        Me.__BuildControl__control20(__ctrl.HeaderStyle)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control2(ByVal __ctrl As DataControlFieldCollection)
        Dim __ctrl1 As TemplateField = Me.__BuildControl__control3()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As BoundField = Me.__BuildControl__control8()
        __ctrl.Add(__ctrl2)
        Dim __ctrl3 As BoundField = Me.__BuildControl__control11()
        __ctrl.Add(__ctrl3)
        Dim __ctrl4 As BoundField = Me.__BuildControl__control13()
        __ctrl.Add(__ctrl4)
        Dim __ctrl5 As TemplateField = Me.__BuildControl__control15()
        __ctrl.Add(__ctrl5)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControluxaccountdetailsGV() As GridView
        Dim __ctrl As GridView = New GridView()
        Me.uxaccountdetailsGV = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "uxaccountdetailsGV"
        __ctrl.Width = New Unit(100.0R, UnitType.Percentage)
        __ctrl.AutoGenerateColumns = False
        __ctrl.PageSize = 5
        __ctrl.AllowPaging = True
        __ctrl.DataKeyNames = New String() {"OrgElementId"}
        Me.__BuildControl__control2(__ctrl.Columns)
        AddHandler __ctrl.PageIndexChanging, AddressOf Me.uxaccountdetailsGV_Pageindexchanging
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControluxAccountDetailsGridView() As View
        Dim __ctrl As View = New View()
        Me.uxAccountDetailsGridView = __ctrl
        __ctrl.ID = "uxAccountDetailsGridView"
        Dim __ctrl1 As GridView
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
        __ctrl1 = Me.__BuildControluxaccountdetailsGV()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControluxHelpDeskMV() As MultiView
        Dim __ctrl As MultiView = New MultiView()
        Me.uxHelpDeskMV = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ID = "uxHelpDeskMV"
        Dim __ctrl1 As View
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        __ctrl1 = Me.__BuildControluxAccountDetailsGridView()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControluxClientAccountTitle() As Label
        Dim __ctrl As Label = New Label()
        Me.uxClientAccountTitle = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "uxClientAccountTitle"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControluxClientName() As Label
        Dim __ctrl As Label = New Label()
        Me.uxClientName = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "uxClientName"
        __ctrl.Width = New Unit(272.0R, UnitType.Pixel)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControluxBranchName() As Label
        Dim __ctrl As Label = New Label()
        Me.uxBranchName = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "uxBranchName"
        __ctrl.Width = New Unit(248.0R, UnitType.Pixel)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControluxClientAddress1() As Label
        Dim __ctrl As Label = New Label()
        Me.uxClientAddress1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "uxClientAddress1"
        __ctrl.Width = New Unit(267.0R, UnitType.Pixel)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControluxClientCity() As Label
        Dim __ctrl As Label = New Label()
        Me.uxClientCity = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "uxClientCity"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControluxClientAddress2() As Label
        Dim __ctrl As Label = New Label()
        Me.uxClientAddress2 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "uxClientAddress2"
        __ctrl.Width = New Unit(268.0R, UnitType.Pixel)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControluxClientCountry() As Label
        Dim __ctrl As Label = New Label()
        Me.uxClientCountry = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "uxClientCountry"
        __ctrl.Width = New Unit(124.0R, UnitType.Pixel)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControluxCustomerId() As Label
        Dim __ctrl As Label = New Label()
        Me.uxCustomerId = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "uxCustomerId"
        __ctrl.Width = New Unit(267.0R, UnitType.Pixel)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControluxClientTelephone() As Label
        Dim __ctrl As Label = New Label()
        Me.uxClientTelephone = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "uxClientTelephone"
        __ctrl.Width = New Unit(150.0R, UnitType.Pixel)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControluxClientMobile() As Label
        Dim __ctrl As Label = New Label()
        Me.uxClientMobile = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "uxClientMobile"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControluxClientEmail() As Label
        Dim __ctrl As Label = New Label()
        Me.uxClientEmail = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "uxClientEmail"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControluxlblDOB() As Label
        Dim __ctrl As Label = New Label()
        Me.uxlblDOB = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "uxlblDOB"
        __ctrl.Text = "Date Of Birth:"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControluxDateOfBirth() As Label
        Dim __ctrl As Label = New Label()
        Me.uxDateOfBirth = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "uxDateOfBirth"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControluxCurrency() As Label
        Dim __ctrl As Label = New Label()
        Me.uxCurrency = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "uxCurrency"
        __ctrl.Width = New Unit(267.0R, UnitType.Pixel)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControluxClientNationality() As Label
        Dim __ctrl As Label = New Label()
        Me.uxClientNationality = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "uxClientNationality"
        __ctrl.Width = New Unit(136.0R, UnitType.Pixel)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control21() As HtmlGenericControl
        Dim __ctrl As HtmlGenericControl = New HtmlGenericControl("label")
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width:150px")
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(New LiteralControl("Account Open Date:"))
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControluxClientAccountOpenDate() As Label
        Dim __ctrl As Label = New Label()
        Me.uxClientAccountOpenDate = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "uxClientAccountOpenDate"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControluxInwardClearingAmountLink() As LinkButton
        Dim __ctrl As LinkButton = New LinkButton()
        Me.uxInwardClearingAmountLink = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "uxInwardClearingAmountLink"
        __ctrl.Font.Bold = True
        Dim __parser As IParserAccessor
        __ctrl.Width = New Unit(200.0R, UnitType.Pixel)
        __parser = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(New LiteralControl("[Amount Under Clearing - Inward]"))
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControluxInwardClearingAmount() As Label
        Dim __ctrl As Label = New Label()
        Me.uxInwardClearingAmount = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "uxInwardClearingAmount"
        __ctrl.Text = " 0.00"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control22() As HtmlGenericControl
        Dim __ctrl As HtmlGenericControl = New HtmlGenericControl("label")
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width:150px")
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(New LiteralControl("Balance:"))
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControluxShowBalanceDet() As LinkButton
        Dim __ctrl As LinkButton = New LinkButton()
        Me.uxShowBalanceDet = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "uxShowBalanceDet"
        CType(__ctrl, IAttributeAccessor).SetAttribute("AutoPostBack", "true")
        __ctrl.Text = "Show Balance"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControluxClientBalance() As Label
        Dim __ctrl As Label = New Label()
        Me.uxClientBalance = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "uxClientBalance"
        __ctrl.Visible = False
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControluxHideBalanceDet() As LinkButton
        Dim __ctrl As LinkButton = New LinkButton()
        Me.uxHideBalanceDet = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "uxHideBalanceDet"
        CType(__ctrl, IAttributeAccessor).SetAttribute("AutoPostBack", "true")
        __ctrl.Text = "Hide Balance"
        __ctrl.Visible = False
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control23() As HtmlGenericControl
        Dim __ctrl As HtmlGenericControl = New HtmlGenericControl("label")
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width:150px")
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(New LiteralControl("Withdrawable Balance:"))
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControluxShowWBalanceDet() As LinkButton
        Dim __ctrl As LinkButton = New LinkButton()
        Me.uxShowWBalanceDet = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "uxShowWBalanceDet"
        CType(__ctrl, IAttributeAccessor).SetAttribute("AutoPostBack", "true")
        __ctrl.Text = "Show Balance"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControluxClientWBalance() As Label
        Dim __ctrl As Label = New Label()
        Me.uxClientWBalance = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "uxClientWBalance"
        __ctrl.Visible = False
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControluxHideWBalanceDet() As LinkButton
        Dim __ctrl As LinkButton = New LinkButton()
        Me.uxHideWBalanceDet = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "uxHideWBalanceDet"
        CType(__ctrl, IAttributeAccessor).SetAttribute("AutoPostBack", "true")
        __ctrl.Text = "Hide Balance"
        __ctrl.Visible = False
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControluxJointDetailLink() As LinkButton
        Dim __ctrl As LinkButton = New LinkButton()
        Me.uxJointDetailLink = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "uxJointDetailLink"
        __ctrl.Font.Bold = True
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(New LiteralControl("[Joint]"))
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControluxNomineeDetailsLink() As LinkButton
        Dim __ctrl As LinkButton = New LinkButton()
        Me.uxNomineeDetailsLink = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "uxNomineeDetailsLink"
        __ctrl.Font.Bold = True
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(New LiteralControl("[Nominee]"))
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControluxAccountdetailPnl() As Panel
        Dim __ctrl As Panel = New Panel()
        Me.uxAccountdetailPnl = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "uxAccountdetailPnl"
        __ctrl.Visible = False
        Dim __ctrl1 As Label
        Dim __ctrl2 As Label
        Dim __ctrl3 As Label
        Dim __ctrl4 As Label
        Dim __ctrl5 As Label
        Dim __ctrl6 As Label
        Dim __ctrl7 As Label
        Dim __ctrl8 As Label
        Dim __ctrl9 As Label
        Dim __ctrl10 As Label
        Dim __ctrl11 As Label
        Dim __ctrl12 As Label
        Dim __ctrl13 As Label
        Dim __ctrl14 As Label
        Dim __ctrl15 As Label
        Dim __ctrl16 As Label
        Dim __ctrl17 As HtmlGenericControl
        Dim __ctrl18 As Label
        Dim __ctrl19 As LinkButton
        Dim __ctrl20 As Label
        Dim __ctrl21 As HtmlGenericControl
        Dim __ctrl22 As LinkButton
        Dim __ctrl24 As LinkButton
        Dim __ctrl25 As HtmlGenericControl
        Dim __ctrl26 As LinkButton
        Dim __ctrl27 As Label
        Dim __ctrl28 As LinkButton
        Dim __ctrl29 As LinkButton
        Dim __ctrl30 As LinkButton
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(0, 311, True))
        __ctrl1 = Me.__BuildControluxClientAccountTitle()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(311, 358, True))
        __ctrl2 = Me.__BuildControluxClientName()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td class=""bold"">Branch Name" & vbCrLf & "                                </td>" & vbCrLf & "                                <td>" & vbCrLf & "                                    "))
        __ctrl3 = Me.__BuildControluxBranchName()
        __parser.AddParsedSubObject(__ctrl3)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(669, 296, True))
        __ctrl4 = Me.__BuildControluxClientAddress1()
        __parser.AddParsedSubObject(__ctrl4)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td class=""bold"">City:" & vbCrLf & "                                </td>" & vbCrLf & "                                <td>" & vbCrLf & "                                    "))
        __ctrl5 = Me.__BuildControluxClientCity()
        __parser.AddParsedSubObject(__ctrl5)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(965, 296, True))
        __ctrl6 = Me.__BuildControluxClientAddress2()
        __parser.AddParsedSubObject(__ctrl6)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td class=""bold"">Country:" & vbCrLf & "                                </td>" & vbCrLf & "                                <td>" & vbCrLf & "                                    "))
        __ctrl7 = Me.__BuildControluxClientCountry()
        __parser.AddParsedSubObject(__ctrl7)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1261, 300, True))
        __ctrl8 = Me.__BuildControluxCustomerId()
        __parser.AddParsedSubObject(__ctrl8)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & vbCrLf & vbCrLf & "                                <td class=""bold"">Telephone:" & vbCrLf & "                                </td>" & vbCrLf & "                                <td>" & vbCrLf & "                                    "))
        __ctrl9 = Me.__BuildControluxClientTelephone()
        __parser.AddParsedSubObject(__ctrl9)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1561, 293, True))
        __ctrl10 = Me.__BuildControluxClientMobile()
        __parser.AddParsedSubObject(__ctrl10)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & vbCrLf & vbCrLf & "                                <td class=""bold"">Email:" & vbCrLf & "                                </td>" & vbCrLf & "                                <td>" & vbCrLf & "                                    "))
        __ctrl11 = Me.__BuildControluxClientEmail()
        __parser.AddParsedSubObject(__ctrl11)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                            <tr class=""bg1"">" & vbCrLf & vbCrLf & "                                <td class=""bold"">" & vbCrLf & "                                    "))
        __ctrl12 = Me.__BuildControluxlblDOB()
        __parser.AddParsedSubObject(__ctrl12)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td>" & vbCrLf & "                                    "))
        __ctrl13 = Me.__BuildControluxDateOfBirth()
        __parser.AddParsedSubObject(__ctrl13)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & vbCrLf & vbCrLf & "                                <td class=""bold"">Currency:" & vbCrLf & "                                </td>" & vbCrLf & "                                <td>" & vbCrLf & "                                    "))
        __ctrl14 = Me.__BuildControluxCurrency()
        __parser.AddParsedSubObject(__ctrl14)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1854, 300, True))
        __ctrl15 = Me.__BuildControluxClientNationality()
        __parser.AddParsedSubObject(__ctrl15)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2154, 462, True))
        __ctrl17 = Me.__BuildControl__control21()
        __parser.AddParsedSubObject(__ctrl17)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                " & vbCrLf & "                                    "))
        __ctrl18 = Me.__BuildControluxClientAccountOpenDate()
        __parser.AddParsedSubObject(__ctrl18)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                  <td class=""joint"" >" & vbCrLf & "                                    "))
        __ctrl19 = Me.__BuildControluxInwardClearingAmountLink()
        __parser.AddParsedSubObject(__ctrl19)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                                    "))
        __ctrl16 = Me.__BuildControluxInwardClearingAmount()
        __parser.AddParsedSubObject(__ctrl16)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                 </tr>" & vbCrLf & vbCrLf & "                            <tr class=""bg1"">" & vbCrLf & "                                <td class=""bold"" style=""width:490px"">" & vbCrLf & "                                    "))
        __ctrl21 = Me.__BuildControl__control22()
        __parser.AddParsedSubObject(__ctrl21)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                " & vbCrLf & "                                    "))
        __ctrl22 = Me.__BuildControluxShowBalanceDet()
        __parser.AddParsedSubObject(__ctrl22)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        __ctrl20 = Me.__BuildControluxClientBalance()
        __parser.AddParsedSubObject(__ctrl20)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        __ctrl24 = Me.__BuildControluxHideBalanceDet()
        __parser.AddParsedSubObject(__ctrl24)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td class=""bold"" style=""width:490px"">" & vbCrLf & "                                    "))
        __ctrl25 = Me.__BuildControl__control23()
        __parser.AddParsedSubObject(__ctrl25)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                " & vbCrLf & "                                    "))
        __ctrl26 = Me.__BuildControluxShowWBalanceDet()
        __parser.AddParsedSubObject(__ctrl26)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        __ctrl27 = Me.__BuildControluxClientWBalance()
        __parser.AddParsedSubObject(__ctrl27)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        __ctrl28 = Me.__BuildControluxHideWBalanceDet()
        __parser.AddParsedSubObject(__ctrl28)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2616, 360, True))
        __ctrl29 = Me.__BuildControluxJointDetailLink()
        __parser.AddParsedSubObject(__ctrl29)
        __ctrl30 = Me.__BuildControluxNomineeDetailsLink()
        __parser.AddParsedSubObject(__ctrl30)
        __parser.AddParsedSubObject(New LiteralControl("&nbsp;" & vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                        </table>" & vbCrLf & "                    "))
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControluxLoanAmount() As Label
        Dim __ctrl As Label = New Label()
        Me.uxLoanAmount = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "uxLoanAmount"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControluxDisbursementDate() As Label
        Dim __ctrl As Label = New Label()
        Me.uxDisbursementDate = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "uxDisbursementDate"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControluxlnExpiryAmount() As Label
        Dim __ctrl As Label = New Label()
        Me.uxlnExpiryAmount = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "uxlnExpiryAmount"
        __ctrl.Width = New Unit(272.0R, UnitType.Pixel)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControluxlnInstAmount() As Label
        Dim __ctrl As Label = New Label()
        Me.uxlnInstAmount = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "uxlnInstAmount"
        __ctrl.Width = New Unit(248.0R, UnitType.Pixel)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControluxLnPeriod() As Label
        Dim __ctrl As Label = New Label()
        Me.uxLnPeriod = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "uxLnPeriod"
        __ctrl.Width = New Unit(267.0R, UnitType.Pixel)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControluxLnChart() As LinkButton
        Dim __ctrl As LinkButton = New LinkButton()
        Me.uxLnChart = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "uxLnChart"
        __ctrl.Width = New Unit(267.0R, UnitType.Pixel)
        __ctrl.Text = "[Repayment Schedule]"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControluxLnInterestRate() As Label
        Dim __ctrl As Label = New Label()
        Me.uxLnInterestRate = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "uxLnInterestRate"
        __ctrl.Width = New Unit(272.0R, UnitType.Pixel)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControluxLnAccDetailPnl() As Panel
        Dim __ctrl As Panel = New Panel()
        Me.uxLnAccDetailPnl = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "uxLnAccDetailPnl"
        __ctrl.Visible = False
        Dim __ctrl1 As Label
        Dim __ctrl2 As Label
        Dim __ctrl3 As Label
        Dim __ctrl4 As Label
        Dim __ctrl5 As Label
        Dim __ctrl6 As LinkButton
        Dim __ctrl7 As Label
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2976, 276, True))
        __ctrl1 = Me.__BuildControluxLoanAmount()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                <td class=""bold"">Disbursement Date:</td>" & vbCrLf & "                                <td>"))
        __ctrl2 = Me.__BuildControluxDisbursementDate()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                            </tr>" & vbCrLf & vbCrLf & "                            <tr class=""bg2"">" & vbCrLf & "                                <td class=""bold"">Expiry Date: </td>" & vbCrLf & "                                <td> "))
        __ctrl3 = Me.__BuildControluxlnExpiryAmount()
        __parser.AddParsedSubObject(__ctrl3)
        __parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                <td class=""bold"">Installment Amount:</td>" & vbCrLf & "                                <td>" & vbCrLf & "                                    "))
        __ctrl4 = Me.__BuildControluxlnInstAmount()
        __parser.AddParsedSubObject(__ctrl4)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                            <tr class=""bg1"">" & vbCrLf & "                                <td class=""bold"">Loan Period: </td>" & vbCrLf & "                                <td> "))
        __ctrl5 = Me.__BuildControluxLnPeriod()
        __parser.AddParsedSubObject(__ctrl5)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td colspan=""2"">  "))
        __ctrl6 = Me.__BuildControluxLnChart()
        __parser.AddParsedSubObject(__ctrl6)
        __parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                " & vbCrLf & "                            </tr>" & vbCrLf & "                            <tr class=""bg1"">" & vbCrLf & "                                 <td class=""bold"">Interest Rate: </td>" & vbCrLf & "                                  <td> "))
        __ctrl7 = Me.__BuildControluxLnInterestRate()
        __parser.AddParsedSubObject(__ctrl7)
        __parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                " & vbCrLf & "                            </tr>" & vbCrLf & "                        </table>" & vbCrLf & "                    "))
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControluxCertificateNumber() As Label
        Dim __ctrl As Label = New Label()
        Me.uxCertificateNumber = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "uxCertificateNumber"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControluxDepositAmount() As Label
        Dim __ctrl As Label = New Label()
        Me.uxDepositAmount = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "uxDepositAmount"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControluxDepositDate() As Label
        Dim __ctrl As Label = New Label()
        Me.uxDepositDate = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "uxDepositDate"
        __ctrl.Width = New Unit(272.0R, UnitType.Pixel)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControluxDepositPeriod() As Label
        Dim __ctrl As Label = New Label()
        Me.uxDepositPeriod = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "uxDepositPeriod"
        __ctrl.Width = New Unit(248.0R, UnitType.Pixel)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControluxMaturityAmount() As Label
        Dim __ctrl As Label = New Label()
        Me.uxMaturityAmount = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "uxMaturityAmount"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControluxInterestRate() As Label
        Dim __ctrl As Label = New Label()
        Me.uxInterestRate = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "uxInterestRate"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControluxMaturityDate() As Label
        Dim __ctrl As Label = New Label()
        Me.uxMaturityDate = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "uxMaturityDate"
        __ctrl.Width = New Unit(272.0R, UnitType.Pixel)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControluxSchemeName() As Label
        Dim __ctrl As Label = New Label()
        Me.uxSchemeName = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "uxSchemeName"
        __ctrl.Width = New Unit(248.0R, UnitType.Pixel)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControluxFDAccDetailPnl() As Panel
        Dim __ctrl As Panel = New Panel()
        Me.uxFDAccDetailPnl = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "uxFDAccDetailPnl"
        __ctrl.Visible = False
        Dim __ctrl1 As Label
        Dim __ctrl2 As Label
        Dim __ctrl3 As Label
        Dim __ctrl4 As Label
        Dim __ctrl5 As Label
        Dim __ctrl6 As Label
        Dim __ctrl7 As Label
        Dim __ctrl8 As Label
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3252, 277, True))
        __ctrl1 = Me.__BuildControluxCertificateNumber()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                <td class=""bold"">Deposit Amount:</td>" & vbCrLf & "                                <td>"))
        __ctrl2 = Me.__BuildControluxDepositAmount()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                            </tr>" & vbCrLf & vbCrLf & "                            <tr class=""bg2"">" & vbCrLf & "                                <td class=""bold"">Deposit Date: </td>" & vbCrLf & "                                <td> "))
        __ctrl3 = Me.__BuildControluxDepositDate()
        __parser.AddParsedSubObject(__ctrl3)
        __parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                <td class=""bold"">Deposit Period:</td>" & vbCrLf & "                                <td> "))
        __ctrl4 = Me.__BuildControluxDepositPeriod()
        __parser.AddParsedSubObject(__ctrl4)
        __parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                            </tr>" & vbCrLf & "                             <tr class=""bg1"">" & vbCrLf & "                                <td class=""bold"">Maturity Amount: </td>" & vbCrLf & "                                <td> "))
        __ctrl5 = Me.__BuildControluxMaturityAmount()
        __parser.AddParsedSubObject(__ctrl5)
        __parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                <td class=""bold"">Interest Rate:</td>" & vbCrLf & "                                <td>"))
        __ctrl6 = Me.__BuildControluxInterestRate()
        __parser.AddParsedSubObject(__ctrl6)
        __parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                            </tr>" & vbCrLf & "                              <tr class=""bg2"">" & vbCrLf & "                                <td class=""bold"">Maturity Date: </td>" & vbCrLf & "                                <td> "))
        __ctrl7 = Me.__BuildControluxMaturityDate()
        __parser.AddParsedSubObject(__ctrl7)
        __parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                <td class=""bold"">Scheme Name:</td>" & vbCrLf & "                                <td> "))
        __ctrl8 = Me.__BuildControluxSchemeName()
        __parser.AddParsedSubObject(__ctrl8)
        __parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                            </tr>" & vbCrLf & "                        </table>" & vbCrLf & "                    "))
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControluxInstallmentAmountRD() As Label
        Dim __ctrl As Label = New Label()
        Me.uxInstallmentAmountRD = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "uxInstallmentAmountRD"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControluxDepositPeriodRD() As Label
        Dim __ctrl As Label = New Label()
        Me.uxDepositPeriodRD = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "uxDepositPeriodRD"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControluxMaturityAmountRD() As Label
        Dim __ctrl As Label = New Label()
        Me.uxMaturityAmountRD = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "uxMaturityAmountRD"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControluxInterestRateRD() As Label
        Dim __ctrl As Label = New Label()
        Me.uxInterestRateRD = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "uxInterestRateRD"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControluxMaturityDateRD() As Label
        Dim __ctrl As Label = New Label()
        Me.uxMaturityDateRD = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "uxMaturityDateRD"
        __ctrl.Width = New Unit(272.0R, UnitType.Pixel)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControluxSchemeNameRD() As Label
        Dim __ctrl As Label = New Label()
        Me.uxSchemeNameRD = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "uxSchemeNameRD"
        __ctrl.Width = New Unit(248.0R, UnitType.Pixel)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControluxRDAccDetailPnl() As Panel
        Dim __ctrl As Panel = New Panel()
        Me.uxRDAccDetailPnl = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "uxRDAccDetailPnl"
        __ctrl.Visible = False
        Dim __ctrl1 As Label
        Dim __ctrl2 As Label
        Dim __ctrl3 As Label
        Dim __ctrl4 As Label
        Dim __ctrl5 As Label
        Dim __ctrl6 As Label
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3529, 277, True))
        __ctrl1 = Me.__BuildControluxInstallmentAmountRD()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                <td class=""bold"">Deposit Period:</td>" & vbCrLf & "                                <td>"))
        __ctrl2 = Me.__BuildControluxDepositPeriodRD()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                            </tr>" & vbCrLf & vbCrLf & "                        " & vbCrLf & "                             <tr class=""bg1"">" & vbCrLf & "                                <td class=""bold"">Maturity Amount: </td>" & vbCrLf & "                                <td> "))
        __ctrl3 = Me.__BuildControluxMaturityAmountRD()
        __parser.AddParsedSubObject(__ctrl3)
        __parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                <td class=""bold"">Interest Rate:</td>" & vbCrLf & "                                <td>"))
        __ctrl4 = Me.__BuildControluxInterestRateRD()
        __parser.AddParsedSubObject(__ctrl4)
        __parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                            </tr>" & vbCrLf & "                              <tr class=""bg2"">" & vbCrLf & "                                <td class=""bold"">Maturity Date: </td>" & vbCrLf & "                                <td> "))
        __ctrl5 = Me.__BuildControluxMaturityDateRD()
        __parser.AddParsedSubObject(__ctrl5)
        __parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                <td class=""bold"">Scheme Name:</td>" & vbCrLf & "                                <td> "))
        __ctrl6 = Me.__BuildControluxSchemeNameRD()
        __parser.AddParsedSubObject(__ctrl6)
        __parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                            </tr>" & vbCrLf & "                        </table>" & vbCrLf & "                    "))
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControluxOtherDetails() As HtmlGenericControl
        Dim __ctrl As HtmlGenericControl = New HtmlGenericControl("fieldset")
        Me.uxOtherDetails = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ID = "uxOtherDetails"
        __ctrl.Visible = False
        Dim __ctrl1 As Panel
        Dim __ctrl2 As Panel
        Dim __ctrl3 As Panel
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <legend>Account Information</legend>" & vbCrLf & "                <div class=""main-table"">" & vbCrLf & "                    "))
        __ctrl1 = Me.__BuildControluxLnAccDetailPnl()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        __ctrl2 = Me.__BuildControluxFDAccDetailPnl()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                     "))
        __ctrl3 = Me.__BuildControluxRDAccDetailPnl()
        __parser.AddParsedSubObject(__ctrl3)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </div>" & vbCrLf & "            "))
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControlContent1(ByVal __ctrl As Control)
        Dim __ctrl1 As ValidationSummary = Me.__BuildControlvldSummary()
        Dim __ctrl2 As MultiView
        Dim __ctrl3 As Panel
        Dim __ctrl4 As HtmlGenericControl
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        __ctrl2 = Me.__BuildControluxHelpDeskMV()
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl3 = Me.__BuildControluxAccountdetailPnl()
        __parser.AddParsedSubObject(__ctrl3)
        __ctrl4 = Me.__BuildControluxOtherDetails()
        __parser.AddParsedSubObject(__ctrl4)
        __ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf Me.__RenderContent1))
    End Sub

    Private Sub __RenderContent1(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
        Me.WriteUTF8ResourceString(__w, 3806, 1024, True)
        __w.Write(Me.uxaccountdetailsGV.ClientID)
        Me.WriteUTF8ResourceString(__w, 4830, 509, True)
        __w.Write(Me.uxaccountdetailsGV.ClientID)
        Me.WriteUTF8ResourceString(__w, 5339, 443, True)
        parameterContainer.Controls(0).RenderControl(__w)
        __w.Write(vbCrLf & "    <div class=""account-main"">" & vbCrLf & "        <div>" & vbCrLf & "            <fieldset>" & vbCrLf & "                <legend>Account Details</legend>" & vbCrLf & "                ")
        parameterContainer.Controls(1).RenderControl(__w)
        __w.Write(vbCrLf & "            </fieldset>" & vbCrLf & vbCrLf & "            <fieldset>" & vbCrLf & "                <legend>Customer Details</legend>" & vbCrLf & "                <div class=""main-table"">" & vbCrLf & "                    ")
        parameterContainer.Controls(2).RenderControl(__w)
        __w.Write(vbCrLf & "                </div>" & vbCrLf & "            </fieldset>" & vbCrLf & vbCrLf & "            ")
        parameterContainer.Controls(3).RenderControl(__w)
        __w.Write(vbCrLf & "        </div>" & vbCrLf & "    </div>" & vbCrLf & vbCrLf)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControlTree(ByVal __ctrl As accountdetails_aspx)
        __ctrl.MasterPageFile = "~/HelpDesk.master"
        __ctrl.Title = "Account Details"
        __ctrl.Theme = "bank_theme1"
        Me.InitializeCulture()
        Me.AddContentTemplate("CPH_HelpDesk", New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControlContent1)))
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf))
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(accountdetails_aspx.__stringResource, 0)
        Me.__BuildControlTree(Me)
        Me.AddWrappedFileDependencies(accountdetails_aspx.__fileDependencies)
        Me.Request.ValidateInput()
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public Overrides Function GetTypeHashCode() As Integer
        Return -1837777860
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
