''' <summary>
''' The close button closes this form and re-enables Form1's default instance.
''' </summary>
Public Class Form2
    Private Sub btn_Close_Click(sender As Object, e As EventArgs) Handles btn_Close.Click
        Me.Close()
        ' Close does not exit this handler, so this line still runs.
        Form1.Enabled = True
    End Sub
End Class
