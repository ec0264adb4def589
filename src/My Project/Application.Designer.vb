Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.MoH_Batch.main
        End Sub
    End Class
End Namespace
