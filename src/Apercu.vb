''' <summary>
''' Renders a one-page payroll and tax result sheet for one employee and sends it to a printer. The
''' PrintPage handler reads the current text of result and entry controls on two other forms at the
''' moment it draws, so those forms must already hold the computed values before any page is
''' rendered. It lays out a title, a two-column grid of boxed labels and values, and a footer line.
''' The print button first asks for a printer through a dialog, and only on confirmation does it
''' call Print, which raises PrintPage again.
''' </summary>
Public Class Apercu
    ''' <summary>
    ''' Draws the whole result sheet on a single page: HasMorePages is never set, so it stays False
    ''' and the job ends after this one call. Coordinates are in the page's default units,
    ''' hundredths of an inch for a printer. Because values are read from the other forms on every
    ''' run, a preview and a later print can differ if those forms change in between.
    ''' </summary>
    Public Sub PrintDocumentfichier_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocumentfichier.PrintPage

        ' declaration du format et des marges pour les differents elements à tracer sous forme de rectangle 

        Dim Rechangle As New Rectangle(New Point(270, 40), New Size(320, 60))

        ' Each row pairs a 335-wide label box at x=190 with a 120-wide value box at x=525, which
        ' starts exactly where the label box ends (190+335), so the two share a border. Rows are
        ' 20 high and step down by 25, leaving a 5-unit gap; the last row starts at y=700 and ends
        ' at 720.
        Dim Rechangle1 As New Rectangle(New Point(190, 150), New Size(335, 20))
        Dim Rechangle2 As New Rectangle(New Point(525, 150), New Size(120, 20))
        ' FontRec2 is shared by every label and value in the grid, so changing its size means
        ' checking that the longest label still fits in 335 units and a row height of 20.
        Dim FontRec2 As New Font("Verdana", 11)

        Dim Rechangle4 As New Rectangle(New Point(190, 175), New Size(335, 20))
        Dim Rechangle5 As New Rectangle(New Point(525, 175), New Size(120, 20))

        Dim Rechangle6 As New Rectangle(New Point(190, 200), New Size(335, 20))
        Dim Rechangle7 As New Rectangle(New Point(525, 200), New Size(120, 20))

        Dim Rechangle8 As New Rectangle(New Point(190, 225), New Size(335, 20))
        Dim Rechangle9 As New Rectangle(New Point(525, 225), New Size(120, 20))

        Dim Rechangle10 As New Rectangle(New Point(190, 250), New Size(335, 20))
        Dim Rechangle11 As New Rectangle(New Point(525, 250), New Size(120, 20))

        Dim Rechangle12 As New Rectangle(New Point(190, 275), New Size(335, 20))
        Dim Rechangle13 As New Rectangle(New Point(525, 275), New Size(120, 20))

        Dim Rechangle14 As New Rectangle(New Point(190, 300), New Size(335, 20))
        Dim Rechangle15 As New Rectangle(New Point(525, 300), New Size(120, 20))

        Dim Rechangle16 As New Rectangle(New Point(190, 325), New Size(335, 20))
        Dim Rechangle17 As New Rectangle(New Point(525, 325), New Size(120, 20))

        Dim Rechangle18 As New Rectangle(New Point(190, 350), New Size(335, 20))
        Dim Rechangle19 As New Rectangle(New Point(525, 350), New Size(120, 20))

        Dim Rechangle20 As New Rectangle(New Point(190, 375), New Size(335, 20))
        Dim Rechangle21 As New Rectangle(New Point(525, 375), New Size(120, 20))

        Dim Rechangle22 As New Rectangle(New Point(190, 400), New Size(335, 20))
        Dim Rechangle23 As New Rectangle(New Point(525, 400), New Size(120, 20))

        Dim Rechangle24 As New Rectangle(New Point(190, 425), New Size(335, 20))
        Dim Rechangle25 As New Rectangle(New Point(525, 425), New Size(120, 20))

        Dim Rechangle26 As New Rectangle(New Point(190, 450), New Size(335, 20))
        Dim Rechangle27 As New Rectangle(New Point(525, 450), New Size(120, 20))

        Dim Rechangle28 As New Rectangle(New Point(190, 475), New Size(335, 20))
        Dim Rechangle29 As New Rectangle(New Point(525, 475), New Size(120, 20))

        Dim Rechangle30 As New Rectangle(New Point(190, 500), New Size(335, 20))
        Dim Rechangle31 As New Rectangle(New Point(525, 500), New Size(120, 20))

        Dim Rechangle32 As New Rectangle(New Point(190, 525), New Size(335, 20))
        Dim Rechangle33 As New Rectangle(New Point(525, 525), New Size(120, 20))

        Dim Rechangle34 As New Rectangle(New Point(190, 550), New Size(335, 20))
        Dim Rechangle35 As New Rectangle(New Point(525, 550), New Size(120, 20))

        Dim Rechangle36 As New Rectangle(New Point(190, 575), New Size(335, 20))
        Dim Rechangle37 As New Rectangle(New Point(525, 575), New Size(120, 20))

        Dim Rechangle38 As New Rectangle(New Point(190, 600), New Size(335, 20))
        Dim Rechangle39 As New Rectangle(New Point(525, 600), New Size(120, 20))

        Dim Rechangle40 As New Rectangle(New Point(190, 625), New Size(335, 20))
        Dim Rechangle41 As New Rectangle(New Point(525, 625), New Size(120, 20))

        Dim Rechangle42 As New Rectangle(New Point(190, 650), New Size(335, 20))
        Dim Rechangle43 As New Rectangle(New Point(525, 650), New Size(120, 20))
        Dim Rechangle44 As New Rectangle(New Point(190, 675), New Size(335, 20))
        Dim Rechangle45 As New Rectangle(New Point(525, 675), New Size(120, 20))
        Dim Rechangle46 As New Rectangle(New Point(190, 700), New Size(335, 20))
        Dim Rechangle47 As New Rectangle(New Point(525, 700), New Size(120, 20))

        ' Footer box, 700 wide from x=80 to x=780, placed at y=800, well below the last grid row,
        ' which ends at 720.
        Dim Rechangle48 As New Rectangle(New Point(80, 800), New Size(700, 20))
        Dim FontRec48 As New Font("Calibri", 9)

        Dim font As New Font("Verdana", 14)
        ' NoClip lets a value wider than its 120-unit box spill past the border instead of being
        ' cut off.
        Dim sf As New StringFormat(StringFormatFlags.NoClip)

        ' Values and the title are centred horizontally and pinned to the top of their box.
        sf.LineAlignment = StringAlignment.Near
        sf.Alignment = StringAlignment.Center

        ' affectation des valeurs aux entetes fixes et variables
        e.Graphics.DrawRectangle(Pens.Black, Rechangle1)
        ' Labels are drawn without sf, so they use the default formatting: left-aligned from the
        ' box's top-left corner and clipped to the box.
        e.Graphics.DrawString("Salaire de Base Recherché :", FontRec2, Brushes.Black, Rechangle1)

        e.Graphics.DrawRectangle(Pens.Black, Rechangle2)
        ' Values are printed exactly as the controls show them, with no reformatting; an empty
        ' text box leaves an empty box on the sheet.
        e.Graphics.DrawString(FormResultat.TextBoxRCSalaireDeBaseRecherche.Text, FontRec2, Brushes.Black, Rechangle2, sf)

        e.Graphics.DrawRectangle(Pens.Black, Rechangle4)
        e.Graphics.DrawString("Remunération Totale :", FontRec2, Brushes.Black, Rechangle4)
        e.Graphics.DrawRectangle(Pens.Black, Rechangle5)
        e.Graphics.DrawString(FormResultat.TextBoxRCRemunerationTotale.Text, FontRec2, Brushes.Black, Rechangle5, sf)

        e.Graphics.DrawRectangle(Pens.Black, Rechangle6)
        e.Graphics.DrawString("Cadre Supérieur :", FontRec2, Brushes.Black, Rechangle6)
        e.Graphics.DrawRectangle(Pens.Black, Rechangle7)
        ' The combo's displayed text is printed, so an empty selection prints nothing in the box.
        e.Graphics.DrawString(Fen_Saisie.ComboBoxValeurQuestionCadre.Text, FontRec2, Brushes.Black, Rechangle7, sf)

        e.Graphics.DrawRectangle(Pens.Black, Rechangle8)
        e.Graphics.DrawString("Nombre de Charge :", FontRec2, Brushes.Black, Rechangle8)
        e.Graphics.DrawRectangle(Pens.Black, Rechangle9)
        ' The numeric Value is a Decimal that CStr converts using the current culture, so a value
        ' of 3 prints as "3".
        e.Graphics.DrawString(CStr(Fen_Saisie.NumericUpDownValeurChargeFamille.Value), FontRec2, Brushes.Black, Rechangle9, sf)

        e.Graphics.DrawRectangle(Pens.Black, Rechangle10)
        e.Graphics.DrawString("Salaire Brut Fiscal :", FontRec2, Brushes.Black, Rechangle10)
        e.Graphics.DrawRectangle(Pens.Black, Rechangle11)
        e.Graphics.DrawString(FormResultat.TextBoxRCSalaireBrut.Text, FontRec2, Brushes.Black, Rechangle11, sf)

        e.Graphics.DrawRectangle(Pens.Black, Rechangle12)
        e.Graphics.DrawString("Salaire de Base Fiscal :", FontRec2, Brushes.Black, Rechangle12)
        e.Graphics.DrawRectangle(Pens.Black, Rechangle13)
        e.Graphics.DrawString(FormResultat.TextBoxRCSalaireBaseFiscale.Text, FontRec2, Brushes.Black, Rechangle13, sf)

        e.Graphics.DrawRectangle(Pens.Black, Rechangle14)
        e.Graphics.DrawString("CNSS Calculé (Contrôle) :", FontRec2, Brushes.Black, Rechangle14)
        e.Graphics.DrawRectangle(Pens.Black, Rechangle15)
        e.Graphics.DrawString(FormResultat.TextBoxRCCnssCalcule.Text, FontRec2, Brushes.Black, Rechangle15, sf)

        e.Graphics.DrawRectangle(Pens.Black, Rechangle16)
        e.Graphics.DrawString("CNSS à payer :", FontRec2, Brushes.Black, Rechangle16)
        e.Graphics.DrawRectangle(Pens.Black, Rechangle17)
        e.Graphics.DrawString(FormResultat.TextBoxRCCnssAPayer.Text, FontRec2, Brushes.Black, Rechangle17, sf)

        e.Graphics.DrawRectangle(Pens.Black, Rechangle18)
        e.Graphics.DrawString("Somme des Avantages en Nature :", FontRec2, Brushes.Black, Rechangle18)
        e.Graphics.DrawRectangle(Pens.Black, Rechangle19)
        e.Graphics.DrawString(FormResultat.TextBoxRCSommeAvantageEnNature.Text, FontRec2, Brushes.Black, Rechangle19, sf)

        e.Graphics.DrawRectangle(Pens.Black, Rechangle20)
        e.Graphics.DrawString("Indemnité de Logement servie :", FontRec2, Brushes.Black, Rechangle20)
        e.Graphics.DrawRectangle(Pens.Black, Rechangle21)
        e.Graphics.DrawString(FormResultat.TextBoxIndemLogServ.Text, FontRec2, Brushes.Black, Rechangle21, sf)

        e.Graphics.DrawRectangle(Pens.Black, Rechangle22)
        e.Graphics.DrawString("Indemnité de Transport servie :", FontRec2, Brushes.Black, Rechangle22)
        e.Graphics.DrawRectangle(Pens.Black, Rechangle23)
        e.Graphics.DrawString(FormResultat.TextBoxIndemTransServ.Text, FontRec2, Brushes.Black, Rechangle23, sf)

        e.Graphics.DrawRectangle(Pens.Black, Rechangle24)
        e.Graphics.DrawString("Indemnité de Fonction servie :", FontRec2, Brushes.Black, Rechangle24)
        e.Graphics.DrawRectangle(Pens.Black, Rechangle25)
        e.Graphics.DrawString(FormResultat.TextBoxIndemFoncServ.Text, FontRec2, Brushes.Black, Rechangle25, sf)

        e.Graphics.DrawRectangle(Pens.Black, Rechangle26)
        e.Graphics.DrawString("Exonération Indemnité de Logement :", FontRec2, Brushes.Black, Rechangle26)
        e.Graphics.DrawRectangle(Pens.Black, Rechangle27)
        e.Graphics.DrawString(FormResultat.TextBoxRCExoIndemLogement.Text, FontRec2, Brushes.Black, Rechangle27, sf)

        e.Graphics.DrawRectangle(Pens.Black, Rechangle28)
        e.Graphics.DrawString("Exonération Indemnité de Transport :", FontRec2, Brushes.Black, Rechangle28)
        e.Graphics.DrawRectangle(Pens.Black, Rechangle29)
        e.Graphics.DrawString(FormResultat.TextBoxRCExoIndemTransport.Text, FontRec2, Brushes.Black, Rechangle29, sf)

        e.Graphics.DrawRectangle(Pens.Black, Rechangle30)
        e.Graphics.DrawString("Exonération Indemnité de Fonction :", FontRec2, Brushes.Black, Rechangle30)
        e.Graphics.DrawRectangle(Pens.Black, Rechangle31)
        e.Graphics.DrawString(FormResultat.TextBoxRCExoIndemFonction.Text, FontRec2, Brushes.Black, Rechangle31, sf)

        e.Graphics.DrawRectangle(Pens.Black, Rechangle32)
        e.Graphics.DrawString("Autre Revenu Totalement Exonéré :", FontRec2, Brushes.Black, Rechangle32)
        e.Graphics.DrawRectangle(Pens.Black, Rechangle33)
        ' Unlike its neighbours, this value comes from the entry form rather than the result form,
        ' so it shows what was typed, not a computed figure.
        e.Graphics.DrawString(Fen_Saisie.TextBoxAutresRevenusExo.Text, FontRec2, Brushes.Black, Rechangle33, sf)

        e.Graphics.DrawRectangle(Pens.Black, Rechangle34)
        e.Graphics.DrawString("Exonération Totale :", FontRec2, Brushes.Black, Rechangle34)
        e.Graphics.DrawRectangle(Pens.Black, Rechangle35)
        e.Graphics.DrawString(FormResultat.TextBoxRCExoTotale.Text, FontRec2, Brushes.Black, Rechangle35, sf)

        e.Graphics.DrawRectangle(Pens.Black, Rechangle36)
        e.Graphics.DrawString("Abattement Forfaitaire :", FontRec2, Brushes.Black, Rechangle36)
        e.Graphics.DrawRectangle(Pens.Black, Rechangle37)
        e.Graphics.DrawString(FormResultat.TextBoxRCAbattementForfaitaire.Text, FontRec2, Brushes.Black, Rechangle37, sf)

        e.Graphics.DrawRectangle(Pens.Black, Rechangle38)
        e.Graphics.DrawString("Salaire Imposable :", FontRec2, Brushes.Black, Rechangle38)
        e.Graphics.DrawRectangle(Pens.Black, Rechangle39)
        e.Graphics.DrawString(FormResultat.TextBoxRCSalaireImposable.Text, FontRec2, Brushes.Black, Rechangle39, sf)

        e.Graphics.DrawRectangle(Pens.Black, Rechangle40)
        e.Graphics.DrawString("Iuts Brut :", FontRec2, Brushes.Black, Rechangle40)
        e.Graphics.DrawRectangle(Pens.Black, Rechangle41)
        e.Graphics.DrawString(FormResultat.TextBoxRCIutsBrut.Text, FontRec2, Brushes.Black, Rechangle41, sf)

        e.Graphics.DrawRectangle(Pens.Black, Rechangle42)
        e.Graphics.DrawString("Iuts Net :", FontRec2, Brushes.Black, Rechangle42)
        e.Graphics.DrawRectangle(Pens.Black, Rechangle43)
        e.Graphics.DrawString(FormResultat.TextBoxRCIutsNet.Text, FontRec2, Brushes.Black, Rechangle43, sf)

        e.Graphics.DrawRectangle(Pens.Black, Rechangle44)
        e.Graphics.DrawString("Salaire en Argent :", FontRec2, Brushes.Black, Rechangle44)
        e.Graphics.DrawRectangle(Pens.Black, Rechangle45)
        e.Graphics.DrawString(FormResultat.TextBoxRCSalaireEnArgent.Text, FontRec2, Brushes.Black, Rechangle45, sf)

        e.Graphics.DrawRectangle(Pens.Black, Rechangle46)
        e.Graphics.DrawString("Salaire Net Calculé :", FontRec2, Brushes.Black, Rechangle46)
        e.Graphics.DrawRectangle(Pens.Black, Rechangle47)
        e.Graphics.DrawString(FormResultat.TextBoxRCSalaireNetCalcule.Text, FontRec2, Brushes.Black, Rechangle47, sf)

        ' affectation des entetes de la fenetre
        e.Graphics.DrawRectangle(Pens.White, Rechangle)
        ' vbCr splits the title so the employee name sits on a second line inside the 60-unit-high
        ' box.
        e.Graphics.DrawString("Résultats Des Calculs Pour " & vbCr & Fen_Saisie.NomEmploye, font, Brushes.Blue, Rechangle, sf)
        e.Graphics.DrawRectangle(Pens.White, Rechangle48)
        ' Concatenation turns the clock value into text using the current culture's date and time
        ' format. The small Calibri 9 font keeps the long line within its 700-unit box, and NoClip
        ' lets it run past the box ends if it does not fit.
        e.Graphics.DrawString("Généré avec le logiciel PELTARO IUTS BF le  " & My.Computer.Clock.LocalTime & " CopyRight Obrilix Soft  infos@editeur.example Contact : +000 00 00 00 00", FontRec48, Brushes.Black, Rechangle48, sf)

        ' The document name follows the current employee name and is reassigned on every
        ' rendering, whether for a preview or for a print.
        PrintDocumentfichier.DocumentName = "Resultat De " + Fen_Saisie.NomEmploye

        ' The stock Pens and Brushes are shared objects and are left alone; only the fonts and the
        ' format created in this method are released.
        FontRec2.Dispose()
        FontRec48.Dispose()
        font.Dispose()
        sf.Dispose()
    End Sub
    ''' <summary>
    ''' Printing goes ahead only when the dialog returns OK, so Cancel or closing the dialog leaves
    ''' nothing printed.
    ''' </summary>
    Public Sub Imprimer_Click(sender As Object, e As EventArgs) Handles Imprimer.Click
        Dim resultat As DialogResult = PrintDialogFichier.ShowDialog()
        If resultat = DialogResult.OK Then
            ' Under Mono the preview control leaves its own controller on the document, which
            ' would draw the page again into the preview; the standard one sends it to the printer.
            PrintDocumentfichier.PrintController = New Printing.StandardPrintController()
            ' Print raises PrintPage again, so the sheet is redrawn from the forms' contents at
            ' this moment rather than copied from any earlier preview. The controller assignment
            ' stays on the document, so later prints use it as well.
            PrintDocumentfichier.Print()
        End If

    End Sub
End Class
