<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="importsuccess.aspx.vb" Inherits="addressbook_importsuccess" EnableEventValidation="true" EnableViewStateMac="true" ViewStateEncryptionMode="Always" %>

<!DOCTYPE html>

<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
<link href="~/App_Themes/stylesheet-8000.css" rel="stylesheet" type="text/css" />
<script type="text/javascript" src="/App_JScript/jquery-1.12.4.min.js"></script>
<script type="text/javascript" src="/App_JScript/cs_library-8692.min.js"></script>
<title></title>
<asp:Literal ID="litHead" runat="server"></asp:Literal>
</head>
<body>
    <form id="form1" runat="server">
    <%-- ajax timeout is in seconds --%>
    <telerik:RadScriptManager ID="RadScriptManager1" runat="server" AsyncPostBackTimeout="3600"></telerik:RadScriptManager>
     <div id="outerPageContainer" class="outerPageContainer" style="overflow: auto;">
        <telerik:RadAjaxPanel ID="MainPanel" runat="server" Width="100%" Height="100%" CssClass="mainPanel">
        <div id="innerPageContainer" class="innerPageContainer" style="overflow: visible;">
            <div id="paddingContainer" class="paddingContainer">
         <div class="title"><asp:Image ID="Image2" runat="server" ImageUrl="~/images/black-user-accounts-16.png" ImageAlign="Baseline" />&nbsp;Import Successful</div> 
    <div class="line" style="width: 180px;"></div>  
        <table border="0" cellpadding="0" cellspacing="0">
      <tr>
        <td>
        <telerik:RadCodeBlock ID="RadCodeBlock1" runat="server">
        Please note that all '<%: Request.QueryString("Successes") %>' records were successfully added to Passwordstate. <br /><br />
        To return to User Accounts, please click on the 'Continue' button.<br /><br />
        <asp:LinkButton ID="ContinueButton" runat="server" CssClass="stLink2" Text="Continue" CausesValidation="false" />

        </telerik:RadCodeBlock>
        <br /></td>
      </tr>
      </table>
      </div>
            </div>
        </telerik:RadAjaxPanel>
     </div>
    </form>
</body>
</html>
