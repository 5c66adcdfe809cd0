Imports System.IO
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts Form1 as My.Application does, in a folder of its own, and waits on its events.
''' </summary>
Friend Module UI

    Function StartForm1(ByVal ParamArray args() As String) As Form1
        NewFolder()
        Return ShowForm1(args)
    End Function

    ''' <summary>
    ''' A new current folder with the data file the program ships, and an empty data set, as on a
    ''' first start of the program.
    ''' </summary>
    Sub NewFolder()
        Dim dir As String = Path.Combine(Path.GetTempPath(), "draviTix.Tests", Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        Environment.CurrentDirectory = dir
        IO.File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "draviTixData.xml"), "draviTixData.xml")
        PCDatas.getInstance.Clear()
    End Sub

    ''' <summary>
    ''' Starts Form1 again in the current folder, as a restart of the program does.
    ''' </summary>
    Function ShowForm1(ByVal ParamArray args() As String) As Form1
        GetType(ApplicationServices.ConsoleApplicationBase).GetProperty("InternalCommandLine", BindingFlags.Instance Or BindingFlags.NonPublic) _
            .SetValue(Global.draviTix.My.MyProject.Application, New ObjectModel.ReadOnlyCollection(Of String)(args))
        Dim frm As New Form1
        frm.Show()
        Application.DoEvents()
        Return frm
    End Function

    ''' <summary>
    ''' Raises an event of a control through its On... method, as the user's key or mouse does.
    ''' </summary>
    Sub Fire(ByVal target As Object, ByVal onEvent As String, ByVal e As EventArgs)
        target.GetType().GetMethod(onEvent, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).Invoke(target, {e})
    End Sub

    ''' <summary>
    ''' Answers the next dialog of type T once it shows, while the caller waits in ShowDialog.
    ''' </summary>
    Sub OnDialog(Of T As Form)(ByVal answer As Action(Of T))
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                Dim dlg As T = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible AndAlso f.Modal)
                If dlg Is Nothing Then Return
                timer.Dispose()
                answer(dlg)
            End Sub
        timer.Start()
    End Sub

    ''' <summary>
    ''' Waits until the tab's page has loaded from url.
    ''' </summary>
    Function Loaded(ByVal tab As WebTabPage, ByVal url As String) As Boolean
        Return WaitFor(Function() Not tab.WebBrowser.IsBusy AndAlso tab.WebBrowser.Url IsNot Nothing AndAlso tab.WebBrowser.Url.AbsoluteUri = url)
    End Function

    Function WaitFor(ByVal done As Func(Of Boolean), Optional ByVal seconds As Integer = 15) As Boolean
        Dim until As DateTime = DateTime.Now.AddSeconds(seconds)
        While Not done()
            If DateTime.Now > until Then Return False
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
        Return True
    End Function
End Module
