Namespace My
    Partial Friend Class MyApplication
        ' The program starts on Form1, My.Forms' default instance that Form2 enables again.
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Saint_Dordevan_Callero_App_v1._0.Form1
        End Sub
    End Class
End Namespace
