Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.RGB2HEX_TOOL_2k16.FormMain
        End Sub

    End Class

End Namespace
