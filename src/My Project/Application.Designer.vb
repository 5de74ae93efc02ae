Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.ThermiDAQ.main
        End Sub

    End Class

End Namespace
