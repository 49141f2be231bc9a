<%@ Page %>
<!DOCTYPE html>
<html>
<head runat="server">
    <title>Welcome</title>
</head>
<body>
    <form id="form1" runat="server">
        <seo:SeoControl ID="SeoControl1" runat="server" />
        <h1>Handmade garden furniture</h1>
        <p>We build <b>garden furniture</b> from oak. Every garden bench is made by hand in our workshop.</p>
        <img src="bench.png" alt="oak garden bench" />
        <p>Read <a href="About.aspx">about our workshop</a>.</p>
    </form>
</body>
</html>
