<%@ Page AutoEventWireup="false" %>
<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head>
    <meta charset="utf-8" />
    <title>Session expirée</title>
</head>
<body>
    <h1>Session expirée</h1>
    <p>Votre session a expiré. <a href="default.aspx">Retour à l'accueil</a></p>
</body>
</html>
