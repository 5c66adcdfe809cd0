Imports System.Windows.Forms

Public Class NonDispBrowser
    Inherits WebBrowser

    ' ---- 非表示のWebBrowser ----

    Private WebBrowerCtrl As WebBrowserControler
    Private done As Boolean: '// Flag for completion of page loading
    Private timeout As TimeSpan = TimeSpan.FromSeconds(10): '// Timeout value


    '// Notification of document completed
    Protected Overrides Sub OnDocumentCompleted(ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs)

        ' Frames raise DocumentCompleted too, each with its own Url; only the top-level page's Url
        ' matches, so done marks the whole page loaded.
        If e.Url = Url Then
            done = True
        End If
    End Sub

    ''' <summary>
    ''' Cancelling stops any pop-up window from opening.
    ''' </summary>
    Protected Overrides Sub OnNewWindow(ByVal e As System.ComponentModel.CancelEventArgs)
        '// New Window
        e.Cancel = True
    End Sub

    '---------------------- 非表示用 -----------------------
    '///<summary>
    '/// Navigate and Wait
    '///</summary>
    Public Function NavigateAndWait(ByVal url As String) As Boolean

        WebBrowerCtrl = New WebBrowserControler(Me)

        '// Navigate to the URL
        Navigate(url)
        done = False

        '// Wait for completion
        Dim start As DateTime = DateTime.Now
        While (Not done)
            ' Elapsed time is counted from after Navigate was called.
            If (DateTime.Now - start > timeout) Then
                '// Timed out
                Return False
            End If
            ' Completion events arrive only while messages are pumped, so this call is what lets
            ' OnDocumentCompleted set done.
            System.Windows.Forms.Application.DoEvents()
        End While

        Return True
    End Function


    ' ----- 一応
    '///<summary>
    '/// Navigate and Wait
    '///</summary>
    Public Function NavigateNoImageWait(ByVal url As String) As Boolean


        WebBrowerCtrl = New WebBrowserControler(Me)

        '// Navigate to the URL
        Navigate(url)
        done = False

        '// Wait for completion
        Dim start As DateTime = DateTime.Now
        While (Not done)
            If (DateTime.Now - start > timeout) Then
                '// Timed out
                Return False
            End If
            System.Windows.Forms.Application.DoEvents()
        End While

        Return True
    End Function

End Class
