<%@ Page Inherits="x_TransactionOtherDetails" AutoEventWireup="false" Theme="bank_theme1" %>
<!DOCTYPE html>
<html>
<head runat="server">
    <title>Amount Under Clearing - Inward</title>
</head>
<body>
    <form id="TransactionOtherDetailsForm" runat="server">
        <fieldset>
            <legend>Amount Under Clearing - Inward</legend>
            <asp:GridView ID="uxDetailsGV" runat="server" Width="100%" EmptyDataText="Nothing under inward clearing." />
        </fieldset>
    </form>
</body>
</html>
