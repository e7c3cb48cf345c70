Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Skin_Installer.SkinInstallerForm
        End Sub
    End Class
End Namespace
