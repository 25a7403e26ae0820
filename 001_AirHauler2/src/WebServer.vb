''' <summary>
''' A small web server for this machine only: it answers GET requests on 127.0.0.1 with the files
''' under VirtualRoot ("/" gives index.html) and 404 for anything else.
''' </summary>
Public Class WebServer
    Public Property VirtualRoot As String = ""
    Public Property Port As Integer = 8080

    Private myListener As System.Net.HttpListener

    ''' <summary>
    ''' Starts listening and serves requests on a background thread until the program ends.
    ''' </summary>
    Public Sub StartWebServer()
        Try
            myListener = New System.Net.HttpListener
            myListener.Prefixes.Add("http://127.0.0.1:" & Port.ToString & "/")
            myListener.Start()
            Dim myThread As New Threading.Thread(AddressOf serve_requests)
            myThread.IsBackground = True
            myThread.Start()
            Console.WriteLine("Web server on http://127.0.0.1:" & Port.ToString & "/ serving " & VirtualRoot)
        Catch ex As Exception
            Console.WriteLine(ex.Message)
        End Try
    End Sub

    Private Sub serve_requests()
        Do While myListener.IsListening
            Dim myContext As System.Net.HttpListenerContext
            Try
                myContext = myListener.GetContext()
            Catch
                Exit Do
            End Try

            Try
                Dim myPath As String = Uri.UnescapeDataString(myContext.Request.Url.AbsolutePath).TrimStart("/"c)
                If myPath = "" Then myPath = "index.html"
                Dim myFile As String = IO.Path.Combine(VirtualRoot, myPath)
                ' Paths that climb out of the root are refused like missing files.
                If myPath.Contains("..") = False And IO.File.Exists(myFile) Then
                    Dim myBytes() As Byte = IO.File.ReadAllBytes(myFile)
                    myContext.Response.ContentType = get_content_type(myFile)
                    myContext.Response.ContentLength64 = myBytes.Length
                    myContext.Response.OutputStream.Write(myBytes, 0, myBytes.Length)
                Else
                    myContext.Response.StatusCode = 404
                End If
                myContext.Response.Close()
            Catch ex As Exception
                ' A client that went away mid-answer only ends its own request.
                Console.WriteLine(ex.Message)
                myContext.Response.Abort()
            End Try
        Loop
    End Sub

    Private Function get_content_type(ByVal myFile As String) As String
        Select Case IO.Path.GetExtension(myFile).ToLower
            Case ".htm", ".html"
                Return "text/html"
            Case ".css"
                Return "text/css"
            Case ".js"
                Return "application/javascript"
            Case ".json"
                Return "application/json"
            Case ".xml"
                Return "text/xml"
            Case ".txt"
                Return "text/plain"
            Case ".png"
                Return "image/png"
            Case ".jpg", ".jpeg"
                Return "image/jpeg"
            Case ".gif"
                Return "image/gif"
            Case Else
                Return "application/octet-stream"
        End Select
    End Function

End Class
