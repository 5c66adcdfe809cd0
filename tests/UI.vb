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
    ''' A new current folder with the data file the program ships, as on a first start of the program.
    ''' </summary>
    Sub NewFolder()
        Dim dir As String = Path.Combine(Path.GetTempPath(), "draviTix.Tests", Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        Environment.CurrentDirectory = dir
        IO.File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "draviTixData.xml"), "draviTixData.xml")
    End Sub

    ''' <summary>
    ''' Starts Form1 in the current folder with an empty data set and page cache, as a (re)start of
    ''' the program does.
    ''' </summary>
    Function ShowForm1(ByVal ParamArray args() As String) As Form1
        PCDatas.getInstance.Clear()
        For Each cache As String In {"ndbList", "PCDataList", "SkillListList", "ItemListList"}
            CType(GetType(PCDatas).GetField(cache, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(PCDatas.getInstance), IDictionary).Clear()
        Next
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

    ''' <summary>
    ''' Presses or releases a key on the X display, as the user's hand does.
    ''' </summary>
    Sub Key(ByVal upOrDown As String, ByVal keysym As String)
        Process.Start("xdotool", "key" & upOrDown & " " & keysym).WaitForExit()
    End Sub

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
