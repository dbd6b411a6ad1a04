''' <summary>
''' Clicking Button1 shows the Numbers form first, then closes this form.
''' </summary>
Public Class Text

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Numbers.Show()
        Me.Close()
    End Sub
End Class
