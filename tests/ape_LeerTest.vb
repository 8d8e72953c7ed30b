' Starts the site with run.sh on port 8091, loads the cases of Casos.sql and reads ape_leer.aspx.
Public Class cls_Sitio
    Implements IDisposable

    ''' <summary>
    ''' The run.sh process, kept so Dispose can signal it to stop.
    ''' </summary>
    Dim obj_Sitio As Process

    Public Sub New()

        ' Moves four levels up from the test output directory so the relative paths run.sh,
        ' src/App_Data and tests resolve.
        Environment.CurrentDirectory = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../..")
        Environment.SetEnvironmentVariable("PORT", "8091")
        obj_Sitio = Process.Start("bash", "run.sh")
        ' Polls the port once a second for up to 300 tries until a TCP connection succeeds; if
        ' none does, setup goes on without failing.
        For lng_Intento As Long = 1 To 300
            Try
                Call New Sockets.TcpClient("127.0.0.1", 8091).Close()
                Exit For
            Catch ex As Sockets.SocketException
                Threading.Thread.Sleep(1000)
            End Try
        Next
        ' Loads the cases only after the site answers, and waits for sqlite3 to finish before any
        ' test reads.
        Process.Start("sqlite3", "src/App_Data/Bridge.db "".read tests/Casos.sql""").WaitForExit()

    End Sub

    Public Function Leer(ByVal lng_ID As Long) As String

        ' Retries a failed download once a second; the exception filter lets the 60th WebException
        ' propagate instead of sleeping again.
        For lng_Intento As Long = 1 To 60
            Try
                ' Collapses the whitespace between tags so assertions can match the markup as one
                ' unbroken string.
                Return Text.RegularExpressions.Regex.Replace(New WebClient().DownloadString("http://127.0.0.1:8091/ape_leer.aspx?id=" & lng_ID), ">\s+<", "><")
            Catch ex As WebException When lng_Intento < 60
                Threading.Thread.Sleep(1000)
            End Try
        Next
        Return ""

    End Function

    Public Sub Dispose() Implements IDisposable.Dispose

        ' Sends SIGTERM to the run.sh process, then waits for that process to exit.
        Process.Start("kill", "-TERM " & obj_Sitio.Id).WaitForExit()
        obj_Sitio.WaitForExit()

    End Sub

End Class

''' <summary>
''' Shares one cls_Sitio, and so one started site and loaded database, across this class's tests.
''' </summary>
Public Class ape_LeerTest
    Implements IClassFixture(Of cls_Sitio)

    Dim obj_Sitio As cls_Sitio

    Public Sub New(ByVal obj_Sitio As cls_Sitio)
        Me.obj_Sitio = obj_Sitio
    End Sub

    <Fact>
    Public Sub Muestra_el_segundo_caso()

        Dim str_Html As String = obj_Sitio.Leer(902)
        Dim lng_Mano As Long = 0

        Assert.Contains("id=""lbl_Dealer"">E<", str_Html)
        Assert.Contains("id=""lbl_vul"">Todos<", str_Html)
        For Each str_Asiento As String In {"N", "E", "S", "W"}
            For Each str_Palo As String In {"P", "C", "D", "T"}
                ' Counts 1 to 16 across seats and suits, so the labels run NP1, NC2 and so on up
                ' to WT16.
                lng_Mano += 1
                Assert.Contains("id=""lbl_" & str_Asiento & str_Palo & """>" & str_Asiento & str_Palo & lng_Mano & "<", str_Html)
            Next
        Next
        For Each str_Texto As String In {"Carteo", "Resultado", "Reclamo", "Fallo", "Apelacion", "Comentario", "Decision"}
            ' Each text field must show the case ID with < and & HTML-encoded.
            Assert.Contains("<p>" & str_Texto & "902 5&lt;6 &amp; 7</p>", str_Html)
        Next
        ' Dealer E puts one blank cell before 1C; the eighth bid, X, opens a third row because the
        ' second row already holds four cells.
        Assert.Contains("<table id=""tab_Remates""><tr><th>N</th><th>E</th><th>S</th><th>W</th></tr>" &
                        "<tr><td></td><td>1C</td><td>1P</td><td>2C</td></tr><tr><td>2P</td><td>3C</td><td>Paso</td><td>4C</td></tr>" &
                        "<tr><td>X</td></tr></table>", str_Html)

    End Sub

    <Fact>
    Public Sub Remate_del_dealer_en_la_primera_columna()

        ' Case 901 has no leading blank, so its dealer is N, and its eight bids fill exactly two
        ' rows.
        Assert.Contains("<table id=""tab_Remates""><tr><th>N</th><th>E</th><th>S</th><th>W</th></tr>" &
                        "<tr><td>Paso</td><td>Paso</td><td>1SA</td><td>Paso</td></tr><tr><td>3SA</td><td>Paso</td><td>Paso</td><td>Paso</td></tr></table>",
                        obj_Sitio.Leer(901))

    End Sub

End Class
