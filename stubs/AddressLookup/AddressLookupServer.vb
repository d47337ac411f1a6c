' Stands in for the web phone directory (www.gulesider.no): answers "categoryList.c?q=NUMBER" on 127.0.0.1 with the listing page for a number in a data file, 404 for others.
Public Class AddressLookupServer
    Implements IDisposable

    Private ReadOnly m_Listener As New HttpListener
    Private ReadOnly m_Listings As New Dictionary(Of String, String())
    Public ReadOnly Port As Integer

    ''' <summary>
    ''' Reads pDataFile (number;name;street;zip code;city, '#' lines skipped) and listens on a free loopback port.
    ''' </summary>
    Public Sub New(pDataFile As String)
        For Each vLine In File.ReadAllLines(pDataFile, Encoding.UTF8)
            If vLine.StartsWith("#") OrElse vLine.Trim() = "" Then Continue For
            Dim vFields = vLine.Split(";"c)
            m_Listings(vFields(0)) = vFields
        Next
        Dim vProbe As New Sockets.TcpListener(IPAddress.Loopback, 0)
        vProbe.Start()
        Port = CType(vProbe.LocalEndpoint, IPEndPoint).Port
        vProbe.Stop()
        m_Listener.Prefixes.Add("http://127.0.0.1:" & Port & "/")
        m_Listener.Start()
        Dim vThread As New Thread(AddressOf Serve) With {.IsBackground = True}
        vThread.Start()
    End Sub

    ''' <summary>
    ''' The address to give the program in place of the directory's: a number is appended to it.
    ''' </summary>
    Public ReadOnly Property BaseAddress As String
        Get
            Return "http://127.0.0.1:" & Port & "/gs/categoryList.c?q="
        End Get
    End Property

    Private Sub Serve()
        While m_Listener.IsListening
            Dim vContext As HttpListenerContext
            Try
                vContext = m_Listener.GetContext()
            Catch ex As Exception
                Return
            End Try
            Dim vListing As String() = Nothing
            Dim vNumber = If(vContext.Request.QueryString("q"), "")
            If vContext.Request.Url.AbsolutePath = "/gs/categoryList.c" AndAlso m_Listings.TryGetValue(vNumber, vListing) Then
                Dim vBody = Encoding.GetEncoding("ISO-8859-1").GetBytes(Page(vListing))
                vContext.Response.ContentType = "text/html; charset=ISO-8859-1"
                vContext.Response.ContentLength64 = vBody.Length
                vContext.Response.OutputStream.Write(vBody, 0, vBody.Length)
            Else
                vContext.Response.StatusCode = 404
            End If
            vContext.Response.Close()
        End While
    End Sub

    ' The listing as the directory's result page shows it: the name in h2.name, the address in p.address.
    Private Shared Function Page(pListing As String()) As String
        Return "<html><body>" & vbLf & "<div class=""hit"">" & vbLf & "<h2 class=""name"">" & vbLf &
            "<a href=""/person/" & pListing(0) & """>" & vbLf & "<span>" & vbLf & pListing(1) & vbLf & "</span>" & vbLf & "</a>" & vbLf & "</h2>" & vbLf &
            "<p class=""address"">" & vbLf & pListing(2) & "," & vbLf & pListing(3) & " " & pListing(4) & vbLf & "</p>" & vbLf & "</div>" & vbLf & "</body></html>"
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        m_Listener.Close()
    End Sub
End Class
