Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.RoboToo.RoboTooFRM
        End Sub

    End Class

End Namespace
