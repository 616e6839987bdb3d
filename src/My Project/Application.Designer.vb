Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.LanriRex.DRADEREX_NmrMain
        End Sub

    End Class

End Namespace
