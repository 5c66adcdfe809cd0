' Part of the stand-in browser engine (see Browser.vb).
' Visual Basic cannot declare IWebBrowser's CreateNewWindow event (its delegate returns Boolean), so
' no VB class can say Implements IWebBrowser. This writes mono-webkit.dll: the class
' Mono.WebKit.WebBrowser, derived from Browser, whose IWebBrowser members each call Browser's member
' of the same name, and whose event accessors call Browser.AddEventHandler/RemoveEventHandler.
Imports System.Reflection
Imports System.Reflection.Emit

Public Module EmitWebKit

    Public Sub Main()
        Dim name As New AssemblyName("mono-webkit")
        Dim asm As AssemblyBuilder = AppDomain.CurrentDomain.DefineDynamicAssembly(name, AssemblyBuilderAccess.Save, AppDomain.CurrentDomain.BaseDirectory)
        Dim mdl As ModuleBuilder = asm.DefineDynamicModule("mono-webkit", "mono-webkit.dll")
        Dim cls As TypeBuilder = mdl.DefineType("Mono.WebKit.WebBrowser", TypeAttributes.Public Or TypeAttributes.Class, GetType(Browser), {GetType(IWebBrowser)})
        cls.DefineDefaultConstructor(MethodAttributes.Public)

        For Each im As MethodInfo In GetType(IWebBrowser).GetMethods()
            Dim types As Type() = im.GetParameters().Select(Function(p) p.ParameterType).ToArray()
            Dim mb As MethodBuilder = cls.DefineMethod("IWebBrowser." & im.Name, MethodAttributes.Private Or MethodAttributes.Virtual Or MethodAttributes.Final Or MethodAttributes.HideBySig Or MethodAttributes.NewSlot, im.ReturnType, types)
            Dim il As ILGenerator = mb.GetILGenerator()
            il.Emit(OpCodes.Ldarg_0)
            Dim target As MethodInfo
            If im.Name.StartsWith("add_") OrElse im.Name.StartsWith("remove_") Then
                Dim parts As String() = im.Name.Split({"_"c}, 2)
                il.Emit(OpCodes.Ldstr, parts(1))
                target = GetType(Browser).GetMethod(If(parts(0) = "add", "AddEventHandler", "RemoveEventHandler"))
            Else
                target = GetType(Browser).GetMethod(im.Name, types)
            End If
            For i As Integer = 1 To types.Length
                il.Emit(OpCodes.Ldarg, i)
            Next
            il.Emit(OpCodes.Call, target)
            il.Emit(OpCodes.Ret)
            cls.DefineMethodOverride(mb, im)
        Next
        cls.CreateType()
        asm.Save("mono-webkit.dll")
    End Sub
End Module
