' Makes the application framework open StructureDesignForm as the main window at start.
Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.StructureDesignForm
        End Sub
    End Class
End Namespace
