Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.vbautocenter.frmTalririxAutoCenter
        End Sub

    End Class

End Namespace
