Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Flip_Flopper.Form1
        End Sub
    End Class
End Namespace
