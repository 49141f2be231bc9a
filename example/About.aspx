<%@ Page %>
<!DOCTYPE html>
<html>
<head runat="server">
    <title>About</title>
</head>
<body>
    <form id="form1" runat="server">
        <h1>About our workshop</h1>
        <p>Our workshop has made <b>oak furniture</b> since 1990.</p>
        <img src="workshop.png" alt="the workshop" />
        <p>Back to the <a href="Default.aspx">garden furniture</a>.</p>
    </form>
</body>
</html>
