Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.I_44_problemi_a_2_operazioni_________PROGETTO_DRAVOZO.Form1
        End Sub

    End Class

End Namespace
