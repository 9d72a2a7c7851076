''' <summary>
''' The splash screen, the input form, its check boxes, the check of its amount boxes and Quitter.
''' </summary>
Public Class SaisieTests
    Implements IDisposable

    Private ReadOnly saisie As Fen_Saisie

    Public Sub New()
        ' Moves the pointer off where the splash screen will show, so it is not already inside and
        ' showing the input form.
        Cursor.Position = Point.Empty
        ' Taken without showing it, so the splash test can check it stays hidden until the pointer
        ' enters.
        saisie = MIRORIO.My.Forms.Fen_Saisie
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        LibererFormulaires()
    End Sub

    ''' <summary>
    ''' The twelve amount boxes, the two optional ones included, that start at "0" and refuse bad
    ''' input.
    ''' </summary>
    Private Function MontantsAZero() As TextBox()
        Return {saisie.TextBoxSalaireNet, saisie.TextBoxSurSalaire, saisie.TextBoxPrimeDAnciennete,
                saisie.TextBoxSommeAutresPrimes, saisie.TextBoxAutresRevenusExo, saisie.TextBoxVoLogement,
                saisie.TextBoxVoTransport, saisie.TextBoxFraisReelsExposes, saisie.TextBoxDomesticites,
                saisie.TextBoxIndemniteLogement, saisie.TextBoxIndemniteFonction, saisie.TextBoxIndemniteTransport}
    End Function

    <Fact>
    Public Sub EcranDemarrage_MontreLeTitre_PuisLaSaisieQuandLaSourisEntre()
        Dim ecran = MIRORIO.My.Forms.EcranDemarrage
        ecran.Show()
        Attendre(300)
        Assert.Equal("MIRORIO", ecran.ApplicationTitle.Text)
        Assert.True(ecran.Visible)
        Assert.False(saisie.Visible)

        ' The middle of the client area, in screen coordinates; Attendre then lets the mouse-enter
        ' handling run.
        Cursor.Position = ecran.PointToScreen(New Point(ecran.ClientSize.Width \ 2, ecran.ClientSize.Height \ 2))
        Attendre(500)

        Assert.False(ecran.Visible)
        ' The splash screen is hidden, not closed.
        Assert.False(ecran.IsDisposed)
        Assert.True(saisie.Visible)
    End Sub

    <Fact>
    Public Sub Saisie_SOuvreAvecLesMontantsAZeroEtLesChampsFacultatifsMasques()
        saisie.Show()

        Assert.All(MontantsAZero(), Sub(boite) Assert.Equal("0", boite.Text))
        Assert.False(saisie.TextBoxFraisReelsExposes.Visible)
        Assert.False(saisie.LabelFraisReelsExposes.Visible)
        Assert.False(saisie.TextBoxDomesticites.Visible)
        Assert.False(saisie.LabelDomesticites.Visible)
    End Sub

    <Fact>
    Public Sub CasesACocher_MontrentLeurChampAZero_EtLeMasquent()
        saisie.Show()
        For Each cas In {(saisie.CheckBoxAjoutFraisReels, saisie.TextBoxFraisReelsExposes, saisie.LabelFraisReelsExposes),
                         (saisie.CheckBoxAjoutDomesticites, saisie.TextBoxDomesticites, saisie.LabelDomesticites)}
            ' Filling the box before each change shows that both ticking and unticking reset it to
            ' "0".
            cas.Item2.Text = "1234"
            cas.Item1.Checked = True
            Assert.True(cas.Item2.Visible)
            Assert.True(cas.Item3.Visible)
            Assert.Equal("0", cas.Item2.Text)

            cas.Item2.Text = "1234"
            cas.Item1.Checked = False
            Assert.False(cas.Item2.Visible)
            Assert.False(cas.Item3.Visible)
            Assert.Equal("0", cas.Item2.Text)
        Next
    End Sub

    <Fact>
    Public Sub Montants_NonNumeriquesOuVides_SontRefusesEnLesQuittant()
        saisie.Show()
        ' Ticks both so the optional boxes are visible; a hidden control cannot take focus.
        saisie.CheckBoxAjoutFraisReels.Checked = True
        saisie.CheckBoxAjoutDomesticites.Checked = True
        For Each boite In MontantsAZero()
            For Each valeur In {"abc", ""}
                boite.Focus()
                boite.Text = valeur
                ' Moving focus to the name box makes the amount box lose it, which runs its check;
                ' FermerDialogue closes the message and returns its title.
                Dim titre = FermerDialogue("OK", Sub() saisie.TextBoxNomEmploye.Focus())
                Assert.Equal("Message d'erreur", titre)
                Assert.Equal("0", boite.Text)
            Next
        Next

        saisie.TextBoxSurSalaire.Focus()
        saisie.TextBoxSurSalaire.Text = "2500"
        ' A number passes: no dialog opens, so the title is Nothing and the text is kept.
        Assert.Null(FermerDialogue("OK", Sub() saisie.TextBoxNomEmploye.Focus()))
        Assert.Equal("2500", saisie.TextBoxSurSalaire.Text)
    End Sub

    <Fact>
    Public Sub Quitter_TermineLeProgramme()
        ' The program as it is started, from the folder that holds it with its libraries.
        Dim exe = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "MIRORIO.exe")
        ' A separate process under mono, so the program's own exit and its code can be observed.
        Dim programme = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False})
        Try
            ' The pointer enters the splash screen, in the middle of the screen, until the input
            ' form shows; then it clicks Quitter there.
            Dim centre = Screen.PrimaryScreen.Bounds.Size
            Dim fenetre As String = Nothing
            For essai = 1 To 40
                ' Moving out and back makes the pointer enter the splash screen again on each of
                ' up to 40 tries, until a visible window whose title starts with "Saisie des" is
                ' found.
                Commande("xdotool", $"mousemove 0 0 sleep 0.2 mousemove {centre.Width \ 2} {centre.Height \ 2} sleep 0.3")
                fenetre = Commande("xdotool", "search --onlyvisible --name ""^Saisie des""").Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).FirstOrDefault()
                If fenetre IsNot Nothing Then Exit For
            Next
            ' The button's position is read from this process's own form and used inside the other
            ' program's window, so both must have the same layout.
            Dim bouton = saisie.ButtonQuitter.Bounds
            Commande("xdotool", $"mousemove --window {fenetre} {bouton.X + bouton.Width \ 2} {bouton.Y + bouton.Height \ 2} click 1")

            Assert.True(programme.WaitForExit(20000))
            Assert.Equal(0, programme.ExitCode)
        Finally
            ' Stops the program if an assertion failed before it exited.
            If Not programme.HasExited Then programme.Kill()
        End Try
    End Sub

End Class
