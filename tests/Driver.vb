Imports System.Reflection

' Drives the form as a user would: raises a control's event through its own On... method,
' and closes the modal dialog that an action opens.
Module Driver
    Sub Raise(target As Object, method As String, args As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {args})
    End Sub

    Function CloseDialog(action As Action) As Form
        Dim dialog As Form = Nothing
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each open As Form In Application.OpenForms
                                       If open.Modal Then dialog = open
                                   Next
                                   If dialog IsNot Nothing Then timer.Stop() : dialog.Close()
                               End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Stop()
        End Try
        Return dialog
    End Function

    Function MessageText(action As Action) As String
        Dim box As Form = CloseDialog(action)
        Return box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)
    End Function
End Module
