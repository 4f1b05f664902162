''' <summary>
''' Downloads the page from a local server and passes only if the body exactly matches one fixed
''' HTML string; exit code 0 means pass, 1 means fail.
''' </summary>
Module PageTest
    Function Main() As Integer
        Dim body As String = ""
        Try
            ' Any download error is swallowed, so body stays empty and the test fails.
            body = New System.Net.WebClient().DownloadString("http://127.0.0.1:8080/PharmacyStore/StoreToStoreItemIssue.aspx")
        Catch
        End Try
        Dim passed As Boolean = body = "<html><head><title>Store To Store Item Issue</title></head><body><h1>Store To Store Item Issue</h1></body></html>"
        Console.WriteLine(If(passed, "1 passed, 0 failed", "0 passed, 1 failed"))
        Return If(passed, 0, 1)
    End Function
End Module
