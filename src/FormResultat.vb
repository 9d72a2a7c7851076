''' <summary>
''' Shows the figures that Fen_Saisie's latest search left in its public fields, and opens the
''' preview.
''' </summary>
Public Class FormResultat

    ''' <summary>
    ''' Fen_Saisie calls Show after each search, also while this form is still open, when Load is
    ''' not raised again; the figures are copied here so the form always shows the latest search.
    ''' </summary>
    Public Shadows Sub Show()
        TextBoxRCSalaireDeBaseRecherche.Text = Fen_Saisie.SalaireDeBase
        TextBoxRCRemunerationTotale.Text = Fen_Saisie.RemunerationTotale
        TextBoxRCSalaireBrut.Text = Fen_Saisie.SalaireBrut
        TextBoxRCSalaireBaseFiscale.Text = Fen_Saisie.SalaireBaseFiscal
        TextBoxRCCnssCalcule.Text = Fen_Saisie.CnssCalcule
        TextBoxRCCnssAPayer.Text = Fen_Saisie.CnssAPayer
        TextBoxRCSommeAvantageEnNature.Text = Fen_Saisie.ValeurSommeDesAvantagesEnNature
        TextBoxIndemLogServ.Text = Fen_Saisie.ValeurIndemLogment
        TextBoxIndemTransServ.Text = Fen_Saisie.ValeurIndemTransport
        TextBoxIndemFoncServ.Text = Fen_Saisie.ValeurIndemFonction
        TextBoxRCExoIndemLogement.Text = Fen_Saisie.ExoIndemLogement
        TextBoxRCExoIndemTransport.Text = Fen_Saisie.ExoIndemTransport
        TextBoxRCExoIndemFonction.Text = Fen_Saisie.ExoIndemFonction
        TextBoxRCExoTotale.Text = Fen_Saisie.ExoIndemniteTotale
        TextBoxRCAbattementForfaitaire.Text = Fen_Saisie.ValeurAbattementForfaitaire
        TextBoxRCSalaireImposable.Text = Fen_Saisie.SalaireImposable
        TextBoxRCIutsBrut.Text = Fen_Saisie.IutsBrut
        TextBoxRCIutsNet.Text = Fen_Saisie.IutsNet
        TextBoxRCSalaireEnArgent.Text = Fen_Saisie.RemunerationEnArgent
        TextBoxRCSalaireNetCalcule.Text = Fen_Saisie.SalaireNetCalcule
        MyBase.Show()
    End Sub

    Private Sub ButtonApercu_Click(sender As Object, e As EventArgs) Handles ButtonApercu.Click
        ' An already open preview is drawn again, so it shows the figures of the latest search.
        Apercu.PrintPreviewControl1.InvalidatePreview()
        Apercu.Show()
    End Sub

End Class
