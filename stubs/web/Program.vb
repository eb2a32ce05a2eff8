' Stand-in for the web sites that the program names, which this machine cannot reach. The
' program and the engine stand-in reach it as their HTTP proxy (http_proxy=http://127.0.0.1:PORT).
' For every URL it answers a page computed from that URL: its title is host and path, its body
' names host, path and each query value. /favicon.ico of any host is a small icon it draws.
' Usage: mono web.exe PORT
Imports System.Net.Sockets

Module Program

    Sub Main(ByVal args As String())
        Dim listener As New TcpListener(IPAddress.Loopback, Integer.Parse(args(0)))
        listener.Start()
        Do
            Dim client = listener.AcceptTcpClient()
            Threading.ThreadPool.QueueUserWorkItem(Sub() Serve(client))
        Loop
    End Sub

    ''' <summary>Answers one request: a proxy's absolute URL, or a path with its Host header.</summary>
    Private Sub Serve(ByVal client As TcpClient)
        Try
            Using connection = client, stream = client.GetStream()
                Dim reader As New StreamReader(stream, Encoding.ASCII)
                Dim requestLine = reader.ReadLine()
                If requestLine Is Nothing Then Return
                Dim target = requestLine.Split(" "c)(1)
                Dim host = ""
                Dim header = reader.ReadLine()
                Do While header <> ""
                    If header.StartsWith("Host:", StringComparison.OrdinalIgnoreCase) Then host = header.Substring(5).Trim()
                    header = reader.ReadLine()
                Loop
                Dim url = If(target.StartsWith("/"), New Uri("http://" & host & target), New Uri(target))
                Dim body As Byte(), contentType As String
                If url.AbsolutePath = "/favicon.ico" Then
                    body = DrawIcon(url.Host)
                    contentType = "image/png"
                Else
                    body = Encoding.UTF8.GetBytes(MakePage(url))
                    contentType = "text/html; charset=utf-8"
                End If
                ' Mono keeps a proxy's connection by Proxy-Connection, not Connection: both say close.
                Dim head = Encoding.ASCII.GetBytes("HTTP/1.1 200 OK" & vbCrLf & "Content-Type: " & contentType & vbCrLf &
                    "Content-Length: " & body.Length & vbCrLf & "Connection: close" & vbCrLf &
                    "Proxy-Connection: close" & vbCrLf & vbCrLf)
                stream.Write(head, 0, head.Length)
                stream.Write(body, 0, body.Length)
            End Using
        Catch ex As Exception
            Console.Error.WriteLine(ex.Message)
        End Try
    End Sub

    Private Function MakePage(ByVal url As Uri) As String
        Dim path = Uri.UnescapeDataString(url.AbsolutePath)
        Dim title = WebUtility.HtmlEncode(url.Host & path)
        Dim html As New StringBuilder("<html><head><title>" & title & "</title></head><body><h1>" & title & "</h1>")
        html.Append("<p>Host: " & WebUtility.HtmlEncode(url.Host) & "</p><p>Path: " & WebUtility.HtmlEncode(path) & "</p><ul>")
        For Each pair In url.Query.TrimStart("?"c).Split({"&"c}, StringSplitOptions.RemoveEmptyEntries)
            Dim parts = pair.Split({"="c}, 2)
            Dim value = If(parts.Length = 2, Uri.UnescapeDataString(parts(1).Replace("+", " ")), "")
            html.Append("<li>" & WebUtility.HtmlEncode(Uri.UnescapeDataString(parts(0))) & ": " & WebUtility.HtmlEncode(value) & "</li>")
        Next
        Return html.Append("</ul></body></html>").ToString()
    End Function

    ''' <summary>A 16 by 16 PNG in a colour taken from the host name, with a dark border.</summary>
    Private Function DrawIcon(ByVal host As String) As Byte()
        Dim hash = 0
        For Each c In host
            hash = (hash * 31 + AscW(c)) And &HFFFFFF
        Next
        Using icon As New Bitmap(16, 16), g = Graphics.FromImage(icon), png As New MemoryStream()
            g.Clear(Color.FromArgb(255, Color.FromArgb(hash)))
            g.DrawRectangle(Pens.Black, 0, 0, 15, 15)
            icon.Save(png, Imaging.ImageFormat.Png)
            Return png.ToArray()
        End Using
    End Function

End Module
