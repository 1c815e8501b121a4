Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.DStereo_GUI.DStereo
        End Sub
    End Class
End Namespace
