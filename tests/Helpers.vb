Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Raises events the way Windows Forms does, through the protected On... methods, so the
''' handlers that the program joined run even on a form that is not shown.
''' </summary>
Module Helpers
    Sub Raise(target As Object, onMethod As String, Optional args As EventArgs = Nothing)
        target.GetType().GetMethod(onMethod, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public,
                                   Nothing, {If(args, EventArgs.Empty).GetType()}, Nothing) _
            .Invoke(target, {If(args, EventArgs.Empty)})
    End Sub

    Sub Click(target As Object)
        Raise(target, "OnClick")
    End Sub
End Module
