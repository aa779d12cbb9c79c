' The dialogs that the Account Details page's links open for the selected account.
Partial Public Class AccountDetailsTests

    <Fact>
    Public Sub JointShowsTheSelectedAccountsJointHolders()
        ' Row 2 is 1003; Dialog opens the link's URL with the same client and cookies, so the
        ' dialog sees this session's data.
        Dim dialog As String = site.NewBrowser().Open("AccountDetails.aspx").SelectRow(2).Dialog("uxJointDetailLink")
        Assert.Contains("<td>1003</td><td>Marek Kowal</td><td>Spouse</td>", dialog)
        ' Ola Kowal is a joint holder of 1001 (see the next test), so this checks that the first
        ' account's rows are not shown.
        Assert.DoesNotContain("Ola Kowal", dialog)
    End Sub

    <Fact>
    Public Sub JointShowsNoneForAnAccountWithoutJointHoldersAfterOneWithThem()
        Dim page = site.NewBrowser().Open("AccountDetails.aspx")
        Assert.Contains("Ola Kowal", page.Dialog("uxJointDetailLink"))
        ' After selecting 1002, the dialog must show none of the holders of 1001 that the session
        ' held a moment before.
        Dim dialog As String = page.SelectRow(1).Dialog("uxJointDetailLink")
        Assert.DoesNotContain("Kowal", dialog)
        Assert.Contains("No joint holders.", dialog)
    End Sub

    <Fact>
    Public Sub NomineeShowsTheSelectedAccountsNomineesAfterPaging()
        Dim page = site.NewBrowser().Open("AccountDetails.aspx").Page(2)
        ' Paging selects 1006, so the nominee link now carries that account id.
        Assert.Contains("NomineeDetails.aspx?accountid=&#39;,1006)", page.Html)
        Dim dialog As String = page.Dialog("uxNomineeDetailsLink")
        Assert.Contains("<td>1006</td><td>Priya Menon</td><td>Spouse</td><td>100</td>", dialog)
        Assert.DoesNotContain("Ola Kowal", dialog)
    End Sub

    <Fact>
    Public Sub RepaymentScheduleShowsTheLoansInstallments()
        Dim dialog As String = site.NewBrowser().Open("AccountDetails.aspx").SelectRow(3).Dialog("uxLnChart")
        ' The principal and interest add up to the instalment: 654.42 + 395.83 = 1050.25, the same
        ' as uxlnInstAmount on the loan panel.
        Assert.Contains("<td>1004</td><td>1</td><td>10-Feb-2024</td><td>654.42</td><td>395.83</td><td>1050.25</td>", dialog)
        ' The third instalment falls two months after the first.
        Assert.Contains("<td>3</td><td>10-Apr-2024</td>", dialog)
    End Sub

    <Fact>
    Public Sub InwardClearingShowsWhatIsUnderClearingForTheAccountAtTheOrgElement()
        ' The dialog's query string carries the account id and org element, and the client's rows
        ' are filtered by both, 1002 at 11.
        Dim dialog As String = site.NewBrowser().Open("AccountDetails.aspx?aid=1002&oid=11").SelectRow(1).Dialog("uxInwardClearingAmountLink")
        Assert.Contains("<td>1002</td><td>11</td><td>CHQ-310077</td><td>725.50</td>", dialog)
        ' A clearing row that does not match this account and org element must not appear.
        Assert.DoesNotContain("CHQ-204518", dialog)
    End Sub

End Class
