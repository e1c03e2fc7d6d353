<%@ Page AutoEventWireup="false" CodeBehind="ShowJalneLor.aspx.vb" Inherits="Fennoren.Bill.Transaction.ShowJalneLor" %>
<%@ Register Assembly="DevExpress.XtraReports" Namespace="DevExpress.XtraReports.Web" TagPrefix="dxxr" %>
<!DOCTYPE html>
<html>
<head>
  <title>Tax Invoice</title>
</head>
<body>
  <form id="form1" runat="server">
    <span id="lblResult" runat="server"></span>
    <dxxr:ReportToolbar ID="rptToolbar" runat="server" />
    <dxxr:ReportViewer ID="rptViewer" runat="server" />
    <dxxr:ReportToolbar ID="Reporttoolbar1" runat="server" />
  </form>
</body>
</html>
