<%@ Page MasterPageFile="~/Ayurveda/AyurvedaMaster.master" %>
<asp:Content ContentPlaceHolderID="head" runat="server">
    <script type="text/javascript">
        function ToolBarClick(action) { document.getElementById('LastAction').innerHTML = action; }
    </script>
</asp:Content>
<asp:Content ContentPlaceHolderID="ContentPlaceHolder1" runat="server">
    <h3>Ayurveda: choose an outlet from the header to begin.</h3>
    <p>Last toolbar action: <span id="LastAction">none</span></p>
</asp:Content>
