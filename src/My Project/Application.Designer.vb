Namespace My

    Partial Friend Class MyApplication

        ' The splash screen is the main form: it hides itself and shows Fen_Saisie, and the
        ' program ends through Quitter.
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.MIRORIO.EcranDemarrage
        End Sub

    End Class

End Namespace
