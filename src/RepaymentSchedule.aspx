<%@ Page Inherits="SessionDetails" SessionKey="Repayment" AutoEventWireup="false" Theme="bank_theme1" %>
<!DOCTYPE html>
<html>
<head runat="server">
    <title>Repayment Schedule</title>
</head>
<body>
    <form id="RepaymentScheduleForm" runat="server">
        <fieldset>
            <legend>Repayment Schedule</legend>
            <asp:GridView ID="uxDetailsGV" runat="server" Width="100%" EmptyDataText="No repayment schedule." />
        </fieldset>
    </form>
</body>
</html>
