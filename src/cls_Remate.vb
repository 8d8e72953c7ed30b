''' <summary>
''' Renders a hand's bidding into a web table with four seats per row in NESW order. An optional
''' header row names the seats. With the dealer option, the first row gets one blank cell for each
''' seat before the dealer's position in NESW, so dealer E gives one blank and N gives none. Bids
''' from Remates then fill the rows in rem_Orden order, and a new row opens whenever the current one
''' holds four cells.
''' </summary>
Public Class cls_Remate

    Dim str_Asientos As String = "NESW"

    Public Sub Leer(ByVal lng_Mano As Long, ByVal tab_Remates As Table, ByVal bln_Encabezado As Boolean, ByVal bln_Dealer As Boolean)

        Dim obj_Mano As New cls_Mano
        Dim ds_Remate As New DataSet
        Dim tab_Fila As New TableRow

        If bln_Encabezado Then
            For Each str_Asiento As Char In str_Asientos
                Dim tab_Asiento As New TableHeaderCell
                tab_Asiento.Text = str_Asiento
                tab_Fila.Cells.Add(tab_Asiento)
            Next
            tab_Remates.Rows.Add(tab_Fila)
            tab_Fila = New TableRow
        End If
        tab_Remates.Rows.Add(tab_Fila)

        If bln_Dealer Then
            For lng_Columna As Long = 1 To str_Asientos.IndexOf(CStr(obj_Mano.PK(lng_Mano).Tables(0).Rows(0).Item("man_Dealer")))
                tab_Fila.Cells.Add(New TableCell)
            Next
        End If

        ds_Remate = cls_Datos.Llenar("SELECT rem_Voz FROM Remates WHERE rem_Mano = @ID ORDER BY rem_Orden", lng_Mano)
        For Each row_Remate As DataRow In ds_Remate.Tables(0).Rows
            If tab_Fila.Cells.Count = str_Asientos.Length Then
                tab_Fila = New TableRow
                tab_Remates.Rows.Add(tab_Fila)
            End If
            Dim tab_Voz As New TableCell
            tab_Voz.Text = row_Remate.Item("rem_Voz")
            tab_Fila.Cells.Add(tab_Voz)
        Next

    End Sub

End Class
