<%@ Page Language="C#" AutoEventWireup="false" Inherits="Fennoren.PO.Transaction.WebForm1" %>
<%-- Language is C#, not vb: Mono compiles a page's markup when it is first asked for, and its VB
     compiler (vbnc) is not on these machines. The markup holds no code; the page's code is the VB
     code-behind, SybeRelPrint.aspx.vb. --%>
<%@ Register Assembly="DevExpress" Namespace="DevExpress.XtraReports.Web" TagPrefix="dxxr" %>
<!DOCTYPE html>
<html>
<head>
    <title>SybeRel purchase order</title>
</head>
<body>
    <form id="form1" runat="server">
        <div id="testdiv" runat="server">
            <dxxr:ReportToolbar ID="ReportToolbar1" runat="server" />
            <dxxr:ReportViewer ID="ReportViewer1" runat="server" />
        </div>
    </form>
</body>
</html>
