<%@ Page Language="C#" AutoEventWireup="false" CodeBehind="ape_leer.aspx.vb" Inherits="Bridge.ape_Leer" %>
<!DOCTYPE html>
<html>
<head>
    <meta charset="utf-8" />
    <title>Apelación</title>
</head>
<body>
    <form id="Form1" runat="server">
        <p>Dealer: <asp:Label ID="lbl_Dealer" runat="server" /> &nbsp; Vulnerables: <asp:Label ID="lbl_vul" runat="server" /></p>
        <table>
            <tr>
                <td></td>
                <td>♠ <asp:Label ID="lbl_NP" runat="server" /><br />♥ <asp:Label ID="lbl_NC" runat="server" /><br />♦ <asp:Label ID="lbl_ND" runat="server" /><br />♣ <asp:Label ID="lbl_NT" runat="server" /></td>
                <td></td>
            </tr>
            <tr>
                <td>♠ <asp:Label ID="lbl_WP" runat="server" /><br />♥ <asp:Label ID="lbl_WC" runat="server" /><br />♦ <asp:Label ID="lbl_WD" runat="server" /><br />♣ <asp:Label ID="lbl_WT" runat="server" /></td>
                <td align="center"><asp:Label ID="lbl_N" runat="server" Text="N" /><br /><asp:Label ID="lbl_W" runat="server" Text="W" /> &nbsp; <asp:Label ID="lbl_E" runat="server" Text="E" /><br /><asp:Label ID="lbl_S" runat="server" Text="S" /></td>
                <td>♠ <asp:Label ID="lbl_EP" runat="server" /><br />♥ <asp:Label ID="lbl_EC" runat="server" /><br />♦ <asp:Label ID="lbl_ED" runat="server" /><br />♣ <asp:Label ID="lbl_ET" runat="server" /></td>
            </tr>
            <tr>
                <td></td>
                <td>♠ <asp:Label ID="lbl_SP" runat="server" /><br />♥ <asp:Label ID="lbl_SC" runat="server" /><br />♦ <asp:Label ID="lbl_SD" runat="server" /><br />♣ <asp:Label ID="lbl_ST" runat="server" /></td>
                <td></td>
            </tr>
        </table>
        <h3>Remate</h3>
        <asp:Table ID="tab_Remates" runat="server" />
        <h3>Carteo</h3>
        <p><asp:Literal ID="lit_Carteo" runat="server" /></p>
        <h3>Resultado</h3>
        <p><asp:Literal ID="lit_Resultado" runat="server" /></p>
        <h3>Reclamo</h3>
        <p><asp:Literal ID="lit_Reclamo" runat="server" /></p>
        <h3>Fallo</h3>
        <p><asp:Literal ID="lit_Fallo" runat="server" /></p>
        <h3>Apelación</h3>
        <p><asp:Literal ID="lit_Apelacion" runat="server" /></p>
        <h3>Comentario</h3>
        <p><asp:Literal ID="lit_Comentario" runat="server" /></p>
        <h3>Decisión</h3>
        <p><asp:Literal ID="lit_Decision" runat="server" /></p>
    </form>
</body>
</html>
