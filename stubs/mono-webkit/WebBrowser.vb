' Stand-in for a browser engine (Mono.WebBrowser.IWebBrowser), which Debian does not ship.
' It fetches pages with System.Net.WebRequest through the default proxy and keeps their HTML;
' it draws nothing. Mono's Manager creates Mono.WebKit.WebBrowser; its instances answer as
' IWebBrowser through EngineProxy, which hands each call on to an Engine (see EngineProxy.vb).
Imports System.IO
Imports System.Net

Namespace Mono.WebKit

    <EngineProxy()> Public Class WebBrowser
        Inherits ContextBoundObject
    End Class

    ''' <summary>
    ''' The engine behind Mono.WebKit.WebBrowser: it holds the IWebBrowser members that Mono's
    ''' WebBrowser reaches, under their interface names.
    ''' </summary>
    Public Class Engine
        Implements INavigation

        Private owner As Control
        Private ReadOnly visited As New List(Of String)
        Private index As Integer = -1
        ' Counts the loads begun; a fetch whose number is no longer current was stopped or replaced.
        Private loadNumber As Integer
        Private request As WebRequest
        ' As a real engine's, a new browser holds an empty about:blank page until its first load.
        Private page As New Page("about:blank", "", "text/html")

        Public Function Load(ByVal handle As IntPtr, ByVal width As Integer, ByVal height As Integer) As Boolean
            owner = Control.FromHandle(handle)
            ' Mono's WebBrowser answers DocumentTitle and DocumentType only once its Document has
            ' been read after a load; reading it here, before the program's own handlers run, does that.
            Dim browser = TryCast(owner, System.Windows.Forms.WebBrowser)
            If browser IsNot Nothing Then AddHandler browser.DocumentCompleted, Sub(s, e) browser.Document.ToString()
            Return True
        End Function

        Public ReadOnly Property Document As IDocument
            Get
                Return page
            End Get
        End Property

        Public ReadOnly Property Navigation As INavigation
            Get
                Return Me
            End Get
        End Property

        Public ReadOnly Property Initialized As Boolean = True
        Public Property Offline As Boolean

        ''' <summary>
        ''' Loads an address as a new history entry. An empty address loads about:blank; text that is no
        ''' absolute URL is read as http, and text that makes no URI that way either loads the error page
        ''' under an about:neterror address that holds the text.
        ''' </summary>
        Public Sub Go(ByVal url As String) Implements INavigation.Go
            Dim uri As Uri = Nothing
            If String.IsNullOrEmpty(url) Then
                uri = New Uri("about:blank")
            ElseIf Not System.Uri.TryCreate(url, UriKind.Absolute, uri) AndAlso Not System.Uri.TryCreate("http://" & url, UriKind.Absolute, uri) Then
                uri = New Uri("about:neterror?u=" & System.Uri.EscapeDataString(url))
            End If
            visited.RemoveRange(index + 1, visited.Count - index - 1)
            visited.Add(uri.AbsoluteUri)
            index = visited.Count - 1
            Start(uri.AbsoluteUri)
        End Sub

        Public Sub Go(ByVal url As String, ByVal flags As LoadFlags) Implements INavigation.Go
            Go(url)
        End Sub

        Public Sub Go(ByVal index As Integer, ByVal relative As Boolean) Implements INavigation.Go
            Dim target = If(relative, Me.index + index, index)
            If target < 0 OrElse target >= visited.Count Then Return
            Me.index = target
            Start(visited(target))
        End Sub

        Public Sub Go(ByVal index As Integer) Implements INavigation.Go
            Go(index, False)
        End Sub

        Public Function Back() As Boolean Implements INavigation.Back
            If Not CanGoBack Then Return False
            Go(-1, True)
            Return True
        End Function

        Public Function Forward() As Boolean Implements INavigation.Forward
            If Not CanGoForward Then Return False
            Go(1, True)
            Return True
        End Function

        Public ReadOnly Property CanGoBack As Boolean Implements INavigation.CanGoBack
            Get
                Return index > 0
            End Get
        End Property

        Public ReadOnly Property CanGoForward As Boolean Implements INavigation.CanGoForward
            Get
                Return index < visited.Count - 1
            End Get
        End Property

        Public ReadOnly Property HistoryCount As Integer Implements INavigation.HistoryCount
            Get
                Return visited.Count
            End Get
        End Property

        Public Sub Home() Implements INavigation.Home
            Go("about:blank")
        End Sub

        Public Sub Reload() Implements INavigation.Reload
            Go(0, True)
        End Sub

        Public Sub Reload(ByVal option1 As ReloadOption) Implements INavigation.Reload
            Reload()
        End Sub

        Public Sub [Stop]() Implements INavigation.Stop
            loadNumber += 1
            If request IsNot Nothing Then request.Abort()
        End Sub

        ''' <summary>
        ''' Starts a load. about:blank needs no fetch and completes at once, so that text set into it
        ''' right after (WebBrowser.DocumentText) stays; anything else is fetched on another thread
        ''' and completed on the browser control's thread.
        ''' </summary>
        Private Sub Start(ByVal url As String)
            [Stop]()
            Dim started As New LoadStartedEventArgs(url, "")
            RaiseEvent LoadStarted(Me, started)
            If started.Cancel Then Return
            RaiseEvent StatusChanged(Me, New StatusChangedEventArgs("Loading " & url, 0))
            RaiseEvent ProgressChanged(Me, New ProgressChangedEventArgs(0, 1))
            If url = "about:blank" Then
                Finish(url, "", "text/html", loadNumber)
                Return
            End If
            Dim number = loadNumber
            Try
                request = WebRequest.Create(url)
            Catch ex As NotSupportedException
                ' A scheme that nothing here fetches ends at once in the error page; about:neterror holds
                ' the text that made no URI, shown there as it was typed.
                Finish(url, ErrorPage(ex.Message, System.Uri.UnescapeDataString(url)), "text/html", number)
                Return
            End Try
            Dim fetching = request
            Threading.ThreadPool.QueueUserWorkItem(
                Sub()
                    Dim html As String, contentType As String = "text/html"
                    Try
                        Using response = fetching.GetResponse(), reader As New StreamReader(response.GetResponseStream())
                            contentType = response.ContentType
                            html = reader.ReadToEnd()
                        End Using
                    Catch ex As System.Exception
                        html = ErrorPage(ex.Message, url)
                    End Try
                    Try
                        owner.BeginInvoke(Sub() Finish(url, html, contentType, number))
                    Catch ex As InvalidOperationException
                        ' The browser's window went away during the fetch: no one is left to tell.
                    End Try
                End Sub)
        End Sub

        Private Shared Function ErrorPage(ByVal message As String, ByVal url As String) As String
            Dim text = WebUtility.HtmlEncode(message)
            Return "<html><head><title>" & text & "</title></head><body><h1>" & text & "</h1><p>" & WebUtility.HtmlEncode(url) & "</p></body></html>"
        End Function

        Private Sub Finish(ByVal url As String, ByVal html As String, ByVal contentType As String, ByVal number As Integer)
            If number <> loadNumber Then Return
            request = Nothing
            page = New Page(url, html, contentType)
            RaiseEvent LoadCommited(Me, New LoadCommitedEventArgs(url))
            RaiseEvent ProgressChanged(Me, New ProgressChangedEventArgs(1, 1))
            RaiseEvent LoadFinished(Me, New LoadFinishedEventArgs(url))
            RaiseEvent StatusChanged(Me, New StatusChangedEventArgs("Done", 0))
        End Sub

        Public Sub Shutdown()
            [Stop]()
        End Sub

        Public Event LoadStarted As LoadStartedEventHandler
        Public Event LoadCommited As LoadCommitedEventHandler
        Public Event ProgressChanged As ProgressChangedEventHandler
        Public Event LoadFinished As LoadFinishedEventHandler
        Public Event StatusChanged As StatusChangedEventHandler
    End Class

End Namespace
