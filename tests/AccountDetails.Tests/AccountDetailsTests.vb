' The jobs of the Account Details page, over HTTP against the running site. The signed-in
' user's accounts (stubs/HelpDeskData.xml), five a grid page:
' page 1: 1001 savings (Cr, joint holders, nominee), 1002 current of a company (Dr),
'         1003 savings (zero), 1004 loan, 1005 fixed deposit;
' page 2: 1006 recurring deposit, 1007 savings (no balance, no dates), 1008 current.
Partial Public Class AccountDetailsTests
    Implements IClassFixture(Of Site)

    ''' <summary>
    ''' One site serves every test of this partial class, including the dialog tests; xUnit starts
    ''' it once through IClassFixture and disposes it after the last test, so tests must not depend
    ''' on one another's state on the server.
    ''' </summary>
    Private ReadOnly site As Site

    ''' <summary>
    ''' xUnit passes in the shared Site instance; the constructor runs again for each test but the
    ''' site does not restart.
    ''' </summary>
    Public Sub New(site As Site)
        Me.site = site
    End Sub

    <Fact>
    Public Sub OpeningThePageShowsTheUsersFirstFiveAccountsAndTheFirstOnesCustomer()
        ' Each NewBrowser has its own cookie container, so each test gets a fresh session that the
        ' site signs in on its first request.
        Dim page = site.NewBrowser().Open("AccountDetails.aspx")
        Assert.Equal({"011-SB-0001001", "011-CA-0001002", "012-SB-0001003", "012-LN-0001004", "011-FD-0001005"}, page.GridAccounts())
        ' SelectedRow is the index of the first checked radio button, so 0 means the first grid
        ' row is selected without any click; it would be -1 if none were checked.
        Assert.Equal(0, page.SelectedRow())
        Assert.Equal("Anna Kowal", page.Text("uxClientName"))
        Assert.Equal("Savings Deposits", page.Text("uxClientAccountTitle"))
        Assert.Equal("12 Linden Street", page.Text("uxClientAddress1"))
        Assert.Equal("01-Jun-2015", page.Text("uxClientAccountOpenDate"))
        ' MessageBox writes its message as an alert( startup script, so the absence of that text
        ' means no message was raised while loading.
        Assert.DoesNotContain("alert(", page.Html)
    End Sub

    <Fact>
    Public Sub SelectingAnAccountShowsItsDetails()
        ' Row 1 posts the radio button named ctl03, since Browser adds 2 to the row index.
        Dim page = site.NewBrowser().Open("AccountDetails.aspx").SelectRow(1)
        Assert.Equal(1, page.SelectedRow())
        Assert.Equal("Harbor Tools Ltd", page.Text("uxClientName"))
        Assert.Equal("Current Deposits", page.Text("uxClientAccountTitle"))
        Assert.Equal("502", page.Text("uxCustomerId"))
    End Sub

    <Fact>
    Public Sub PagingTheGridSelectsTheNewPagesFirstAccount()
        ' The selection on page 1 is dropped: after paging, the new page's first row (1006) is
        ' selected and shown in the details.
        Dim page = site.NewBrowser().Open("AccountDetails.aspx").SelectRow(2).Page(2)
        Assert.Equal({"013-RD-0001006", "013-SB-0001007", "011-CA-0001008"}, page.GridAccounts())
        Assert.Equal(0, page.SelectedRow())
        Assert.Equal("Ravi Menon", page.Text("uxClientName"))
        Assert.Equal("Recurring Deposits", page.Text("uxClientAccountTitle"))
    End Sub

    <Fact>
    Public Sub ShowBalanceInARowShowsItAndTheSelectedAccountsBalancesUntilHidden()
        ' RowBalance returns the same Browser with its Html replaced, so later calls on page see
        ' the response to this post-back.
        Dim page = site.NewBrowser().Open("AccountDetails.aspx").RowBalance(0)
        ' Row 0 renders as ctl02; its Show Balance control now shows the balance itself.
        Assert.Equal("12345.67 Cr", page.Text("uxaccountdetailsGV_ctl02_uxShowBalance_0"))
        Assert.True(page.Shows("uxaccountdetailsGV_ctl02_uxHideBalance_0"))
        ' Row 0 is also the selected account, so showing its balance in the grid also shows the
        ' balance and withdrawable balance in the details.
        Assert.Equal("12345.67 Cr", page.Text("uxClientBalance"))
        Assert.Equal("12000.00 Cr", page.Text("uxClientWBalance"))

        page.RowBalance(0, hide:=True)
        Assert.Equal("Show Balance", page.Text("uxaccountdetailsGV_ctl02_uxShowBalance_0"))
        ' Shows only checks whether the id is in the HTML, so False means the control is not
        ' rendered at all, not just hidden by style.
        Assert.False(page.Shows("uxaccountdetailsGV_ctl02_uxHideBalance_0"))
        Assert.False(page.Shows("uxClientBalance"))
        Assert.False(page.Shows("uxClientWBalance"))
    End Sub

    <Fact>
    Public Sub TheDetailsShowAndHideTheBalanceAndTheWithdrawableBalance()
        Dim page = site.NewBrowser().Open("AccountDetails.aspx")
        Assert.False(page.Shows("uxClientBalance"))
        page.Click("uxShowBalanceDet")
        Assert.Equal("12345.67 Cr", page.Text("uxClientBalance"))
        Assert.True(page.Shows("uxHideBalanceDet"))
        ' Showing the balance does not show the withdrawable balance; each has its own show and
        ' hide pair.
        Assert.False(page.Shows("uxClientWBalance"))
        page.Click("uxShowWBalanceDet")
        Assert.Equal("12000.00 Cr", page.Text("uxClientWBalance"))

        page.Click("uxHideBalanceDet")
        Assert.False(page.Shows("uxClientBalance"))
        Assert.True(page.Shows("uxShowBalanceDet"))
        page.Click("uxHideWBalanceDet")
        Assert.False(page.Shows("uxClientWBalance"))
    End Sub

    <Fact>
    Public Sub LoanFixedAndRecurringDepositAccountsEachShowTheirOwnPanel()
        Dim page = site.NewBrowser().Open("AccountDetails.aspx")
        ' 1001 is a savings account, so no other-details panel is rendered.
        Assert.False(page.Shows("uxOtherDetails"))

        page.SelectRow(3)
        Assert.Equal({"50000.00", "10-Jan-2024", "10-Jan-2029", "1050.25", "60 Months", "9.5"},
                     {page.Text("uxLoanAmount"), page.Text("uxDisbursementDate"), page.Text("uxlnExpiryAmount"),
                      page.Text("uxlnInstAmount"), page.Text("uxLnPeriod"), page.Text("uxLnInterestRate")})
        ' Row 3 is the loan 1004, so only the loan panel may render.
        Assert.False(page.Shows("uxFDAccDetailPnl") OrElse page.Shows("uxRDAccDetailPnl"))

        page.SelectRow(4)
        Assert.Equal({"FD-77821", "20000.00", "01-Feb-2025", "12 Months", "21500.00", "7.5", "01-Feb-2026", "Regular Fixed Deposit"},
                     {page.Text("uxCertificateNumber"), page.Text("uxDepositAmount"), page.Text("uxDepositDate"), page.Text("uxDepositPeriod"),
                      page.Text("uxMaturityAmount"), page.Text("uxInterestRate"), page.Text("uxMaturityDate"), page.Text("uxSchemeName")})
        Assert.False(page.Shows("uxLnAccDetailPnl") OrElse page.Shows("uxRDAccDetailPnl"))

        ' Paging selects 1006, the recurring deposit.
        page.Page(2)
        Assert.Equal({"500.00", "24 Months", "12600.00", "6.75", "05-Mar-2027", "Monthly Recurring Deposit"},
                     {page.Text("uxInstallmentAmountRD"), page.Text("uxDepositPeriodRD"), page.Text("uxMaturityAmountRD"),
                      page.Text("uxInterestRateRD"), page.Text("uxMaturityDateRD"), page.Text("uxSchemeNameRD")})
        Assert.False(page.Shows("uxLnAccDetailPnl") OrElse page.Shows("uxFDAccDetailPnl"))

        ' after a recurring deposit, a loan shows no recurring deposit panel
        page.Page(1).SelectRow(3)
        Assert.True(page.Shows("uxLnAccDetailPnl"))
        Assert.False(page.Shows("uxRDAccDetailPnl"))
    End Sub

    <Fact>
    Public Sub TheAmountUnderInwardClearingIsTheSelectedAccountsAtItsOwnOrgElement()
        ' The address names account 1001 at org element 11, which is also the grid's first and
        ' selected row.
        Dim page = site.NewBrowser().Open("AccountDetails.aspx?aid=1001&oid=11")
        Assert.Equal("1500.00", page.Text("uxInwardClearingAmount"))
        ' The onclick script passes the URL and the org element as two arguments, which Dialog
        ' joins back together; in the HTML, & becomes &amp; and the quote becomes &#39;.
        Assert.Contains("x_TransactionOtherDetails.aspx?id=1001&amp;OrgelementId=&#39;,11)", page.Html)
        Assert.DoesNotContain("alert(", page.Html)

        ' an account with nothing under clearing at that org element
        page.SelectRow(2)
        ' Where nothing is under clearing, the amount shows as 0.00 rather than as an empty value.
        Assert.Equal("0.00", page.Text("uxInwardClearingAmount"))

        ' the selected account's amount and link are at its own org element, not the one given
        page = site.NewBrowser().Open("AccountDetails.aspx?aid=1003&oid=12")
        Assert.Equal("1500.00", page.Text("uxInwardClearingAmount"))
        Assert.Contains("x_TransactionOtherDetails.aspx?id=1001&amp;OrgelementId=&#39;,11)", page.Html)
    End Sub

    <Fact>
    Public Sub AMessageGivenInTheAddressIsShown()
        Dim page = site.NewBrowser().Open("AccountDetails.aspx?Msg=" & Uri.EscapeDataString("Account closed for today's postings"))
        Assert.Contains("alert(""Account closed for today\u0027s postings"");", page.Html)
    End Sub

    <Fact>
    Public Sub BalancesAreCreditDebitZeroOrEmpty()
        Dim page = site.NewBrowser().Open("AccountDetails.aspx").RowBalance(1)
        ' Row 1 is 1002, a debit balance; the grid shows it without a minus sign.
        Assert.Equal("250.40 Dr", page.Text("uxaccountdetailsGV_ctl03_uxShowBalance_1"))
        ' another row than the selected one leaves the details' balances hidden
        Assert.False(page.Shows("uxClientBalance"))

        page.SelectRow(1).Click("uxShowBalanceDet").Click("uxShowWBalanceDet")
        ' The details keep the minus sign that the grid row drops, as in -250.40 Dr against 250.40
        ' Dr.
        Assert.Equal("-250.40 Dr", page.Text("uxClientBalance"))
        Assert.Equal("-250.40 Dr", page.Text("uxClientWBalance"))
        page.SelectRow(2)
        ' A zero balance shows as 0.00, with neither Cr nor Dr.
        Assert.Equal("0.00", page.Text("uxClientBalance"))
        Assert.Equal("0.00", page.Text("uxClientWBalance"))
        page.Page(2).SelectRow(1)
        ' 1007 has no balance, and the details show it the same way as zero.
        Assert.Equal("0.00", page.Text("uxClientBalance"))
        Assert.Equal("0.00", page.Text("uxClientWBalance"))
        page.RowBalance(1)
        ' In the grid, the same missing balance of 1007 is shown as 0.00 Dr, unlike the details.
        Assert.Equal("0.00 Dr", page.Text("uxaccountdetailsGV_ctl03_uxShowBalance_1"))
    End Sub

    <Fact>
    Public Sub TheBirthDateIsARegistrationDateForACompanyAndEmptyDatesStayEmpty()
        Dim page = site.NewBrowser().Open("AccountDetails.aspx")
        Assert.Equal("Date Of Birth:", page.Text("uxlblDOB"))
        Assert.Equal("14-Mar-1985", page.Text("uxDateOfBirth"))
        page.SelectRow(1)
        ' For the company account 1002, the label changes and loses its colon; the test pins the
        ' exact text.
        Assert.Equal("Date Of Registration", page.Text("uxlblDOB"))
        Assert.Equal("20-Nov-2009", page.Text("uxDateOfBirth"))
        page.Page(2).SelectRow(1)
        Assert.Equal("Lea Brandt", page.Text("uxClientName"))
        ' Text returns an empty string for a control that renders empty and Nothing for one that
        ' is absent, so this checks that the field is rendered with no date.
        Assert.Equal("", page.Text("uxDateOfBirth"))
        Assert.Equal("", page.Text("uxClientAccountOpenDate"))
    End Sub

    <Fact>
    Public Sub AnAccountIdThatIsNotANumberShowsItsErrorAndThePageStillRenders()
        Dim page = site.NewBrowser().Open("AccountDetails.aspx?aid=12x&oid=11")
        Assert.Contains("alert(""Conversion from string \""12x\"" to type \u0027Integer\u0027 is not valid."");", page.Html)
        ' Despite the error, the grid still shows its five accounts and the first one's customer.
        Assert.Equal(5, page.GridAccounts().Length)
        Assert.Equal("Anna Kowal", page.Text("uxClientName"))
    End Sub

End Class
