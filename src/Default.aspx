<%@ Page MasterPageFile="~/SiteMaster.Master" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server"><h1>Apps</h1></asp:Content>
