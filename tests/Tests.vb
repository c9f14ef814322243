Module Tests
    Sub Main()
        ' Fails unless the local page has a closing title tag somewhere before an Apps heading
        ' immediately followed by a form close.
        If Not New Net.WebClient().DownloadString("http://127.0.0.1:8080/") Like "*</title>*<h1>Apps</h1></form>*" Then Throw New Exception("layout")
        Dim record, back As New AppDownloadPortal.ApplicationRecord
        record.AppName = "Portal"
        record.Version = "10.20.30.40"
        FileOpen(1, "record.dat", OpenMode.Random, , , 310)
        FilePut(1, record, 1)
        FileGet(1, back, 1)
        FileClose(1)
        ' The round trip must cut Version to ten characters and space-pad AppName to fifty.
        If back.Version <> "10.20.30.4" OrElse back.AppName <> "Portal".PadRight(50) Then Throw New Exception("record")
    End Sub
End Module
