''' <summary>
''' Shows one appeal for reading. Page_Load takes a single numeric key from the request and uses
''' that same key for three lookups: the hand fills the dealer, vulnerability and per-seat labels,
''' the appeal fills the text literals, and obj_Remate.Leer fills tab_Remates.
''' </summary>
Public Class ape_Leer
    Inherits System.Web.UI.Page

    Dim obj_Apelaciones As New cls_Apelacion
    Dim obj_Mano As New cls_Mano
    Dim obj_Remate As New cls_Remate

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()

    End Sub

    Private Sub Page_Init(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Init
        'CODEGEN: El Diseñador de Web Forms requiere esta llamada de método
        'No la modifique con el editor de código.
        InitializeComponent()
    End Sub

    Private Sub Page_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim ds_Mano As New DataSet
        Dim ds_Apelacion As New DataSet

        ' Request.Params(0) is the first entry of the combined request collection, with
        ' query-string values listed first. CLng throws if that value is missing or not numeric,
        ' and Rows(0) throws when PK returns no row.
        ds_Mano = obj_Mano.PK(CLng(Request.Params(0)))
        With ds_Mano.Tables(0).Rows(0)
            lbl_Dealer.Text = .Item("man_Dealer")
            lbl_vul.Text = .Item("man_vul")
            lbl_NP.Text = .Item("man_N_P")
            lbl_NC.Text = .Item("man_N_C")
            lbl_ND.Text = .Item("man_N_D")
            lbl_NT.Text = .Item("man_N_T")
            lbl_EP.Text = .Item("man_E_P")
            lbl_EC.Text = .Item("man_E_C")
            lbl_ED.Text = .Item("man_E_D")
            lbl_ET.Text = .Item("man_E_T")
            lbl_SP.Text = .Item("man_S_P")
            lbl_SC.Text = .Item("man_S_C")
            lbl_SD.Text = .Item("man_S_D")
            lbl_ST.Text = .Item("man_S_T")
            lbl_WP.Text = .Item("man_W_P")
            lbl_WC.Text = .Item("man_W_C")
            lbl_WD.Text = .Item("man_W_D")
            lbl_WT.Text = .Item("man_W_T")
        End With

        ds_Apelacion = obj_Apelaciones.PK(CLng(Request.Params(0)))
        With ds_Apelacion.Tables(0).Rows(0)
            ' Each appeal text is HTML-encoded so any markup stored in it shows as literal text.
            lit_Carteo.Text = Server.HtmlEncode(.Item("ape_Carteo"))
            lit_Resultado.Text = Server.HtmlEncode(.Item("ape_Resultado"))
            lit_Reclamo.Text = Server.HtmlEncode(.Item("ape_Reclamo"))
            lit_Fallo.Text = Server.HtmlEncode(.Item("ape_Fallo"))
            lit_Apelacion.Text = Server.HtmlEncode(.Item("ape_Apelacion"))
            lit_Comentario.Text = Server.HtmlEncode(.Item("ape_Comentario"))
            lit_Decision.Text = Server.HtmlEncode(.Item("ape_Decision"))
        End With

        ' The same key is passed a third time, with both flags set to True.
        obj_Remate.Leer(CLng(Request.Params(0)), tab_Remates, True, True)

    End Sub

End Class
