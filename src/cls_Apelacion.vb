''' <summary>
''' Fetches the Apelaciones rows whose ape_ID matches the given ID through cls_Datos.
''' </summary>
Public Class cls_Apelacion

    Public Function PK(ByVal lng_ID As Long) As DataSet

        Return cls_Datos.Llenar("SELECT * FROM Apelaciones WHERE ape_ID = @ID", lng_ID)

    End Function

End Class
