Option Strict On
Option Explicit On

Partial Public Class AccountDetails

    '''<summary>
    '''vldSummary control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents vldSummary As Global.System.Web.UI.WebControls.ValidationSummary

    '''<summary>
    '''uxaccountdetailsGV control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxaccountdetailsGV As Global.System.Web.UI.WebControls.GridView

    '''<summary>
    '''uxAccountDetailsGridView control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxAccountDetailsGridView As Global.System.Web.UI.WebControls.View

    '''<summary>
    '''uxHelpDeskMV control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxHelpDeskMV As Global.System.Web.UI.WebControls.MultiView

    '''<summary>
    '''uxClientAccountTitle control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxClientAccountTitle As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxClientName control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxClientName As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxBranchName control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxBranchName As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxClientAddress1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxClientAddress1 As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxClientCity control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxClientCity As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxClientAddress2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxClientAddress2 As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxClientCountry control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxClientCountry As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxCustomerId control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxCustomerId As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxClientTelephone control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxClientTelephone As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxClientMobile control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxClientMobile As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxClientEmail control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxClientEmail As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxlblDOB control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxlblDOB As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxDateOfBirth control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxDateOfBirth As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxCurrency control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxCurrency As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxClientNationality control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxClientNationality As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxClientAccountOpenDate control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxClientAccountOpenDate As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxInwardClearingAmountLink control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxInwardClearingAmountLink As Global.System.Web.UI.WebControls.LinkButton

    '''<summary>
    '''uxInwardClearingAmount control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxInwardClearingAmount As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxShowBalanceDet control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxShowBalanceDet As Global.System.Web.UI.WebControls.LinkButton

    '''<summary>
    '''uxClientBalance control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxClientBalance As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxHideBalanceDet control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxHideBalanceDet As Global.System.Web.UI.WebControls.LinkButton

    '''<summary>
    '''uxShowWBalanceDet control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxShowWBalanceDet As Global.System.Web.UI.WebControls.LinkButton

    '''<summary>
    '''uxClientWBalance control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxClientWBalance As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxHideWBalanceDet control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxHideWBalanceDet As Global.System.Web.UI.WebControls.LinkButton

    '''<summary>
    '''uxJointDetailLink control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxJointDetailLink As Global.System.Web.UI.WebControls.LinkButton

    '''<summary>
    '''uxNomineeDetailsLink control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxNomineeDetailsLink As Global.System.Web.UI.WebControls.LinkButton

    '''<summary>
    '''uxAccountdetailPnl control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxAccountdetailPnl As Global.System.Web.UI.WebControls.Panel

    '''<summary>
    '''uxLoanAmount control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxLoanAmount As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxDisbursementDate control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxDisbursementDate As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxlnExpiryAmount control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxlnExpiryAmount As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxlnInstAmount control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxlnInstAmount As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxLnPeriod control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxLnPeriod As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxLnChart control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxLnChart As Global.System.Web.UI.WebControls.LinkButton

    '''<summary>
    '''uxLnInterestRate control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxLnInterestRate As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxLnAccDetailPnl control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxLnAccDetailPnl As Global.System.Web.UI.WebControls.Panel

    '''<summary>
    '''uxCertificateNumber control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxCertificateNumber As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxDepositAmount control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxDepositAmount As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxDepositDate control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxDepositDate As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxDepositPeriod control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxDepositPeriod As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxMaturityAmount control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxMaturityAmount As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxInterestRate control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxInterestRate As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxMaturityDate control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxMaturityDate As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxSchemeName control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxSchemeName As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxFDAccDetailPnl control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxFDAccDetailPnl As Global.System.Web.UI.WebControls.Panel

    '''<summary>
    '''uxInstallmentAmountRD control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxInstallmentAmountRD As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxDepositPeriodRD control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxDepositPeriodRD As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxMaturityAmountRD control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxMaturityAmountRD As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxInterestRateRD control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxInterestRateRD As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxMaturityDateRD control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxMaturityDateRD As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxSchemeNameRD control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxSchemeNameRD As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxRDAccDetailPnl control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxRDAccDetailPnl As Global.System.Web.UI.WebControls.Panel

    '''<summary>
    '''uxOtherDetails control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxOtherDetails As Global.System.Web.UI.HtmlControls.HtmlGenericControl
End Class
