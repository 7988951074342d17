Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Patch.EPC_Calculator
        End Sub

    End Class

End Namespace
