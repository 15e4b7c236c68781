<%@ Application CodeBehind="Global.asax.vb" Inherits="BaseProjectApplication.Global_asax" %>
