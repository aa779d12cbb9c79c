<%@ Page Inherits="SessionDetails" SessionKey="Joint" AutoEventWireup="false" Theme="bank_theme1" %>
<!DOCTYPE html>
<html>
<head runat="server">
    <title>Joint Holders</title>
</head>
<body>
    <form id="JointDetailsForm" runat="server">
        <fieldset>
            <legend>Joint Holders</legend>
            <asp:GridView ID="uxDetailsGV" runat="server" Width="100%" EmptyDataText="No joint holders." />
        </fieldset>
    </form>
</body>
</html>
