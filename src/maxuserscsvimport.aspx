<%@ Page Language="VB" AutoEventWireup="false" CodeFile="maxuserscsvimport.aspx.vb" Inherits="error_maxuserscsvimport" EnableViewState="true" ViewStateEncryptionMode="Always" %>

<!DOCTYPE html>

<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">

<link runat="server" href="~/App_Themes/stylesheet-8000.css" rel="stylesheet" type="text/css" />
<title></title>
<asp:Literal ID="litHead" runat="server"></asp:Literal>
<script type="text/javascript" language="javascript">
    function pageLoad() {
        //Hide the loading panel
        window.top.shell_frame.HideLoadingPanel();
    } 
</script>
</head>
<body>
    <form id="form1" runat="server">
    <telerik:RadScriptManager ID="RadScriptManager1" runat="server" AsyncPostBackTimeout="3600" />
    <div id="outerPageContainer" class="outerPageContainer">
        <telerik:RadAjaxPanel ID="MainPanel" runat="server" Width="100%" Height="100%" CssClass="mainPanel">
        <div id="innerPageContainer" class="innerPageContainer" style="overflow: visible;">
            <div id="paddingContainer" class="paddingContainer">
         <div class="title"><asp:Image ID="Image2" runat="server" ImageUrl="~/images/black-error-16.png" ImageAlign="Baseline" />&nbsp;Maximum License Count Warning</div> 
    <div class="line" style="width: 250px;"></div>  
        <br />
        <table border="0" cellpadding="0" cellspacing="0">
      <tr>
        <td>
        <telerik:RadCodeBlock ID="RadCodeBlock1" runat="server">
        Please note you have insufficient licenses available to import the '<%: Request.QueryString("UserCount") %>' users specified in your CSV file.
        
        </telerik:RadCodeBlock>
        </td>
      </tr>
      <tr>
        <td>&nbsp;</td>
      </tr>
      <tr><td><div class="line"></div></td></tr>
      <tr><td><div style="text-align: right"><asp:LinkButton CssClass="stLink2" ID="BackButton" runat="server" CausesValidation="false" OnClientClick="window.history.go(-1);return false;">Back</asp:LinkButton></div></td></tr>
      <tr>
        <td>&nbsp;</td>
      </tr>
    </table>
        
        </div>
            </div>
    </telerik:RadAjaxPanel>
    </div>
    </form>
</body>
</html>
