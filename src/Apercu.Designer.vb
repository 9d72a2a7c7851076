<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Apercu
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Apercu))
        Me.PrintDocumentfichier = New System.Drawing.Printing.PrintDocument()
        Me.PrintDialogFichier = New System.Windows.Forms.PrintDialog()
        Me.PrintPreviewControl1 = New System.Windows.Forms.PrintPreviewControl()
        Me.Imprimer = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'PrintDialogFichier
        '
        Me.PrintDialogFichier.Document = Me.PrintDocumentfichier
        Me.PrintDialogFichier.UseEXDialog = True
        '
        'PrintPreviewControl1
        '
        Me.PrintPreviewControl1.AutoZoom = False
        Me.PrintPreviewControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PrintPreviewControl1.Document = Me.PrintDocumentfichier
        Me.PrintPreviewControl1.Location = New System.Drawing.Point(0, 0)
        Me.PrintPreviewControl1.Margin = New System.Windows.Forms.Padding(4)
        Me.PrintPreviewControl1.Name = "PrintPreviewControl1"
        Me.PrintPreviewControl1.Size = New System.Drawing.Size(813, 626)
        Me.PrintPreviewControl1.TabIndex = 1
        Me.PrintPreviewControl1.Zoom = 0.7R
        '
        'Imprimer
        '
        Me.Imprimer.Location = New System.Drawing.Point(345, 634)
        Me.Imprimer.Margin = New System.Windows.Forms.Padding(4)
        Me.Imprimer.Name = "Imprimer"
        Me.Imprimer.Size = New System.Drawing.Size(100, 28)
        Me.Imprimer.TabIndex = 2
        Me.Imprimer.Text = "Imprimer"
        Me.Imprimer.UseVisualStyleBackColor = True
        '
        'Apercu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(813, 670)
        Me.Controls.Add(Me.Imprimer)
        Me.Controls.Add(Me.PrintPreviewControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Apercu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Apercu - PELTARO IUTS BF - Obrilix Soft"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PrintDocumentfichier As Printing.PrintDocument
    Friend WithEvents PrintDialogFichier As PrintDialog
    Friend WithEvents PrintPreviewControl1 As Windows.Forms.PrintPreviewControl
    Friend WithEvents Imprimer As Windows.Forms.Button
End Class
