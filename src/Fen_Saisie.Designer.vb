<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Fen_Saisie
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Fen_Saisie))
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TextBoxVoTransport = New System.Windows.Forms.TextBox()
        Me.TextBoxVoLogement = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.LabelFraisReelsExposes = New System.Windows.Forms.Label()
        Me.LabelDomesticites = New System.Windows.Forms.Label()
        Me.TextBoxDomesticites = New System.Windows.Forms.TextBox()
        Me.TextBoxFraisReelsExposes = New System.Windows.Forms.TextBox()
        Me.CheckBoxAjoutDomesticites = New System.Windows.Forms.CheckBox()
        Me.CheckBoxAjoutFraisReels = New System.Windows.Forms.CheckBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.CheckBoxSansCnss = New System.Windows.Forms.CheckBox()
        Me.TextBoxIndemniteTransport = New System.Windows.Forms.TextBox()
        Me.TextBoxIndemniteFonction = New System.Windows.Forms.TextBox()
        Me.TextBoxIndemniteLogement = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.ButtonLancerCalcul = New System.Windows.Forms.Button()
        Me.ButtonQuitter = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBoxNomEmploye = New System.Windows.Forms.TextBox()
        Me.TextBoxSalaireNet = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBoxSurSalaire = New System.Windows.Forms.TextBox()
        Me.TextBoxPrimeDAnciennete = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBoxSommeAutresPrimes = New System.Windows.Forms.TextBox()
        Me.TextBoxAutresRevenusExo = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ComboBoxValeurQuestionCadre = New System.Windows.Forms.ComboBox()
        Me.NumericUpDownValeurChargeFamille = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.NumericUpDownValeurChargeFamille, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TextBoxVoTransport)
        Me.GroupBox2.Controls.Add(Me.TextBoxVoLogement)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.LabelFraisReelsExposes)
        Me.GroupBox2.Controls.Add(Me.LabelDomesticites)
        Me.GroupBox2.Controls.Add(Me.TextBoxDomesticites)
        Me.GroupBox2.Controls.Add(Me.TextBoxFraisReelsExposes)
        Me.GroupBox2.Controls.Add(Me.CheckBoxAjoutDomesticites)
        Me.GroupBox2.Controls.Add(Me.CheckBoxAjoutFraisReels)
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'TextBoxVoTransport
        '
        resources.ApplyResources(Me.TextBoxVoTransport, "TextBoxVoTransport")
        Me.TextBoxVoTransport.Name = "TextBoxVoTransport"
        '
        'TextBoxVoLogement
        '
        resources.ApplyResources(Me.TextBoxVoLogement, "TextBoxVoLogement")
        Me.TextBoxVoLogement.Name = "TextBoxVoLogement"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label9.Name = "Label9"
        '
        'LabelFraisReelsExposes
        '
        resources.ApplyResources(Me.LabelFraisReelsExposes, "LabelFraisReelsExposes")
        Me.LabelFraisReelsExposes.Name = "LabelFraisReelsExposes"
        '
        'LabelDomesticites
        '
        resources.ApplyResources(Me.LabelDomesticites, "LabelDomesticites")
        Me.LabelDomesticites.Name = "LabelDomesticites"
        '
        'TextBoxDomesticites
        '
        resources.ApplyResources(Me.TextBoxDomesticites, "TextBoxDomesticites")
        Me.TextBoxDomesticites.Name = "TextBoxDomesticites"
        '
        'TextBoxFraisReelsExposes
        '
        resources.ApplyResources(Me.TextBoxFraisReelsExposes, "TextBoxFraisReelsExposes")
        Me.TextBoxFraisReelsExposes.Name = "TextBoxFraisReelsExposes"
        '
        'CheckBoxAjoutDomesticites
        '
        resources.ApplyResources(Me.CheckBoxAjoutDomesticites, "CheckBoxAjoutDomesticites")
        Me.CheckBoxAjoutDomesticites.Name = "CheckBoxAjoutDomesticites"
        Me.CheckBoxAjoutDomesticites.UseVisualStyleBackColor = True
        '
        'CheckBoxAjoutFraisReels
        '
        resources.ApplyResources(Me.CheckBoxAjoutFraisReels, "CheckBoxAjoutFraisReels")
        Me.CheckBoxAjoutFraisReels.Name = "CheckBoxAjoutFraisReels"
        Me.CheckBoxAjoutFraisReels.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.CheckBoxSansCnss)
        Me.GroupBox3.Controls.Add(Me.TextBoxIndemniteTransport)
        Me.GroupBox3.Controls.Add(Me.TextBoxIndemniteFonction)
        Me.GroupBox3.Controls.Add(Me.TextBoxIndemniteLogement)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.Label12)
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        '
        'CheckBoxSansCnss
        '
        resources.ApplyResources(Me.CheckBoxSansCnss, "CheckBoxSansCnss")
        Me.CheckBoxSansCnss.ForeColor = System.Drawing.Color.Red
        Me.CheckBoxSansCnss.Name = "CheckBoxSansCnss"
        Me.CheckBoxSansCnss.UseVisualStyleBackColor = True
        '
        'TextBoxIndemniteTransport
        '
        resources.ApplyResources(Me.TextBoxIndemniteTransport, "TextBoxIndemniteTransport")
        Me.TextBoxIndemniteTransport.Name = "TextBoxIndemniteTransport"
        '
        'TextBoxIndemniteFonction
        '
        resources.ApplyResources(Me.TextBoxIndemniteFonction, "TextBoxIndemniteFonction")
        Me.TextBoxIndemniteFonction.Name = "TextBoxIndemniteFonction"
        '
        'TextBoxIndemniteLogement
        '
        resources.ApplyResources(Me.TextBoxIndemniteLogement, "TextBoxIndemniteLogement")
        Me.TextBoxIndemniteLogement.Name = "TextBoxIndemniteLogement"
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.Name = "Label14"
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.Name = "Label13"
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.Name = "Label12"
        '
        'ButtonLancerCalcul
        '
        resources.ApplyResources(Me.ButtonLancerCalcul, "ButtonLancerCalcul")
        Me.ButtonLancerCalcul.Name = "ButtonLancerCalcul"
        Me.ButtonLancerCalcul.UseVisualStyleBackColor = True
        '
        'ButtonQuitter
        '
        Me.ButtonQuitter.BackColor = System.Drawing.Color.Red
        resources.ApplyResources(Me.ButtonQuitter, "ButtonQuitter")
        Me.ButtonQuitter.Name = "ButtonQuitter"
        Me.ButtonQuitter.UseVisualStyleBackColor = False
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'TextBoxNomEmploye
        '
        resources.ApplyResources(Me.TextBoxNomEmploye, "TextBoxNomEmploye")
        Me.TextBoxNomEmploye.Name = "TextBoxNomEmploye"
        '
        'TextBoxSalaireNet
        '
        resources.ApplyResources(Me.TextBoxSalaireNet, "TextBoxSalaireNet")
        Me.TextBoxSalaireNet.Name = "TextBoxSalaireNet"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'TextBoxSurSalaire
        '
        resources.ApplyResources(Me.TextBoxSurSalaire, "TextBoxSurSalaire")
        Me.TextBoxSurSalaire.Name = "TextBoxSurSalaire"
        '
        'TextBoxPrimeDAnciennete
        '
        resources.ApplyResources(Me.TextBoxPrimeDAnciennete, "TextBoxPrimeDAnciennete")
        Me.TextBoxPrimeDAnciennete.Name = "TextBoxPrimeDAnciennete"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'TextBoxSommeAutresPrimes
        '
        resources.ApplyResources(Me.TextBoxSommeAutresPrimes, "TextBoxSommeAutresPrimes")
        Me.TextBoxSommeAutresPrimes.Name = "TextBoxSommeAutresPrimes"
        '
        'TextBoxAutresRevenusExo
        '
        resources.ApplyResources(Me.TextBoxAutresRevenusExo, "TextBoxAutresRevenusExo")
        Me.TextBoxAutresRevenusExo.Name = "TextBoxAutresRevenusExo"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        '
        'ComboBoxValeurQuestionCadre
        '
        Me.ComboBoxValeurQuestionCadre.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxValeurQuestionCadre, "ComboBoxValeurQuestionCadre")
        Me.ComboBoxValeurQuestionCadre.FormattingEnabled = True
        Me.ComboBoxValeurQuestionCadre.Items.AddRange(New Object() {resources.GetString("ComboBoxValeurQuestionCadre.Items"), resources.GetString("ComboBoxValeurQuestionCadre.Items1")})
        Me.ComboBoxValeurQuestionCadre.Name = "ComboBoxValeurQuestionCadre"
        '
        'NumericUpDownValeurChargeFamille
        '
        resources.ApplyResources(Me.NumericUpDownValeurChargeFamille, "NumericUpDownValeurChargeFamille")
        Me.NumericUpDownValeurChargeFamille.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NumericUpDownValeurChargeFamille.Name = "NumericUpDownValeurChargeFamille"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.NumericUpDownValeurChargeFamille)
        Me.GroupBox1.Controls.Add(Me.ComboBoxValeurQuestionCadre)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.TextBoxAutresRevenusExo)
        Me.GroupBox1.Controls.Add(Me.TextBoxSommeAutresPrimes)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.TextBoxPrimeDAnciennete)
        Me.GroupBox1.Controls.Add(Me.TextBoxSurSalaire)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.TextBoxSalaireNet)
        Me.GroupBox1.Controls.Add(Me.TextBoxNomEmploye)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'Fen_Saisie
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ControlBox = False
        Me.Controls.Add(Me.ButtonQuitter)
        Me.Controls.Add(Me.ButtonLancerCalcul)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Fen_Saisie"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.NumericUpDownValeurChargeFamille, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents CheckBoxAjoutFraisReels As CheckBox
    Friend WithEvents CheckBoxAjoutDomesticites As CheckBox
    Friend WithEvents TextBoxDomesticites As TextBox
    Friend WithEvents TextBoxFraisReelsExposes As TextBox
    Friend WithEvents LabelDomesticites As Label
    Friend WithEvents LabelFraisReelsExposes As Label
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Label9 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents TextBoxVoLogement As TextBox
    Friend WithEvents TextBoxVoTransport As TextBox
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents Label13 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents TextBoxIndemniteLogement As TextBox
    Friend WithEvents TextBoxIndemniteFonction As TextBox
    Friend WithEvents TextBoxIndemniteTransport As TextBox
    Friend WithEvents ButtonLancerCalcul As Button
    Friend WithEvents ButtonQuitter As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents TextBoxNomEmploye As TextBox
    Friend WithEvents TextBoxSalaireNet As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents TextBoxSurSalaire As TextBox
    Friend WithEvents TextBoxPrimeDAnciennete As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents TextBoxSommeAutresPrimes As TextBox
    Friend WithEvents TextBoxAutresRevenusExo As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents ComboBoxValeurQuestionCadre As ComboBox
    Friend WithEvents NumericUpDownValeurChargeFamille As NumericUpDown
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents CheckBoxSansCnss As CheckBox
End Class
