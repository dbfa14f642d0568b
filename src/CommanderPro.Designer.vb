<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CommanderPro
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CommanderPro))
        Me.LabelTotalTTC = New System.Windows.Forms.Label()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.RadioButton7_10 = New System.Windows.Forms.RadioButton()
        Me.Image1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.LabelLienAlternatif = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.RadioButtonPaypal = New System.Windows.Forms.RadioButton()
        Me.RadioButtonCB = New System.Windows.Forms.RadioButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.RadioButtonUSB = New System.Windows.Forms.RadioButton()
        Me.RadioButtonTL = New System.Windows.Forms.RadioButton()
        Me.RadioButtonCD = New System.Windows.Forms.RadioButton()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.RadioButton10 = New System.Windows.Forms.RadioButton()
        Me.Image2 = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label6 = New System.Windows.Forms.Label()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.Image2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelTotalTTC
        '
        Me.LabelTotalTTC.BackColor = System.Drawing.Color.Transparent
        Me.LabelTotalTTC.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelTotalTTC.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LabelTotalTTC.ForeColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.LabelTotalTTC.Location = New System.Drawing.Point(219, 394)
        Me.LabelTotalTTC.Name = "LabelTotalTTC"
        Me.LabelTotalTTC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelTotalTTC.Size = New System.Drawing.Size(193, 21)
        Me.LabelTotalTTC.TabIndex = 16
        Me.LabelTotalTTC.Text = "Total TTC  : 49,00 €"
        Me.LabelTotalTTC.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'RadioButton1
        '
        Me.RadioButton1.AccessibleDescription = "titre"
        Me.RadioButton1.AccessibleName = "titre"
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RadioButton1.Font = New System.Drawing.Font("Verdana", 9.0!)
        Me.RadioButton1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadioButton1.Location = New System.Drawing.Point(159, 26)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(194, 18)
        Me.RadioButton1.TabIndex = 1
        Me.RadioButton1.Text = "1 PC                            39 €"
        Me.RadioButton1.UseVisualStyleBackColor = False
        '
        'RadioButton3
        '
        Me.RadioButton3.AccessibleDescription = "titre"
        Me.RadioButton3.AccessibleName = "titre"
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Checked = True
        Me.RadioButton3.Font = New System.Drawing.Font("Verdana", 9.0!)
        Me.RadioButton3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadioButton3.Location = New System.Drawing.Point(159, 55)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(194, 18)
        Me.RadioButton3.TabIndex = 2
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "2 PC                            49 €"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AccessibleDescription = "titre"
        Me.RadioButton4.AccessibleName = "titre"
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RadioButton4.Font = New System.Drawing.Font("Verdana", 9.0!)
        Me.RadioButton4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadioButton4.Location = New System.Drawing.Point(159, 87)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(194, 18)
        Me.RadioButton4.TabIndex = 3
        Me.RadioButton4.Text = "3 PC                            59 €"
        Me.RadioButton4.UseVisualStyleBackColor = False
        '
        'RadioButton5
        '
        Me.RadioButton5.AccessibleDescription = "titre"
        Me.RadioButton5.AccessibleName = "titre"
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Font = New System.Drawing.Font("Verdana", 9.0!)
        Me.RadioButton5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadioButton5.Location = New System.Drawing.Point(159, 118)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(194, 18)
        Me.RadioButton5.TabIndex = 4
        Me.RadioButton5.Text = "4 PC                            69 €"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton6
        '
        Me.RadioButton6.AccessibleDescription = "titre"
        Me.RadioButton6.AccessibleName = "titre"
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RadioButton6.Font = New System.Drawing.Font("Verdana", 9.0!)
        Me.RadioButton6.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadioButton6.Location = New System.Drawing.Point(159, 149)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(194, 18)
        Me.RadioButton6.TabIndex = 5
        Me.RadioButton6.Text = "5 PC                            79 €"
        Me.RadioButton6.UseVisualStyleBackColor = False
        '
        'RadioButton7_10
        '
        Me.RadioButton7_10.AccessibleDescription = "titre"
        Me.RadioButton7_10.AccessibleName = "titre"
        Me.RadioButton7_10.AutoSize = True
        Me.RadioButton7_10.Font = New System.Drawing.Font("Verdana", 9.0!)
        Me.RadioButton7_10.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadioButton7_10.Location = New System.Drawing.Point(159, 180)
        Me.RadioButton7_10.Name = "RadioButton7_10"
        Me.RadioButton7_10.Size = New System.Drawing.Size(194, 18)
        Me.RadioButton7_10.TabIndex = 6
        Me.RadioButton7_10.Text = "6 à 10 PC                    99 €"
        Me.RadioButton7_10.UseVisualStyleBackColor = True
        '
        'Image1
        '
        Me.Image1.AccessibleDescription = "Commander en ligne"
        Me.Image1.AccessibleName = "Commander en ligne"
        Me.Image1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Image1.Image = CType(resources.GetObject("Image1.Image"), System.Drawing.Image)
        Me.Image1.Location = New System.Drawing.Point(38, 49)
        Me.Image1.Name = "Image1"
        Me.Image1.Size = New System.Drawing.Size(238, 45)
        Me.Image1.TabIndex = 24
        Me.Image1.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.RadioButton3)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.RadioButton8)
        Me.GroupBox1.Controls.Add(Me.RadioButton4)
        Me.GroupBox1.Controls.Add(Me.RadioButton7_10)
        Me.GroupBox1.Controls.Add(Me.RadioButton5)
        Me.GroupBox1.Controls.Add(Me.RadioButton6)
        Me.GroupBox1.Controls.Add(Me.PictureBox6)
        Me.GroupBox1.Controls.Add(Me.PictureBox5)
        Me.GroupBox1.Controls.Add(Me.PictureBox4)
        Me.GroupBox1.Controls.Add(Me.PictureBox2)
        Me.GroupBox1.Controls.Add(Me.PictureBox3)
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Controls.Add(Me.PictureBox7)
        Me.GroupBox1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.SaddleBrown
        Me.GroupBox1.Location = New System.Drawing.Point(23, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(578, 253)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "1-Vous voulez utiliser le logiciel sur"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label3.Location = New System.Drawing.Point(171, 231)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(308, 16)
        Me.Label3.TabIndex = 31
        Me.Label3.Text = "(Nombre de postes illimité dans l'établissement)"
        '
        'RadioButton8
        '
        Me.RadioButton8.AccessibleDescription = "titre"
        Me.RadioButton8.AccessibleName = "titre"
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RadioButton8.Font = New System.Drawing.Font("Verdana", 9.0!)
        Me.RadioButton8.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadioButton8.Location = New System.Drawing.Point(159, 212)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(204, 18)
        Me.RadioButton8.TabIndex = 7
        Me.RadioButton8.Text = "Licence établissement 149 €"
        Me.RadioButton8.UseVisualStyleBackColor = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PictureBox6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox6.Location = New System.Drawing.Point(0, 203)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(578, 50)
        Me.PictureBox6.TabIndex = 45
        Me.PictureBox6.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.White
        Me.PictureBox5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox5.Location = New System.Drawing.Point(0, 172)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(578, 32)
        Me.PictureBox5.TabIndex = 44
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox4.Location = New System.Drawing.Point(0, 141)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(578, 32)
        Me.PictureBox4.TabIndex = 43
        Me.PictureBox4.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.White
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox2.Location = New System.Drawing.Point(0, 110)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(578, 32)
        Me.PictureBox2.TabIndex = 42
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox3.Location = New System.Drawing.Point(0, 79)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(578, 32)
        Me.PictureBox3.TabIndex = 41
        Me.PictureBox3.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Location = New System.Drawing.Point(0, 49)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(578, 32)
        Me.PictureBox1.TabIndex = 40
        Me.PictureBox1.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PictureBox7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox7.Location = New System.Drawing.Point(0, 18)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(578, 32)
        Me.PictureBox7.TabIndex = 39
        Me.PictureBox7.TabStop = False
        '
        'LabelLienAlternatif
        '
        Me.LabelLienAlternatif.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelLienAlternatif.BackColor = System.Drawing.Color.Transparent
        Me.LabelLienAlternatif.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelLienAlternatif.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLienAlternatif.ForeColor = System.Drawing.Color.DarkRed
        Me.LabelLienAlternatif.Location = New System.Drawing.Point(28, 112)
        Me.LabelLienAlternatif.Name = "LabelLienAlternatif"
        Me.LabelLienAlternatif.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelLienAlternatif.Size = New System.Drawing.Size(249, 17)
        Me.LabelLienAlternatif.TabIndex = 27
        Me.LabelLienAlternatif.Text = "Cliquez ici si la page ne s'ouvre pas"
        Me.LabelLienAlternatif.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelLienAlternatif.Visible = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label2.Font = New System.Drawing.Font("Verdana", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(20, 578)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(48, 21)
        Me.Label2.TabIndex = 29
        Me.Label2.Text = "cgv"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.LabelLienAlternatif)
        Me.GroupBox2.Controls.Add(Me.RadioButtonPaypal)
        Me.GroupBox2.Controls.Add(Me.RadioButtonCB)
        Me.GroupBox2.Controls.Add(Me.Image1)
        Me.GroupBox2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.SaddleBrown
        Me.GroupBox2.Location = New System.Drawing.Point(23, 430)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(309, 135)
        Me.GroupBox2.TabIndex = 30
        Me.GroupBox2.TabStop = False
        '
        'RadioButtonPaypal
        '
        Me.RadioButtonPaypal.AutoSize = True
        Me.RadioButtonPaypal.Font = New System.Drawing.Font("Verdana", 9.0!)
        Me.RadioButtonPaypal.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadioButtonPaypal.Location = New System.Drawing.Point(186, 19)
        Me.RadioButtonPaypal.Name = "RadioButtonPaypal"
        Me.RadioButtonPaypal.Size = New System.Drawing.Size(67, 18)
        Me.RadioButtonPaypal.TabIndex = 31
        Me.RadioButtonPaypal.Text = "Paypal"
        Me.RadioButtonPaypal.UseVisualStyleBackColor = True
        '
        'RadioButtonCB
        '
        Me.RadioButtonCB.AutoSize = True
        Me.RadioButtonCB.Checked = True
        Me.RadioButtonCB.Font = New System.Drawing.Font("Verdana", 9.0!)
        Me.RadioButtonCB.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadioButtonCB.Location = New System.Drawing.Point(38, 19)
        Me.RadioButtonCB.Name = "RadioButtonCB"
        Me.RadioButtonCB.Size = New System.Drawing.Size(118, 18)
        Me.RadioButtonCB.TabIndex = 30
        Me.RadioButtonCB.TabStop = True
        Me.RadioButtonCB.Text = "Carte Bancaire"
        Me.RadioButtonCB.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.RadioButtonUSB)
        Me.GroupBox3.Controls.Add(Me.RadioButtonTL)
        Me.GroupBox3.Controls.Add(Me.RadioButtonCD)
        Me.GroupBox3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.SaddleBrown
        Me.GroupBox3.Location = New System.Drawing.Point(23, 269)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(578, 112)
        Me.GroupBox3.TabIndex = 8
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "2-Vous souhaitez recevoir le logiciel"
        '
        'RadioButtonUSB
        '
        Me.RadioButtonUSB.AccessibleDescription = "titre"
        Me.RadioButtonUSB.AccessibleName = "titre"
        Me.RadioButtonUSB.AutoSize = True
        Me.RadioButtonUSB.Font = New System.Drawing.Font("Verdana", 9.0!)
        Me.RadioButtonUSB.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadioButtonUSB.Location = New System.Drawing.Point(158, 80)
        Me.RadioButtonUSB.Name = "RadioButtonUSB"
        Me.RadioButtonUSB.Size = New System.Drawing.Size(184, 18)
        Me.RadioButtonUSB.TabIndex = 10
        Me.RadioButtonUSB.Text = "Sur clé USB (+ 5,90 euro)"
        Me.RadioButtonUSB.UseVisualStyleBackColor = True
        '
        'RadioButtonTL
        '
        Me.RadioButtonTL.AccessibleDescription = "titre"
        Me.RadioButtonTL.AccessibleName = "titre"
        Me.RadioButtonTL.AutoSize = True
        Me.RadioButtonTL.Checked = True
        Me.RadioButtonTL.Font = New System.Drawing.Font("Verdana", 9.0!)
        Me.RadioButtonTL.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadioButtonTL.Location = New System.Drawing.Point(158, 26)
        Me.RadioButtonTL.Name = "RadioButtonTL"
        Me.RadioButtonTL.Size = New System.Drawing.Size(284, 18)
        Me.RadioButtonTL.TabIndex = 8
        Me.RadioButtonTL.TabStop = True
        Me.RadioButtonTL.Text = "Par téléchargement (pas de supplément)"
        Me.RadioButtonTL.UseVisualStyleBackColor = True
        '
        'RadioButtonCD
        '
        Me.RadioButtonCD.AccessibleDescription = "titre"
        Me.RadioButtonCD.AccessibleName = "titre"
        Me.RadioButtonCD.AutoSize = True
        Me.RadioButtonCD.Font = New System.Drawing.Font("Verdana", 9.0!)
        Me.RadioButtonCD.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadioButtonCD.Location = New System.Drawing.Point(158, 53)
        Me.RadioButtonCD.Name = "RadioButtonCD"
        Me.RadioButtonCD.Size = New System.Drawing.Size(188, 18)
        Me.RadioButtonCD.TabIndex = 9
        Me.RadioButtonCD.Text = "Sur CD ROM (+ 5,90 euro)"
        Me.RadioButtonCD.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.RadioButton10)
        Me.GroupBox4.Controls.Add(Me.Image2)
        Me.GroupBox4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.SaddleBrown
        Me.GroupBox4.Location = New System.Drawing.Point(343, 430)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(258, 135)
        Me.GroupBox4.TabIndex = 34
        Me.GroupBox4.TabStop = False
        '
        'RadioButton10
        '
        Me.RadioButton10.AutoSize = True
        Me.RadioButton10.Font = New System.Drawing.Font("Verdana", 9.0!)
        Me.RadioButton10.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadioButton10.Location = New System.Drawing.Point(5, 21)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(233, 18)
        Me.RadioButton10.TabIndex = 30
        Me.RadioButton10.Text = "par courrier (chèque, virement...)"
        Me.RadioButton10.UseVisualStyleBackColor = True
        '
        'Image2
        '
        Me.Image2.AccessibleDescription = "Commander par courrier"
        Me.Image2.AccessibleName = "Commander par courrier"
        Me.Image2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Image2.Image = CType(resources.GetObject("Image2.Image"), System.Drawing.Image)
        Me.Image2.Location = New System.Drawing.Point(99, 55)
        Me.Image2.Name = "Image2"
        Me.Image2.Size = New System.Drawing.Size(72, 64)
        Me.Image2.TabIndex = 26
        Me.Image2.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label4.Location = New System.Drawing.Point(28, 419)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(255, 14)
        Me.Label4.TabIndex = 39
        Me.Label4.Text = "3-Choisissez votre mode de paiement"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Verdana", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(492, 579)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(111, 17)
        Me.Label1.TabIndex = 42
        Me.Label1.Text = "vie privée"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Label1, resources.GetString("Label1.ToolTip"))
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(146, 578)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(328, 21)
        Me.Label5.TabIndex = 43
        Me.Label5.Text = "Licence définitive, pas d'abonnement"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 15000
        Me.ToolTip1.InitialDelay = 50
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = 100
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(80, 96)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(128, 14)
        Me.Label6.TabIndex = 38
        Me.Label6.Text = "Paiement sécurisé"
        '
        'CommanderPro
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(626, 617)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.LabelTotalTTC)
        Me.Controls.Add(Me.GroupBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "CommanderPro"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Commander la version complète"
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.Image2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents LabelTotalTTC As System.Windows.Forms.Label
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton7_10 As System.Windows.Forms.RadioButton
    Public WithEvents Image1 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Public WithEvents LabelLienAlternatif As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Public WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonTL As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonCD As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Public WithEvents Image2 As System.Windows.Forms.PictureBox
    Friend WithEvents RadioButtonPaypal As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonCB As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents RadioButtonUSB As System.Windows.Forms.RadioButton
    Friend WithEvents Label6 As System.Windows.Forms.Label
End Class
