''' <summary>
''' Keeps a browser that loads pages out of sight from stopping on script error dialogs.
''' </summary>
Public Class WebBrowserControler
    Private m_Browser As WebBrowser

    Public Sub New(ByVal browser As WebBrowser)
        m_Browser = browser
        m_Browser.ScriptErrorsSuppressed = True
    End Sub
End Class
