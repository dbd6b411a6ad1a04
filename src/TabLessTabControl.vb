''' <summary>
''' Outside design mode, message &amp;H1328 is answered with 1 instead of reaching the base
''' TabControl.
''' </summary>
Public NotInheritable Class TabLessTabControl
    Inherits TabControl
    ' Remove displayed tab
    Protected Overrides Sub WndProc(ByRef m As Message)
        If m.Msg = &H1328 AndAlso Not DesignMode Then
            m.Result = New IntPtr(1)
        Else
            MyBase.WndProc(m)
        End If
    End Sub
End Class
