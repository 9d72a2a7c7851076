' The forms share one display and one pointer, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What the tests share: the program's own forms, as its code reaches them, and the closing of
''' the modal dialogs that they open.
''' </summary>
Friend Module Aides

    ''' <summary>
    ''' Disposes the forms of this thread and lets their windows go, so the next test starts
    ''' from new ones.
    ''' </summary>
    Sub LibererFormulaires()
        MIRORIO.My.Forms.Apercu = Nothing
        MIRORIO.My.Forms.FormResultat = Nothing
        MIRORIO.My.Forms.Fen_Saisie = Nothing
        MIRORIO.My.Forms.EcranDemarrage = Nothing
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Runs the action while a timer waits for the modal dialog that it opens, clicks that
    ''' dialog's button of the given text, and returns the dialog's title (Nothing when none
    ''' opened).
    ''' </summary>
    Function FermerDialogue(bouton As String, action As Action) As String
        Dim titre As String = Nothing
        Dim minuterie As New Timer With {.Interval = 200}
        AddHandler minuterie.Tick,
            Sub()
                Dim dialogue = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal)
                If dialogue IsNot Nothing Then
                    minuterie.Stop()
                    titre = dialogue.Text
                    Boutons(dialogue).First(Function(b) b.Text = bouton).PerformClick()
                End If
            End Sub
        minuterie.Start()
        action()
        minuterie.Dispose()
        Return titre
    End Function

    Private Function Boutons(parent As Control) As IEnumerable(Of Button)
        Return parent.Controls.OfType(Of Button)().Concat(parent.Controls.Cast(Of Control)().SelectMany(AddressOf Boutons))
    End Function

    ''' <summary>
    ''' Runs a command of this machine and returns what it printed.
    ''' </summary>
    Function Commande(programme As String, arguments As String) As String
        Dim info As New ProcessStartInfo(programme, arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using processus = Process.Start(info)
            Dim sortie = processus.StandardOutput.ReadToEnd()
            processus.WaitForExit()
            Return sortie
        End Using
    End Function

    ''' <summary>
    ''' Lets the forms handle what is waiting, for the given time.
    ''' </summary>
    Sub Attendre(millisecondes As Integer)
        Dim fin = Date.Now.AddMilliseconds(millisecondes)
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop While Date.Now < fin
    End Sub

End Module
