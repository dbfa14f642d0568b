<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LienAlternatif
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
        Me.TextBoxAdresse = New System.Windows.Forms.TextBox()
        Me.LinkLabelPage = New System.Windows.Forms.LinkLabel()
        Me.ButtonFermer = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Verdana", 9.0!)
        Me.Label1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label1.Location = New System.Drawing.Point(15, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(390, 35)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Si la page de commande ne s'ouvre pas, copiez cette adresse dans votre navigateur" & _
    " pour commander Chrono-Sport :"
        '
        'TextBoxAdresse
        '
        Me.TextBoxAdresse.Location = New System.Drawing.Point(18, 58)
        Me.TextBoxAdresse.Name = "TextBoxAdresse"
        Me.TextBoxAdresse.ReadOnly = True
        Me.TextBoxAdresse.Size = New System.Drawing.Size(385, 20)
        Me.TextBoxAdresse.TabIndex = 1
        Me.TextBoxAdresse.Text = "https://www.vendor.example/Chrono-Sport.html"
        '
        'LinkLabelPage
        '
        Me.LinkLabelPage.AutoSize = True
        Me.LinkLabelPage.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LinkLabelPage.Location = New System.Drawing.Point(15, 95)
        Me.LinkLabelPage.Name = "LinkLabelPage"
        Me.LinkLabelPage.Size = New System.Drawing.Size(200, 14)
        Me.LinkLabelPage.TabIndex = 2
        Me.LinkLabelPage.TabStop = True
        Me.LinkLabelPage.Text = "ou cliquez ici pour l'ouvrir"
        '
        'ButtonFermer
        '
        Me.ButtonFermer.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonFermer.Location = New System.Drawing.Point(318, 90)
        Me.ButtonFermer.Name = "ButtonFermer"
        Me.ButtonFermer.Size = New System.Drawing.Size(85, 27)
        Me.ButtonFermer.TabIndex = 3
        Me.ButtonFermer.Text = "Fermer"
        Me.ButtonFermer.UseVisualStyleBackColor = True
        '
        'LienAlternatif
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.ButtonFermer
        Me.ClientSize = New System.Drawing.Size(420, 132)
        Me.Controls.Add(Me.ButtonFermer)
        Me.Controls.Add(Me.LinkLabelPage)
        Me.Controls.Add(Me.TextBoxAdresse)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "LienAlternatif"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Commander par un autre lien"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxAdresse As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabelPage As System.Windows.Forms.LinkLabel
    Friend WithEvents ButtonFermer As System.Windows.Forms.Button
End Class
