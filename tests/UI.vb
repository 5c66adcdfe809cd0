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
    ''' A new current folder and an empty data set, as on a first start of the program.
    ''' </summary>
    Sub NewFolder()
        Dim dir As String = Path.Combine(Path.GetTempPath(), "draviTix.Tests", Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        Environment.CurrentDirectory = dir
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
