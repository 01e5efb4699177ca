Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.초월계산기.frmMain
        End Sub

    End Class

End Namespace
