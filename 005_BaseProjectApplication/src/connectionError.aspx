<%@ Page AutoEventWireup="false" CodeBehind="connectionError.aspx.vb" Inherits="BaseProjectApplication.connectionError" %>
<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
    <title></title>
    <meta charset="utf-8" />
</head>
<body>
    <form id="frm_MAIN" runat="server">
        <h1><asp:Label ID="lbl_TITLE" runat="server" /></h1>
        <p>La connexion a échoué : votre compte n'a pas pu être chargé depuis la structure de votre banque.</p>
        <asp:Button ID="btn_ACCUEIL" runat="server" Text="Accueil" />
    </form>
</body>
</html>
