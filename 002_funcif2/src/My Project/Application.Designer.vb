Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.funcif2.FrmProc
        End Sub

    End Class

End Namespace
