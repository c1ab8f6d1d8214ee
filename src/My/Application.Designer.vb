Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.sl2005r.frmLoto
        End Sub

    End Class

End Namespace
