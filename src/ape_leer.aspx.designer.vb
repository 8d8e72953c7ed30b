Partial Public Class ape_Leer

    '''<summary>
    '''lbl_Dealer control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lbl_Dealer As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''lbl_vul control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lbl_vul As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''lbl_NP control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lbl_NP As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''lbl_NC control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lbl_NC As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''lbl_ND control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lbl_ND As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''lbl_NT control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lbl_NT As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''lbl_WP control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lbl_WP As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''lbl_WC control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lbl_WC As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''lbl_WD control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lbl_WD As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''lbl_WT control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lbl_WT As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''lbl_N control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lbl_N As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''lbl_W control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lbl_W As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''lbl_E control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lbl_E As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''lbl_S control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lbl_S As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''lbl_EP control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lbl_EP As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''lbl_EC control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lbl_EC As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''lbl_ED control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lbl_ED As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''lbl_ET control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lbl_ET As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''lbl_SP control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lbl_SP As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''lbl_SC control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lbl_SC As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''lbl_SD control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lbl_SD As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''lbl_ST control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lbl_ST As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''tab_Remates control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents tab_Remates As Global.System.Web.UI.WebControls.Table

    '''<summary>
    '''lit_Carteo control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lit_Carteo As Global.System.Web.UI.WebControls.Literal

    '''<summary>
    '''lit_Resultado control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lit_Resultado As Global.System.Web.UI.WebControls.Literal

    '''<summary>
    '''lit_Reclamo control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lit_Reclamo As Global.System.Web.UI.WebControls.Literal

    '''<summary>
    '''lit_Fallo control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lit_Fallo As Global.System.Web.UI.WebControls.Literal

    '''<summary>
    '''lit_Apelacion control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lit_Apelacion As Global.System.Web.UI.WebControls.Literal

    '''<summary>
    '''lit_Comentario control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lit_Comentario As Global.System.Web.UI.WebControls.Literal

    '''<summary>
    '''lit_Decision control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lit_Decision As Global.System.Web.UI.WebControls.Literal

    '''<summary>
    '''Form1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Form1 As Global.System.Web.UI.HtmlControls.HtmlForm
End Class
