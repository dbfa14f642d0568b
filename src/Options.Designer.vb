<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Options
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Options))
        Me.OkBouton = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.ButtonAnnuler = New System.Windows.Forms.Button()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBoxPerso3 = New System.Windows.Forms.TextBox()
        Me.TextBoxPerso1 = New System.Windows.Forms.TextBox()
        Me.TextBoxPerso2 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.CheckAff1 = New System.Windows.Forms.CheckBox()
        Me.CheckAff2 = New System.Windows.Forms.CheckBox()
        Me.CheckAff3 = New System.Windows.Forms.CheckBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OkBouton
        '
        Me.OkBouton.AccessibleDescription = "Ok"
        Me.OkBouton.AccessibleName = "Ok"
        Me.OkBouton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OkBouton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.OkBouton.Location = New System.Drawing.Point(23, 251)
        Me.OkBouton.Name = "OkBouton"
        Me.OkBouton.Size = New System.Drawing.Size(131, 33)
        Me.OkBouton.TabIndex = 7
        Me.OkBouton.Text = "OK"
        Me.OkBouton.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.AccessibleDescription = "Appliquer"
        Me.Button4.AccessibleName = "Appliquer"
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button4.Location = New System.Drawing.Point(169, 251)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(132, 33)
        Me.Button4.TabIndex = 9
        Me.Button4.Text = "Appliquer"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'ButtonAnnuler
        '
        Me.ButtonAnnuler.AccessibleDescription = "Fermer"
        Me.ButtonAnnuler.AccessibleName = "Fermer"
        Me.ButtonAnnuler.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonAnnuler.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAnnuler.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ButtonAnnuler.Location = New System.Drawing.Point(317, 251)
        Me.ButtonAnnuler.Name = "ButtonAnnuler"
        Me.ButtonAnnuler.Size = New System.Drawing.Size(132, 33)
        Me.ButtonAnnuler.TabIndex = 8
        Me.ButtonAnnuler.Text = "Fermer"
        Me.ButtonAnnuler.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(33, 136)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(170, 15)
        Me.Label16.TabIndex = 89
        Me.Label16.Text = "Personnalisable2 (zone texte)"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(33, 81)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(170, 15)
        Me.Label13.TabIndex = 86
        Me.Label13.Text = "Personnalisable1 (zone texte)"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(33, 199)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(190, 15)
        Me.Label6.TabIndex = 84
        Me.Label6.Text = "Personnalisable3 (case à cocher)"
        '
        'TextBoxPerso3
        '
        Me.TextBoxPerso3.AccessibleDescription = ""
        Me.TextBoxPerso3.AccessibleName = ""
        Me.TextBoxPerso3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPerso3.Location = New System.Drawing.Point(296, 196)
        Me.TextBoxPerso3.MaxLength = 16
        Me.TextBoxPerso3.Name = "TextBoxPerso3"
        Me.TextBoxPerso3.Size = New System.Drawing.Size(153, 22)
        Me.TextBoxPerso3.TabIndex = 6
        Me.TextBoxPerso3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxPerso1
        '
        Me.TextBoxPerso1.AccessibleDescription = ""
        Me.TextBoxPerso1.AccessibleName = ""
        Me.TextBoxPerso1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPerso1.Location = New System.Drawing.Point(296, 80)
        Me.TextBoxPerso1.MaxLength = 16
        Me.TextBoxPerso1.Name = "TextBoxPerso1"
        Me.TextBoxPerso1.Size = New System.Drawing.Size(153, 22)
        Me.TextBoxPerso1.TabIndex = 2
        Me.TextBoxPerso1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxPerso2
        '
        Me.TextBoxPerso2.AccessibleDescription = ""
        Me.TextBoxPerso2.AccessibleName = ""
        Me.TextBoxPerso2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPerso2.Location = New System.Drawing.Point(296, 133)
        Me.TextBoxPerso2.MaxLength = 16
        Me.TextBoxPerso2.Name = "TextBoxPerso2"
        Me.TextBoxPerso2.Size = New System.Drawing.Size(153, 22)
        Me.TextBoxPerso2.TabIndex = 4
        Me.TextBoxPerso2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label18.Location = New System.Drawing.Point(128, 15)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(321, 15)
        Me.Label18.TabIndex = 92
        Me.Label18.Text = "Personnalisez les intitulés des champs suivants :"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(226, 49)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(47, 15)
        Me.Label5.TabIndex = 93
        Me.Label5.Text = "Afficher"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(340, 49)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(47, 15)
        Me.Label14.TabIndex = 94
        Me.Label14.Text = "Libellé "
        '
        'CheckAff1
        '
        Me.CheckAff1.AutoSize = True
        Me.CheckAff1.Location = New System.Drawing.Point(244, 80)
        Me.CheckAff1.Name = "CheckAff1"
        Me.CheckAff1.Size = New System.Drawing.Size(15, 14)
        Me.CheckAff1.TabIndex = 1
        Me.CheckAff1.UseVisualStyleBackColor = True
        '
        'CheckAff2
        '
        Me.CheckAff2.AutoSize = True
        Me.CheckAff2.Location = New System.Drawing.Point(244, 138)
        Me.CheckAff2.Name = "CheckAff2"
        Me.CheckAff2.Size = New System.Drawing.Size(15, 14)
        Me.CheckAff2.TabIndex = 3
        Me.CheckAff2.UseVisualStyleBackColor = True
        '
        'CheckAff3
        '
        Me.CheckAff3.AutoSize = True
        Me.CheckAff3.Location = New System.Drawing.Point(244, 201)
        Me.CheckAff3.Name = "CheckAff3"
        Me.CheckAff3.Size = New System.Drawing.Size(15, 14)
        Me.CheckAff3.TabIndex = 5
        Me.CheckAff3.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(465, 255)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(29, 29)
        Me.PictureBox1.TabIndex = 127
        Me.PictureBox1.TabStop = False
        '
        'Options
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LemonChiffon
        Me.ClientSize = New System.Drawing.Size(502, 303)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.CheckAff3)
        Me.Controls.Add(Me.OkBouton)
        Me.Controls.Add(Me.CheckAff2)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.CheckAff1)
        Me.Controls.Add(Me.ButtonAnnuler)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TextBoxPerso1)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.TextBoxPerso2)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TextBoxPerso3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Options"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Libellés personnalisables"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OkBouton As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents ButtonAnnuler As System.Windows.Forms.Button
    Friend WithEvents CheckAff3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckAff2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckAff1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TextBoxPerso2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPerso1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPerso3 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
