<%@ Page MasterPageFile="~/FrontDesk/FDeskHome.master" %>
<asp:Content ContentPlaceHolderID="head" runat="server">
    <meta name="description" content="Front Desk home" />
</asp:Content>
<asp:Content ContentPlaceHolderID="ContentPlaceHolder1" runat="server">
    <h3>Front Desk Home</h3>
</asp:Content>
