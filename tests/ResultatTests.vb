''' <summary>
''' Lancer le calcul, the results form, the preview and printing.
''' </summary>
Public Class ResultatTests
    Implements IDisposable

    ' FormResultat's text boxes, in the order of the expected figures below.
    Private Shared ReadOnly Figures As String() = {
        "TextBoxRCSalaireDeBaseRecherche", "TextBoxRCRemunerationTotale", "TextBoxRCSalaireBrut",
        "TextBoxRCSalaireBaseFiscale", "TextBoxRCCnssCalcule", "TextBoxRCCnssAPayer",
        "TextBoxRCSommeAvantageEnNature", "TextBoxIndemLogServ", "TextBoxIndemTransServ", "TextBoxIndemFoncServ",
        "TextBoxRCExoIndemLogement", "TextBoxRCExoIndemTransport", "TextBoxRCExoIndemFonction", "TextBoxRCExoTotale",
        "TextBoxRCAbattementForfaitaire", "TextBoxRCSalaireImposable", "TextBoxRCIutsBrut", "TextBoxRCIutsNet",
        "TextBoxRCSalaireEnArgent", "TextBoxRCSalaireNetCalcule"}
    ''' <summary>
    ''' Twenty figures, one per name in Figures and in the same order, so FiguresAffichees can be
    ''' compared whole. The figures hold together: brut 161385 plus CNSS 9393 gives the total
    ''' 170778, and the money salary 170778 minus net IUTS 11385 and CNSS due 9393 gives back the
    ''' 150000 typed by SaisirA.
    ''' </summary>
    Private Const FiguresA = "170778 170778 161385 170778 9393 9393 0 0 0 0 0 0 0 0 42694 118600 12650 11385 170778 150000"
    ''' <summary>
    ''' The same relations hold for case B: 336985 + 18607 = 355592, total 355592 minus in-kind
    ''' 10000 is the money salary 345592, and 345592 − 26034 − 19558 = 300000, the net typed by
    ''' SaisirB.
    ''' </summary>
    Private Const FiguresB = "207592 355592 336985 232592 18607 19558 10000 50000 20000 30000 50000 16849 16849 91698 46518 198700 28298 26034 345592 300000"

    Private ReadOnly saisie As Fen_Saisie

    ''' <summary>
    ''' xUnit builds a new instance for each test, so each test gets the fresh Fen_Saisie that the
    ''' previous Dispose left room for; showing it first runs its Load before any box is set.
    ''' </summary>
    Public Sub New()
        saisie = MIRORIO.My.Forms.Fen_Saisie
        saisie.Show()
    End Sub

    ''' <summary>
    ''' Clearing My.Forms after each test makes the next access build new forms.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        LibererFormulaires()
    End Sub

    ''' <summary>Fills the input form with case A: net 150000, NON, 2 dependants.</summary>
    Private Sub SaisirA()
        saisie.TextBoxNomEmploye.Text = "Awa Ouedraogo"
        saisie.TextBoxSalaireNet.Text = "150000"
        saisie.ComboBoxValeurQuestionCadre.SelectedItem = "NON"
        saisie.NumericUpDownValeurChargeFamille.Value = 2
    End Sub

    ''' <summary>Fills the input form with case B: allowances over their caps, OUI, 1 dependant.</summary>
    Private Sub SaisirB()
        saisie.TextBoxNomEmploye.Text = "Issa Sawadogo"
        saisie.TextBoxSalaireNet.Text = "300000"
        saisie.ComboBoxValeurQuestionCadre.SelectedItem = "OUI"
        saisie.NumericUpDownValeurChargeFamille.Value = 1
        ' These three allowances come back unchanged as figures 8 to 10 of FiguresB.
        saisie.TextBoxIndemniteLogement.Text = "50000"
        saisie.TextBoxIndemniteTransport.Text = "20000"
        saisie.TextBoxIndemniteFonction.Text = "30000"
        saisie.TextBoxVoLogement.Text = "2400000"
        saisie.TextBoxSurSalaire.Text = "10000"
        saisie.TextBoxPrimeDAnciennete.Text = "15000"
        saisie.TextBoxSommeAutresPrimes.Text = "5000"
        saisie.TextBoxAutresRevenusExo.Text = "8000"
    End Sub

    ''' <summary>
    ''' Controls(nom) finds only direct children by name; a name not found gives Nothing, and
    ''' reading its Text then throws.
    ''' </summary>
    Private Shared Function FiguresAffichees() As String
        Dim resultat = MIRORIO.My.Forms.FormResultat
        ' A validation message instead of results leaves the form hidden, so this fails before any
        ' figure is compared.
        Assert.True(resultat.Visible)
        Return String.Join(" ", Figures.Select(Function(nom) resultat.Controls(nom).Text))
    End Function

    <Fact>
    Public Sub LancerLeCalcul_MontreLesChiffresDeA_PuisCeuxDeBDansLaMemeFenetre()
        SaisirA()
        saisie.ButtonLancerCalcul.PerformClick()
        Assert.Equal(FiguresA, FiguresAffichees())

        Dim resultat = MIRORIO.My.Forms.FormResultat
        SaisirB()
        saisie.ButtonLancerCalcul.PerformClick()
        ' Same instance: the second search reuses the open window, which shows B only because Show
        ' copies the figures on each call.
        Assert.Same(resultat, MIRORIO.My.Forms.FormResultat)
        Assert.Equal(FiguresB, FiguresAffichees())
    End Sub

    <Theory>
    <InlineData(Nothing, "150000")>
    <InlineData("NON", "0")>
    Public Sub LancerLeCalcul_SansCadreOuSansSalaireNet_MontreLeMessageSansResultats(cadre As String, net As String)
        ' Nothing leaves the combo with no selection.
        saisie.ComboBoxValeurQuestionCadre.SelectedItem = cadre
        saisie.TextBoxSalaireNet.Text = net

        ' Both cases, even a net of 0, are expected to raise the dialog with the same title.
        Assert.Equal("Erreur Cadre Supérieur", FermerDialogue("OK", AddressOf saisie.ButtonLancerCalcul.PerformClick))
        Assert.DoesNotContain(Application.OpenForms.OfType(Of FormResultat)(), Function(f) f.Visible)
    End Sub

    <Fact>
    Public Sub LancerLeCalcul_SalaireNetSousLesIndemnites_MontreLeMessageSansResultats()
        SaisirB()
        ' 100000 against allowances of 50000 + 20000 + 30000 = 100000.
        saisie.TextBoxSalaireNet.Text = "100000"

        Assert.Equal("Erreur Salaire net", FermerDialogue("OK", AddressOf saisie.ButtonLancerCalcul.PerformClick))
        Assert.DoesNotContain(Application.OpenForms.OfType(Of FormResultat)(), Function(f) f.Visible)
    End Sub

    ''' <summary>Searches A and opens the preview from the results form.</summary>
    Private Function OuvrirApercu() As Apercu
        SaisirA()
        saisie.ButtonLancerCalcul.PerformClick()
        MIRORIO.My.Forms.FormResultat.ButtonApercu.PerformClick()
        Dim apercu = MIRORIO.My.Forms.Apercu
        ' Gives the preview time to show and draw before its visibility is checked.
        Attendre(500)
        Assert.True(apercu.Visible)
        Return apercu
    End Function

    <Fact>
    Public Sub Apercu_DessineUnePageAvecLeNomEtChaqueChiffre()
        Dim document = OuvrirApercu().PrintDocumentfichier
        Dim controleur As New Printing.PreviewPrintController()
        ' With a PreviewPrintController, Print draws each page into an image in memory and sends
        ' nothing to a printer, while the preview's own PrintPage handler still draws the figures.
        document.PrintController = controleur
        document.Print()

        Dim pages = controleur.GetPreviewPageInfo()
        Assert.Single(pages)
        Assert.Equal("Resultat De Awa Ouedraogo", document.DocumentName)
        ' The page is drawn in hundredths of an inch: each of the 23 value cells, and the line
        ' of the name under the title, holds ink.
        Dim page = CType(pages(0).Image, Bitmap)
        ' PhysicalSize is in hundredths of an inch, so this ratio turns page units into image
        ' pixels; a page 850 wide drawn as 1700 pixels gives 2.
        Dim echelle = page.Width / pages(0).PhysicalSize.Width
        ' Scans a band largeur wide and 16 units tall from (x, y); any pixel darker than
        ' brightness 0.75 counts as ink.
        Dim encre = Function(x As Integer, y As Integer, largeur As Integer)
                        Return Enumerable.Range(x, largeur).Any(Function(i) Enumerable.Range(y, 16).Any(
                            Function(j) page.GetPixel(CInt(i * echelle), CInt(j * echelle)).GetBrightness() < 0.75))
                    End Function
        Assert.True(encre(300, 66, 260))
        ' Rows step by 25 from 152, so the last of the 23, ligne 22, is checked from y 702 to 717
        ' and x 530 to 639.
        Assert.All(Enumerable.Range(0, 23), Sub(ligne) Assert.True(encre(530, 152 + 25 * ligne, 110), "ligne " & ligne))
    End Sub

    <Fact>
    Public Sub LancerLeCalcul_SansCnss_NeRetientNiNeDeduitDeCnss()
        SaisirA()
        saisie.CheckBoxSansCnss.Checked = True
        saisie.ButtonLancerCalcul.PerformClick()

        Dim resultat = MIRORIO.My.Forms.FormResultat
        Assert.Equal("0", resultat.TextBoxRCCnssCalcule.Text)
        Assert.Equal("0", resultat.TextBoxRCCnssAPayer.Text)
        Assert.Equal(resultat.TextBoxRCRemunerationTotale.Text, resultat.TextBoxRCSalaireBrut.Text)
        ' Without CNSS only IUTS separates the money salary from the 150000 typed.
        Assert.Equal(150000, CInt(resultat.TextBoxRCSalaireEnArgent.Text) - CInt(resultat.TextBoxRCIutsNet.Text))
    End Sub

    Private Shared Function TravauxImprimes() As Integer
        ' One line per completed job, so a rise of one between two counts means one new job.
        Return Commande("lpstat", "-W completed -o").Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).Length
    End Function

    <Fact>
    Public Sub Imprimer_ImprimeLaPageAvecOK_EtRienAvecAnnuler()
        Dim apercu = OuvrirApercu()
        Dim debut = Date.Now
        Dim travaux = TravauxImprimes()

        Assert.NotNull(FermerDialogue("Cancel", AddressOf apercu.Imprimer.PerformClick))
        ' Leaves time for a job to appear, had Cancel printed anyway.
        Attendre(3000)
        Assert.Equal(travaux, TravauxImprimes())

        Assert.NotNull(FermerDialogue("OK", AddressOf apercu.Imprimer.PerformClick))
        Dim fin = Date.Now.AddSeconds(30)
        ' Polls for up to 30 seconds until the count rises.
        Do While TravauxImprimes() = travaux AndAlso Date.Now < fin
            Attendre(500)
        Loop
        Assert.Equal(travaux + 1, TravauxImprimes())
        ' The PDF queue writes its files in the PDF folder of the user's home.
        Dim dossier = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        ' Exactly one PDF must have been written since the test began, allowing one second before
        ' debut.
        Dim pdf = New IO.DirectoryInfo(dossier).GetFiles("*.pdf").Single(Function(f) f.LastWriteTime >= debut.AddSeconds(-1))
        ' With "-" pdftotext prints the text to its standard output; the path is quoted in case it
        ' holds spaces.
        Assert.Contains("Awa Ouedraogo", Commande("pdftotext", """" & pdf.FullName & """ -"))
    End Sub

End Class
