<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OptionChrono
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(OptionChrono))
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.RadioButtonHHMMSScc = New System.Windows.Forms.RadioButton()
        Me.RadioButtonMMSScc = New System.Windows.Forms.RadioButton()
        Me.RadioButtonMMSS = New System.Windows.Forms.RadioButton()
        Me.RadioButtonHHMMSS = New System.Windows.Forms.RadioButton()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.CheckBoxTempsReel = New System.Windows.Forms.CheckBox()
        Me.CheckBoxDifféré = New System.Windows.Forms.CheckBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.CheckBoxArrondi = New System.Windows.Forms.CheckBox()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.ForeColor = System.Drawing.Color.DarkViolet
        Me.RadioButton1.Location = New System.Drawing.Point(33, 35)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(101, 20)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "chronomètre"
        Me.ToolTip1.SetToolTip(Me.RadioButton1, "Chrono à partir du temps 0")
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2.ForeColor = System.Drawing.Color.DarkViolet
        Me.RadioButton2.Location = New System.Drawing.Point(33, 88)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(67, 20)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "montre"
        Me.ToolTip1.SetToolTip(Me.RadioButton2, "Enregistrement de l'heure d'arrivée")
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox1.Location = New System.Drawing.Point(28, 72)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(172, 136)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Type d'affichage"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RadioButtonHHMMSScc)
        Me.GroupBox2.Controls.Add(Me.RadioButtonMMSScc)
        Me.GroupBox2.Controls.Add(Me.RadioButtonMMSS)
        Me.GroupBox2.Controls.Add(Me.RadioButtonHHMMSS)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox2.Location = New System.Drawing.Point(241, 72)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(193, 136)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Format chrono"
        '
        'RadioButtonHHMMSScc
        '
        Me.RadioButtonHHMMSScc.AutoSize = True
        Me.RadioButtonHHMMSScc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonHHMMSScc.ForeColor = System.Drawing.Color.DarkViolet
        Me.RadioButtonHHMMSScc.Location = New System.Drawing.Point(31, 90)
        Me.RadioButtonHHMMSScc.Name = "RadioButtonHHMMSScc"
        Me.RadioButtonHHMMSScc.Size = New System.Drawing.Size(109, 20)
        Me.RadioButtonHHMMSScc.TabIndex = 2
        Me.RadioButtonHHMMSScc.Text = "HH:MM:SS.cc"
        Me.ToolTip1.SetToolTip(Me.RadioButtonHHMMSScc, "heures : minutes : secondes . centièmes")
        Me.RadioButtonHHMMSScc.UseVisualStyleBackColor = True
        '
        'RadioButtonMMSScc
        '
        Me.RadioButtonMMSScc.AutoSize = True
        Me.RadioButtonMMSScc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonMMSScc.ForeColor = System.Drawing.Color.DarkGray
        Me.RadioButtonMMSScc.Location = New System.Drawing.Point(65, 205)
        Me.RadioButtonMMSScc.Name = "RadioButtonMMSScc"
        Me.RadioButtonMMSScc.Size = New System.Drawing.Size(86, 20)
        Me.RadioButtonMMSScc.TabIndex = 4
        Me.RadioButtonMMSScc.Text = "MM:SS.cc"
        Me.ToolTip1.SetToolTip(Me.RadioButtonMMSScc, "minutes : seconde . centièmes")
        Me.RadioButtonMMSScc.UseVisualStyleBackColor = True
        Me.RadioButtonMMSScc.Visible = False
        '
        'RadioButtonMMSS
        '
        Me.RadioButtonMMSS.AutoSize = True
        Me.RadioButtonMMSS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonMMSS.ForeColor = System.Drawing.Color.DarkGray
        Me.RadioButtonMMSS.Location = New System.Drawing.Point(54, 205)
        Me.RadioButtonMMSS.Name = "RadioButtonMMSS"
        Me.RadioButtonMMSS.Size = New System.Drawing.Size(69, 20)
        Me.RadioButtonMMSS.TabIndex = 3
        Me.RadioButtonMMSS.Text = "MM:SS"
        Me.ToolTip1.SetToolTip(Me.RadioButtonMMSS, "minutes : secondes")
        Me.RadioButtonMMSS.UseVisualStyleBackColor = True
        Me.RadioButtonMMSS.Visible = False
        '
        'RadioButtonHHMMSS
        '
        Me.RadioButtonHHMMSS.AutoSize = True
        Me.RadioButtonHHMMSS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonHHMMSS.ForeColor = System.Drawing.Color.DarkViolet
        Me.RadioButtonHHMMSS.Location = New System.Drawing.Point(31, 35)
        Me.RadioButtonHHMMSS.Name = "RadioButtonHHMMSS"
        Me.RadioButtonHHMMSS.Size = New System.Drawing.Size(92, 20)
        Me.RadioButtonHHMMSS.TabIndex = 1
        Me.RadioButtonHHMMSS.Text = "HH:MM:SS"
        Me.ToolTip1.SetToolTip(Me.RadioButtonHHMMSS, "heures : minutes : secondes")
        Me.RadioButtonHHMMSS.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button11.Location = New System.Drawing.Point(155, 249)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(120, 32)
        Me.Button11.TabIndex = 6
        Me.Button11.Text = "Appliquer"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button10.Location = New System.Drawing.Point(285, 249)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(120, 32)
        Me.Button10.TabIndex = 7
        Me.Button10.Text = "Fermer"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button9.Location = New System.Drawing.Point(24, 249)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(123, 32)
        Me.Button9.TabIndex = 5
        Me.Button9.Text = "Ok"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'CheckBoxTempsReel
        '
        Me.CheckBoxTempsReel.AutoSize = True
        Me.CheckBoxTempsReel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxTempsReel.Location = New System.Drawing.Point(27, 25)
        Me.CheckBoxTempsReel.Name = "CheckBoxTempsReel"
        Me.CheckBoxTempsReel.Size = New System.Drawing.Size(176, 20)
        Me.CheckBoxTempsReel.TabIndex = 1
        Me.CheckBoxTempsReel.Text = "Enregistrer en temps réel"
        Me.CheckBoxTempsReel.UseVisualStyleBackColor = True
        '
        'CheckBoxDifféré
        '
        Me.CheckBoxDifféré.AutoSize = True
        Me.CheckBoxDifféré.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxDifféré.Location = New System.Drawing.Point(241, 25)
        Me.CheckBoxDifféré.Name = "CheckBoxDifféré"
        Me.CheckBoxDifféré.Size = New System.Drawing.Size(211, 20)
        Me.CheckBoxDifféré.TabIndex = 3
        Me.CheckBoxDifféré.Text = "Enregistrer les temps en différé"
        Me.CheckBoxDifféré.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(418, 252)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(29, 29)
        Me.PictureBox1.TabIndex = 129
        Me.PictureBox1.TabStop = False
        '
        'CheckBoxArrondi
        '
        Me.CheckBoxArrondi.AutoSize = True
        Me.CheckBoxArrondi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxArrondi.Location = New System.Drawing.Point(28, 219)
        Me.CheckBoxArrondi.Name = "CheckBoxArrondi"
        Me.CheckBoxArrondi.Size = New System.Drawing.Size(329, 20)
        Me.CheckBoxArrondi.TabIndex = 130
        Me.CheckBoxArrondi.Text = "Lors des éditions, arrondir à la seconde supérieure"
        Me.CheckBoxArrondi.UseVisualStyleBackColor = True
        '
        'OptionChrono
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LemonChiffon
        Me.ClientSize = New System.Drawing.Size(460, 296)
        Me.Controls.Add(Me.CheckBoxArrondi)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.CheckBoxDifféré)
        Me.Controls.Add(Me.CheckBoxTempsReel)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.ForeColor = System.Drawing.Color.MediumBlue
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "OptionChrono"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Options Chrono"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonMMSS As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonHHMMSS As System.Windows.Forms.RadioButton
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents RadioButtonHHMMSScc As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonMMSScc As System.Windows.Forms.RadioButton
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents CheckBoxTempsReel As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxDifféré As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBoxArrondi As System.Windows.Forms.CheckBox
End Class
