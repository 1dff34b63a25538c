<%@ Page AutoEventWireup="false" CodeBehind="ShowTI4SybeRel.aspx.vb" Inherits="Fennoren.TI.Transaction.ShowTI4SybeRel" %>
<%@ Register Assembly="DevExpress.XtraReports" Namespace="DevExpress.XtraReports.Web" TagPrefix="dxxr" %>
<!DOCTYPE html>
<html>
<head id="Head1" runat="server">
    <title>Transfer In Copy</title>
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
