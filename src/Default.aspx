<%@ Page %>
<%@ Register TagPrefix="uc" Namespace="ASP" Assembly="App" %>
<!DOCTYPE html>
<html>
<head>
    <title>Trade Finance</title>
</head>
<body>
    <uc:usercontrols_tradefinancemenu_ascx ID="TradeFinanceMenu" runat="server" />
</body>
</html>
