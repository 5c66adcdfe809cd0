' Stand-in browser engine. Mono's WebBrowser needs an engine (Gecko through libgluezilla), which this
' platform lacks. This one plugs into Mono's engine slot as mono-webkit (MONO_BROWSER_ENGINE=webkit,
' see EmitWebKit.vb): it loads http pages with WebRequest (which honours http_proxy), parses them with
' HtmlAgilityPack and hands WinForms the DOM through the Mono.WebBrowser.DOM interfaces, in the form
' the program's code expects of IE. It draws nothing and runs no script.
Imports System.IO
Imports System.Net
Imports System.Reflection
Imports System.Text
Imports System.Text.RegularExpressions

Public Class Browser
    Implements INavigation

    Private m_Owner As WebBrowser
    Private ReadOnly m_Document As New DomDocument
    Private ReadOnly m_Window As New DomWindow(m_Document)
    Private ReadOnly m_Handlers As New Dictionary(Of String, [Delegate])
    ' Counts navigations; a page that arrives after a newer navigation began is dropped.
    Private m_Load As Integer

    Public Sub New()
        m_Document.Window = m_Window
    End Sub

    Public Function Load(ByVal handle As IntPtr, ByVal width As Integer, ByVal height As Integer) As Boolean
        m_Owner = CType(Control.FromHandle(handle), WebBrowser)
        Return True
    End Function

    Public Sub AddEventHandler(ByVal name As String, ByVal handler As [Delegate])
        m_Handlers(name) = [Delegate].Combine(If(m_Handlers.ContainsKey(name), m_Handlers(name), Nothing), handler)
    End Sub

    Public Sub RemoveEventHandler(ByVal name As String, ByVal handler As [Delegate])
        If m_Handlers.ContainsKey(name) Then m_Handlers(name) = [Delegate].Remove(m_Handlers(name), handler)
    End Sub

    Private Sub Raise(ByVal name As String, ByVal e As EventArgs)
        Dim handler As [Delegate] = Nothing
        If m_Handlers.TryGetValue(name, handler) AndAlso handler IsNot Nothing Then handler.DynamicInvoke(Me, e)
    End Sub

    Public ReadOnly Property Document As IDocument
        Get
            Return m_Document
        End Get
    End Property

    Public ReadOnly Property Window As IWindow
        Get
            Return m_Window
        End Get
    End Property

    Public ReadOnly Property Navigation As INavigation
        Get
            Return Me
        End Get
    End Property

    Public ReadOnly Property Initialized As Boolean
        Get
            Return True
        End Get
    End Property

    Public Property Offline As Boolean

    Public Sub Go(ByVal url As String) Implements INavigation.Go
        m_Load += 1
        Dim load As Integer = m_Load
        Raise("LoadStarted", New LoadStartedEventArgs(url, ""))
        If url = "about:blank" Then
            m_Document.Load(url, Nothing)
            Finish(url)
            Return
        End If
        Threading.ThreadPool.QueueUserWorkItem(
            Sub()
                Dim html As String = Fetch(url)
                Try
                    m_Owner.BeginInvoke(New MethodInvoker(
                        Sub()
                            If load <> m_Load Then Return
                            m_Document.Load(url, html)
                            Finish(url)
                        End Sub))
                Catch ex As System.Exception
                    ' The browser was closed before its page arrived.
                End Try
            End Sub)
    End Sub

    Public Sub Go(ByVal url As String, ByVal flags As LoadFlags) Implements INavigation.Go
        Go(url)
    End Sub

    ''' <summary>
    ''' A page of the web is loaded again; a page made by Write is kept as it is.
    ''' </summary>
    Public Sub Reload() Implements INavigation.Reload
        If m_Document.Url.StartsWith("http") Then
            Go(m_Document.Url)
        Else
            Reload(ReloadOption.None)
        End If
    End Sub

    ''' <summary>
    ''' WebBrowser.Refresh(), which Mono also calls on its own (as when a dialog closes), asks with
    ''' None: the page, which never expires here, is only announced again.
    ''' </summary>
    Public Sub Reload(ByVal opt As ReloadOption) Implements INavigation.Reload
        If opt <> ReloadOption.None Then
            Reload()
        Else
            Raise("LoadStarted", New LoadStartedEventArgs(m_Document.Url, ""))
            Finish(m_Document.Url)
        End If
    End Sub

    ''' <summary>
    ''' Tells WinForms the page is there. Mono's WebBrowser makes its HtmlDocument, which DocumentTitle
    ''' reads, only when Document is read after the load, and never raises DocumentTitleChanged.
    ''' </summary>
    Private Sub Finish(ByVal url As String)
        Raise("LoadCommited", New LoadCommitedEventArgs(url))
        GetType(WebBrowserBase).GetField("documentReady", BindingFlags.Instance Or BindingFlags.NonPublic).SetValue(m_Owner, True)
        If m_Owner.Document IsNot Nothing Then
            GetType(WebBrowser).GetMethod("OnDocumentTitleChanged", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(m_Owner, {EventArgs.Empty})
        End If
        Raise("LoadFinished", New LoadFinishedEventArgs(url))
    End Sub

    ''' <summary>
    ''' The page at url as text: its charset from Content-Type, else from its meta tag, else UTF-8 when
    ''' it is valid UTF-8, else Shift_JIS. An error page of the server is shown as it is; a page that
    ''' cannot be had at all becomes a short error page.
    ''' </summary>
    Private Shared Function Fetch(ByVal url As String) As String
        Dim response As WebResponse
        Try
            response = WebRequest.Create(url.Split("#"c)(0)).GetResponse()
        Catch ex As WebException When ex.Response IsNot Nothing
            response = ex.Response
        Catch ex As System.Exception
            Return "<HTML><HEAD><TITLE>" & WebUtility.HtmlEncode(ex.Message) & "</TITLE></HEAD><BODY></BODY></HTML>"
        End Try
        Dim bytes As Byte()
        Using stream As Stream = response.GetResponseStream(), ms As New MemoryStream
            stream.CopyTo(ms)
            bytes = ms.ToArray()
        End Using
        Dim charset As Match = Regex.Match(response.ContentType & "", "charset=([\w-]+)", RegexOptions.IgnoreCase)
        response.Close()
        If Not charset.Success Then charset = Regex.Match(Encoding.ASCII.GetString(bytes), "<meta[^>]+charset=[""']?([\w-]+)", RegexOptions.IgnoreCase)
        If charset.Success Then Return Encoding.GetEncoding(charset.Groups(1).Value).GetString(bytes)
        Try
            Return New UTF8Encoding(False, True).GetString(bytes)
        Catch ex As DecoderFallbackException
            Return Encoding.GetEncoding(932).GetString(bytes)
        End Try
    End Function

    Public Sub Activate()
    End Sub
    Public Sub Deactivate()
    End Sub
    Public Sub ExecuteScript(ByVal script As String)
    End Sub
    Public Sub FocusIn(ByVal focus As FocusOption)
    End Sub
    Public Sub FocusOut()
    End Sub
    Public Sub Render(ByVal data As Byte())
    End Sub
    Public Sub Render(ByVal html As String)
    End Sub
    Public Sub Render(ByVal html As String, ByVal uri As String, ByVal contentType As String)
    End Sub
    Public Sub Resize(ByVal width As Integer, ByVal height As Integer)
    End Sub
    Public Sub Shutdown()
    End Sub

    Public Function Back() As Boolean Implements INavigation.Back
        Return False
    End Function
    Public Function Forward() As Boolean Implements INavigation.Forward
        Return False
    End Function
    Public Sub Go(ByVal index As Integer) Implements INavigation.Go
    End Sub
    Public Sub Go(ByVal index As Integer, ByVal relative As Boolean) Implements INavigation.Go
    End Sub
    Public Sub Home() Implements INavigation.Home
    End Sub
    Public Sub [Stop]() Implements INavigation.Stop
    End Sub
    Public ReadOnly Property CanGoBack As Boolean Implements INavigation.CanGoBack
    Public ReadOnly Property CanGoForward As Boolean Implements INavigation.CanGoForward
    Public ReadOnly Property HistoryCount As Integer Implements INavigation.HistoryCount
End Class
