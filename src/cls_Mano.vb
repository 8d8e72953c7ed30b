''' <summary>
''' Fetches the Manos rows whose man_ID matches the given ID through cls_Datos.
''' </summary>
Public Class cls_Mano

    Public Function PK(ByVal lng_ID As Long) As DataSet

        Return cls_Datos.Llenar("SELECT * FROM Manos WHERE man_ID = @ID", lng_ID)

    End Function

End Class
