' Stands in for Dallavex's server, which Song Bank asks for its newest version and update.exe and
' sends error reports to. Dallavex.exe <port> <folder> serves http://127.0.0.1:<port>/ from <folder>:
' GET songbank/version gives version.txt, GET songbank/update.exe gives update.exe, and
' POST songbank/report appends the body to reports.txt and prints it.
Public Module Program
    Public Sub Main(ByVal args As String())
        Dim folder = args(1)
        Dim listener As New Net.HttpListener
        listener.Prefixes.Add("http://127.0.0.1:" & args(0) & "/")
        listener.Start()
        Console.WriteLine("Dallavex stand-in on http://127.0.0.1:" & args(0) & "/, folder " & folder)
        Do
            Dim c = listener.GetContext()
            Dim file As String = Nothing
            Select Case c.Request.HttpMethod & " " & c.Request.Url.AbsolutePath
                Case "GET /songbank/version" : file = "version.txt"
                Case "GET /songbank/update.exe" : file = "update.exe"
                Case "POST /songbank/report"
                    Dim body = New IO.StreamReader(c.Request.InputStream, Text.Encoding.UTF8).ReadToEnd()
                    IO.File.AppendAllText(IO.Path.Combine(folder, "reports.txt"), body & Environment.NewLine)
                    Console.WriteLine(body)
                Case Else : c.Response.StatusCode = 404
            End Select
            If file IsNot Nothing Then
                file = IO.Path.Combine(folder, file)
                If IO.File.Exists(file) Then
                    Dim bytes = IO.File.ReadAllBytes(file)
                    c.Response.OutputStream.Write(bytes, 0, bytes.Length)
                Else
                    c.Response.StatusCode = 404
                End If
            End If
            Console.WriteLine(c.Request.HttpMethod & " " & c.Request.Url.AbsolutePath & " " & c.Response.StatusCode)
            c.Response.Close()
        Loop
    End Sub
End Module
