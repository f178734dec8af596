Imports System.Reflection
Imports Xunit

' The forms share one X display and one message loop at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Reaches the forms' private handlers and fields, and answers a modal dialog from inside its
''' own message loop, as a user at the screen would.
''' </summary>
Module TestHelpers
    Private Const AnyMember As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public

    Function Invoke(target As Object, name As String, ParamArray args As Object()) As Object
        Return target.GetType().GetMethod(name, AnyMember).Invoke(target, args)
    End Function

    Function Field(target As Object, name As String) As Object
        Return target.GetType().GetField(name, AnyMember).GetValue(target)
    End Function

    Function Mouse(x As Integer, y As Integer) As MouseEventArgs
        Return New MouseEventArgs(MouseButtons.Left, 1, x, y, 0)
    End Function

    ''' <summary>
    ''' Calls answer once a visible form whose class is typeName is open.
    ''' </summary>
    Sub WhenShown(typeName As String, answer As Action(Of Form))
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               Dim shown As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.GetType().Name = typeName AndAlso f.Visible)
                               If shown Is Nothing Then Exit Sub
                               t.Stop()
                               ' The program leaves its dialogs to the finalizer, which under Mono
                               ' lays out their owner: by then the test has disposed it.
                               GC.SuppressFinalize(shown)
                               answer(shown)
                           End Sub
        t.Start()
    End Sub
End Module
