Public Class cls_Datos

    Public Shared Function Llenar(ByVal str_SQL As String, ByVal lng_ID As Long) As DataSet

        Dim ds_Datos As New DataSet
        Dim obj_Adaptador As New SqliteDataAdapter(str_SQL, ConfigurationManager.ConnectionStrings("Bridge").ConnectionString)

        obj_Adaptador.SelectCommand.Parameters.AddWithValue("@ID", lng_ID)
        obj_Adaptador.Fill(ds_Datos)
        Return ds_Datos

    End Function

End Class
