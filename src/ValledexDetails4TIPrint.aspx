<%@ Page Language="C#" AutoEventWireup="false" Inherits="Fennoren.TI.Transaction.ValledexDetails4TIPrint" %>
<%@ Register Assembly="Stubs" Namespace="DevExpress.XtraReports.Web" TagPrefix="dxxr" %>
<!DOCTYPE html>
<html>
<head>
    <title>Transfer In</title>
</head>
<body>
    <form id="form1" runat="server">
        <div id="lblResult" runat="server"></div>
        <dxxr:ReportToolbar ID="rptToolbar" runat="server" />
        <dxxr:ReportViewer ID="rptViewer" runat="server" />
        <dxxr:ReportToolbar ID="Reporttoolbar1" runat="server" />
    </form>
</body>
</html>
