<%@ Page AutoEventWireup="false" Inherits="BaseProjectApplication.ModelPage" %>
<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head>
    <meta charset="utf-8" />
    <title>Accueil</title>
</head>
<body>
    <h1>Base Project Application</h1>
</body>
</html>
