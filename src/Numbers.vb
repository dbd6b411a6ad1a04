''' <summary>
''' Clicking Button2 shows the My.Forms default instance of Text, then closes this form.
''' </summary>
Public Class Numbers

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        My.Forms.Text.Show()
        Me.Close()
    End Sub
End Class
