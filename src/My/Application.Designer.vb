Namespace My

    ' My.Application starts the tray program with Form_Main as its main form.
    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.PriteRix.Form_Main
        End Sub

    End Class

End Namespace
