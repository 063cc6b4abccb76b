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

    ''' <summary>
    ''' Answers the next modal dialogs (an InputBox or a MsgBox) as a user would: types the text, if
    ''' it has a text box, and clicks its first button.
    ''' </summary>
    Sub AnswerNextDialog(Optional text As String = "", Optional dialogs As Integer = 1)
        Dim timer As New Timer With {.Interval = 50, .Enabled = True}
        AddHandler timer.Tick,
            Sub()
                For Each dialog As Form In Application.OpenForms
                    If Not dialog.Modal OrElse Not dialog.Visible Then Continue For
                    dialogs -= 1
                    If dialogs = 0 Then timer.Dispose()
                    For Each box In dialog.Controls.OfType(Of TextBox)()
                        box.Text = text
                    Next
                    dialog.Controls.OfType(Of Button)().OrderBy(Function(b) b.TabIndex).First().PerformClick()
                    Return
                Next
            End Sub
    End Sub
End Module
