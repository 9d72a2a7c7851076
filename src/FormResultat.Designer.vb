<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormResultat
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBoxRCSalaireDeBaseRecherche = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBoxRCRemunerationTotale = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBoxRCSalaireBrut = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBoxRCSalaireBaseFiscale = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBoxRCCnssCalcule = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBoxRCCnssAPayer = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBoxRCSommeAvantageEnNature = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBoxIndemLogServ = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBoxIndemTransServ = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBoxIndemFoncServ = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TextBoxRCExoIndemLogement = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TextBoxRCExoIndemTransport = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextBoxRCExoIndemFonction = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TextBoxRCExoTotale = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TextBoxRCAbattementForfaitaire = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TextBoxRCSalaireImposable = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TextBoxRCIutsBrut = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TextBoxRCIutsNet = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TextBoxRCSalaireEnArgent = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TextBoxRCSalaireNetCalcule = New System.Windows.Forms.TextBox()
        Me.ButtonApercu = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(235, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Salaire de Base Recherché :"
        '
        'TextBoxRCSalaireDeBaseRecherche
        '
        Me.TextBoxRCSalaireDeBaseRecherche.Location = New System.Drawing.Point(252, 12)
        Me.TextBoxRCSalaireDeBaseRecherche.Name = "TextBoxRCSalaireDeBaseRecherche"
        Me.TextBoxRCSalaireDeBaseRecherche.ReadOnly = True
        Me.TextBoxRCSalaireDeBaseRecherche.Size = New System.Drawing.Size(110, 20)
        Me.TextBoxRCSalaireDeBaseRecherche.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(235, 20)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Remunération Totale :"
        '
        'TextBoxRCRemunerationTotale
        '
        Me.TextBoxRCRemunerationTotale.Location = New System.Drawing.Point(252, 40)
        Me.TextBoxRCRemunerationTotale.Name = "TextBoxRCRemunerationTotale"
        Me.TextBoxRCRemunerationTotale.ReadOnly = True
        Me.TextBoxRCRemunerationTotale.Size = New System.Drawing.Size(110, 20)
        Me.TextBoxRCRemunerationTotale.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(12, 71)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(235, 20)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Salaire Brut Fiscal :"
        '
        'TextBoxRCSalaireBrut
        '
        Me.TextBoxRCSalaireBrut.Location = New System.Drawing.Point(252, 68)
        Me.TextBoxRCSalaireBrut.Name = "TextBoxRCSalaireBrut"
        Me.TextBoxRCSalaireBrut.ReadOnly = True
        Me.TextBoxRCSalaireBrut.Size = New System.Drawing.Size(110, 20)
        Me.TextBoxRCSalaireBrut.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(12, 99)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(235, 20)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Salaire de Base Fiscal :"
        '
        'TextBoxRCSalaireBaseFiscale
        '
        Me.TextBoxRCSalaireBaseFiscale.Location = New System.Drawing.Point(252, 96)
        Me.TextBoxRCSalaireBaseFiscale.Name = "TextBoxRCSalaireBaseFiscale"
        Me.TextBoxRCSalaireBaseFiscale.ReadOnly = True
        Me.TextBoxRCSalaireBaseFiscale.Size = New System.Drawing.Size(110, 20)
        Me.TextBoxRCSalaireBaseFiscale.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(12, 127)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(235, 20)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "CNSS Calculé (Contrôle) :"
        '
        'TextBoxRCCnssCalcule
        '
        Me.TextBoxRCCnssCalcule.Location = New System.Drawing.Point(252, 124)
        Me.TextBoxRCCnssCalcule.Name = "TextBoxRCCnssCalcule"
        Me.TextBoxRCCnssCalcule.ReadOnly = True
        Me.TextBoxRCCnssCalcule.Size = New System.Drawing.Size(110, 20)
        Me.TextBoxRCCnssCalcule.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(12, 155)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(235, 20)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "CNSS à payer :"
        '
        'TextBoxRCCnssAPayer
        '
        Me.TextBoxRCCnssAPayer.Location = New System.Drawing.Point(252, 152)
        Me.TextBoxRCCnssAPayer.Name = "TextBoxRCCnssAPayer"
        Me.TextBoxRCCnssAPayer.ReadOnly = True
        Me.TextBoxRCCnssAPayer.Size = New System.Drawing.Size(110, 20)
        Me.TextBoxRCCnssAPayer.TabIndex = 11
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(12, 183)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(235, 20)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Somme des Avantages en Nature :"
        '
        'TextBoxRCSommeAvantageEnNature
        '
        Me.TextBoxRCSommeAvantageEnNature.Location = New System.Drawing.Point(252, 180)
        Me.TextBoxRCSommeAvantageEnNature.Name = "TextBoxRCSommeAvantageEnNature"
        Me.TextBoxRCSommeAvantageEnNature.ReadOnly = True
        Me.TextBoxRCSommeAvantageEnNature.Size = New System.Drawing.Size(110, 20)
        Me.TextBoxRCSommeAvantageEnNature.TabIndex = 13
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(12, 211)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(235, 20)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Indemnité de Logement servie :"
        '
        'TextBoxIndemLogServ
        '
        Me.TextBoxIndemLogServ.Location = New System.Drawing.Point(252, 208)
        Me.TextBoxIndemLogServ.Name = "TextBoxIndemLogServ"
        Me.TextBoxIndemLogServ.ReadOnly = True
        Me.TextBoxIndemLogServ.Size = New System.Drawing.Size(110, 20)
        Me.TextBoxIndemLogServ.TabIndex = 15
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(12, 239)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(235, 20)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "Indemnité de Transport servie :"
        '
        'TextBoxIndemTransServ
        '
        Me.TextBoxIndemTransServ.Location = New System.Drawing.Point(252, 236)
        Me.TextBoxIndemTransServ.Name = "TextBoxIndemTransServ"
        Me.TextBoxIndemTransServ.ReadOnly = True
        Me.TextBoxIndemTransServ.Size = New System.Drawing.Size(110, 20)
        Me.TextBoxIndemTransServ.TabIndex = 17
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(12, 267)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(235, 20)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "Indemnité de Fonction servie :"
        '
        'TextBoxIndemFoncServ
        '
        Me.TextBoxIndemFoncServ.Location = New System.Drawing.Point(252, 264)
        Me.TextBoxIndemFoncServ.Name = "TextBoxIndemFoncServ"
        Me.TextBoxIndemFoncServ.ReadOnly = True
        Me.TextBoxIndemFoncServ.Size = New System.Drawing.Size(110, 20)
        Me.TextBoxIndemFoncServ.TabIndex = 19
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(382, 15)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(235, 20)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "Exonération Indemnité de Logement :"
        '
        'TextBoxRCExoIndemLogement
        '
        Me.TextBoxRCExoIndemLogement.Location = New System.Drawing.Point(622, 12)
        Me.TextBoxRCExoIndemLogement.Name = "TextBoxRCExoIndemLogement"
        Me.TextBoxRCExoIndemLogement.ReadOnly = True
        Me.TextBoxRCExoIndemLogement.Size = New System.Drawing.Size(110, 20)
        Me.TextBoxRCExoIndemLogement.TabIndex = 21
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(382, 43)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(235, 20)
        Me.Label12.TabIndex = 22
        Me.Label12.Text = "Exonération Indemnité de Transport :"
        '
        'TextBoxRCExoIndemTransport
        '
        Me.TextBoxRCExoIndemTransport.Location = New System.Drawing.Point(622, 40)
        Me.TextBoxRCExoIndemTransport.Name = "TextBoxRCExoIndemTransport"
        Me.TextBoxRCExoIndemTransport.ReadOnly = True
        Me.TextBoxRCExoIndemTransport.Size = New System.Drawing.Size(110, 20)
        Me.TextBoxRCExoIndemTransport.TabIndex = 23
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(382, 71)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(235, 20)
        Me.Label13.TabIndex = 24
        Me.Label13.Text = "Exonération Indemnité de Fonction :"
        '
        'TextBoxRCExoIndemFonction
        '
        Me.TextBoxRCExoIndemFonction.Location = New System.Drawing.Point(622, 68)
        Me.TextBoxRCExoIndemFonction.Name = "TextBoxRCExoIndemFonction"
        Me.TextBoxRCExoIndemFonction.ReadOnly = True
        Me.TextBoxRCExoIndemFonction.Size = New System.Drawing.Size(110, 20)
        Me.TextBoxRCExoIndemFonction.TabIndex = 25
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(382, 99)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(235, 20)
        Me.Label14.TabIndex = 26
        Me.Label14.Text = "Exonération Totale :"
        '
        'TextBoxRCExoTotale
        '
        Me.TextBoxRCExoTotale.Location = New System.Drawing.Point(622, 96)
        Me.TextBoxRCExoTotale.Name = "TextBoxRCExoTotale"
        Me.TextBoxRCExoTotale.ReadOnly = True
        Me.TextBoxRCExoTotale.Size = New System.Drawing.Size(110, 20)
        Me.TextBoxRCExoTotale.TabIndex = 27
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(382, 127)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(235, 20)
        Me.Label15.TabIndex = 28
        Me.Label15.Text = "Abattement Forfaitaire :"
        '
        'TextBoxRCAbattementForfaitaire
        '
        Me.TextBoxRCAbattementForfaitaire.Location = New System.Drawing.Point(622, 124)
        Me.TextBoxRCAbattementForfaitaire.Name = "TextBoxRCAbattementForfaitaire"
        Me.TextBoxRCAbattementForfaitaire.ReadOnly = True
        Me.TextBoxRCAbattementForfaitaire.Size = New System.Drawing.Size(110, 20)
        Me.TextBoxRCAbattementForfaitaire.TabIndex = 29
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(382, 155)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(235, 20)
        Me.Label16.TabIndex = 30
        Me.Label16.Text = "Salaire Imposable :"
        '
        'TextBoxRCSalaireImposable
        '
        Me.TextBoxRCSalaireImposable.Location = New System.Drawing.Point(622, 152)
        Me.TextBoxRCSalaireImposable.Name = "TextBoxRCSalaireImposable"
        Me.TextBoxRCSalaireImposable.ReadOnly = True
        Me.TextBoxRCSalaireImposable.Size = New System.Drawing.Size(110, 20)
        Me.TextBoxRCSalaireImposable.TabIndex = 31
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(382, 183)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(235, 20)
        Me.Label17.TabIndex = 32
        Me.Label17.Text = "Iuts Brut :"
        '
        'TextBoxRCIutsBrut
        '
        Me.TextBoxRCIutsBrut.Location = New System.Drawing.Point(622, 180)
        Me.TextBoxRCIutsBrut.Name = "TextBoxRCIutsBrut"
        Me.TextBoxRCIutsBrut.ReadOnly = True
        Me.TextBoxRCIutsBrut.Size = New System.Drawing.Size(110, 20)
        Me.TextBoxRCIutsBrut.TabIndex = 33
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(382, 211)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(235, 20)
        Me.Label18.TabIndex = 34
        Me.Label18.Text = "Iuts Net :"
        '
        'TextBoxRCIutsNet
        '
        Me.TextBoxRCIutsNet.Location = New System.Drawing.Point(622, 208)
        Me.TextBoxRCIutsNet.Name = "TextBoxRCIutsNet"
        Me.TextBoxRCIutsNet.ReadOnly = True
        Me.TextBoxRCIutsNet.Size = New System.Drawing.Size(110, 20)
        Me.TextBoxRCIutsNet.TabIndex = 35
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(382, 239)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(235, 20)
        Me.Label19.TabIndex = 36
        Me.Label19.Text = "Salaire en Argent :"
        '
        'TextBoxRCSalaireEnArgent
        '
        Me.TextBoxRCSalaireEnArgent.Location = New System.Drawing.Point(622, 236)
        Me.TextBoxRCSalaireEnArgent.Name = "TextBoxRCSalaireEnArgent"
        Me.TextBoxRCSalaireEnArgent.ReadOnly = True
        Me.TextBoxRCSalaireEnArgent.Size = New System.Drawing.Size(110, 20)
        Me.TextBoxRCSalaireEnArgent.TabIndex = 37
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(382, 267)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(235, 20)
        Me.Label20.TabIndex = 38
        Me.Label20.Text = "Salaire Net Calculé :"
        '
        'TextBoxRCSalaireNetCalcule
        '
        Me.TextBoxRCSalaireNetCalcule.Location = New System.Drawing.Point(622, 264)
        Me.TextBoxRCSalaireNetCalcule.Name = "TextBoxRCSalaireNetCalcule"
        Me.TextBoxRCSalaireNetCalcule.ReadOnly = True
        Me.TextBoxRCSalaireNetCalcule.Size = New System.Drawing.Size(110, 20)
        Me.TextBoxRCSalaireNetCalcule.TabIndex = 39
        '
        'ButtonApercu
        '
        Me.ButtonApercu.Location = New System.Drawing.Point(302, 298)
        Me.ButtonApercu.Name = "ButtonApercu"
        Me.ButtonApercu.Size = New System.Drawing.Size(150, 30)
        Me.ButtonApercu.TabIndex = 40
        Me.ButtonApercu.Text = "Aperçu avant impression"
        Me.ButtonApercu.UseVisualStyleBackColor = True
        '
        'FormResultat
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(754, 340)
        Me.Controls.Add(Me.ButtonApercu)
        Me.Controls.Add(Me.TextBoxRCSalaireDeBaseRecherche)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBoxRCRemunerationTotale)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBoxRCSalaireBrut)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBoxRCSalaireBaseFiscale)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBoxRCCnssCalcule)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TextBoxRCCnssAPayer)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TextBoxRCSommeAvantageEnNature)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TextBoxIndemLogServ)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TextBoxIndemTransServ)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TextBoxIndemFoncServ)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.TextBoxRCExoIndemLogement)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.TextBoxRCExoIndemTransport)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.TextBoxRCExoIndemFonction)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.TextBoxRCExoTotale)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.TextBoxRCAbattementForfaitaire)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.TextBoxRCSalaireImposable)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.TextBoxRCIutsBrut)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.TextBoxRCIutsNet)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.TextBoxRCSalaireEnArgent)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.TextBoxRCSalaireNetCalcule)
        Me.Controls.Add(Me.Label20)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "FormResultat"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Résultats des calculs"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents TextBoxRCSalaireDeBaseRecherche As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents TextBoxRCRemunerationTotale As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents TextBoxRCSalaireBrut As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents TextBoxRCSalaireBaseFiscale As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents TextBoxRCCnssCalcule As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents TextBoxRCCnssAPayer As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents TextBoxRCSommeAvantageEnNature As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents TextBoxIndemLogServ As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents TextBoxIndemTransServ As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents TextBoxIndemFoncServ As TextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents TextBoxRCExoIndemLogement As TextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents TextBoxRCExoIndemTransport As TextBox
    Friend WithEvents Label13 As Label
    Friend WithEvents TextBoxRCExoIndemFonction As TextBox
    Friend WithEvents Label14 As Label
    Friend WithEvents TextBoxRCExoTotale As TextBox
    Friend WithEvents Label15 As Label
    Friend WithEvents TextBoxRCAbattementForfaitaire As TextBox
    Friend WithEvents Label16 As Label
    Friend WithEvents TextBoxRCSalaireImposable As TextBox
    Friend WithEvents Label17 As Label
    Friend WithEvents TextBoxRCIutsBrut As TextBox
    Friend WithEvents Label18 As Label
    Friend WithEvents TextBoxRCIutsNet As TextBox
    Friend WithEvents Label19 As Label
    Friend WithEvents TextBoxRCSalaireEnArgent As TextBox
    Friend WithEvents Label20 As Label
    Friend WithEvents TextBoxRCSalaireNetCalcule As TextBox
    Friend WithEvents ButtonApercu As Button
End Class
