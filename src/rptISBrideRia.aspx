<%-- No code here: Language="C#" lets Mono's own C# compiler build the page class, on the VB code-behind. --%>
<%@ Page Language="C#" AutoEventWireup="false" CodeBehind="rptISBrideRia.aspx.vb" Inherits="Fennoren.InternalSales.Transaction.WebForm1" %>
<%@ Register Assembly="DevExpress.XtraReports" Namespace="DevExpress.XtraReports.Web" TagPrefix="dxxr" %>
<!DOCTYPE html>
<html>
<head id="Head1" runat="server">
    <title>Internal Sales Invoice</title>
</head>
<body>
    <form id="form1" runat="server">
        <dxxr:ReportToolbar ID="ReportToolbar1" runat="server" />
        <dxxr:ReportViewer ID="rptViewer" runat="server" />
        <div id="lblError" runat="server"></div>
        <asp:Label ID="lblResult" runat="server" Visible="false" />
    </form>
</body>
</html>
