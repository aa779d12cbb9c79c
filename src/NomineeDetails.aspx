<%@ Page Inherits="SessionDetails" SessionKey="Nominee" AutoEventWireup="false" Theme="bank_theme1" %>
<!DOCTYPE html>
<html>
<head runat="server">
    <title>Nominees</title>
</head>
<body>
    <form id="NomineeDetailsForm" runat="server">
        <fieldset>
            <legend>Nominees</legend>
            <asp:GridView ID="uxDetailsGV" runat="server" Width="100%" EmptyDataText="No nominees." />
        </fieldset>
    </form>
</body>
</html>
