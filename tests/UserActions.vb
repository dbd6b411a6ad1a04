''' <summary>
''' What a user does to the controls: show them, click them, move the mouse over them.
''' </summary>
Friend Class UserActions
    Inherits Control

    Public Shared Sub ClickOn(ByVal target As Control)
        Dim user As New UserActions()
        user.InvokeOnClick(target, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Raises a mouse event on target as the pointer would, through its protected On method.
    ''' </summary>
    Public Shared Sub Mouse(ByVal target As Control, ByVal onEvent As String)
        Dim args As EventArgs = EventArgs.Empty
        If onEvent = "OnMouseDown" OrElse onEvent = "OnMouseUp" Then args = New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)
        GetType(Control).GetMethod(onEvent, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, {args})
    End Sub

    Public Shared Function Find(ByVal parent As Control, ByVal name As String) As Control
        Return parent.Controls.Find(name, True)(0)
    End Function

    Public Shared Function ShowOn(ByVal control As Control) As Form
        Dim form As New Form()
        form.Controls.Add(control)
        form.Show()
        Application.DoEvents()
        Return form
    End Function
End Class
