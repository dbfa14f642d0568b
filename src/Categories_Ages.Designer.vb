<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Categories_Ages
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Categories_Ages))
        Me.TextBoxCat1 = New System.Windows.Forms.TextBox()
        Me.TextAgeMini1 = New System.Windows.Forms.TextBox()
        Me.TextAgeMaxi1 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextAgeMaxi2 = New System.Windows.Forms.TextBox()
        Me.TextAgeMini2 = New System.Windows.Forms.TextBox()
        Me.TextBoxCat2 = New System.Windows.Forms.TextBox()
        Me.TextAgeMaxi3 = New System.Windows.Forms.TextBox()
        Me.TextAgeMini3 = New System.Windows.Forms.TextBox()
        Me.TextBoxCat3 = New System.Windows.Forms.TextBox()
        Me.TextAgeMaxi6 = New System.Windows.Forms.TextBox()
        Me.TextAgeMini6 = New System.Windows.Forms.TextBox()
        Me.TextBoxCat6 = New System.Windows.Forms.TextBox()
        Me.TextAgeMaxi5 = New System.Windows.Forms.TextBox()
        Me.TextAgeMini5 = New System.Windows.Forms.TextBox()
        Me.TextBoxCat5 = New System.Windows.Forms.TextBox()
        Me.TextAgeMaxi4 = New System.Windows.Forms.TextBox()
        Me.TextAgeMini4 = New System.Windows.Forms.TextBox()
        Me.TextBoxCat4 = New System.Windows.Forms.TextBox()
        Me.TextAgeMaxi9 = New System.Windows.Forms.TextBox()
        Me.TextAgeMini9 = New System.Windows.Forms.TextBox()
        Me.TextBoxCat9 = New System.Windows.Forms.TextBox()
        Me.TextAgeMaxi8 = New System.Windows.Forms.TextBox()
        Me.TextAgeMini8 = New System.Windows.Forms.TextBox()
        Me.TextBoxCat8 = New System.Windows.Forms.TextBox()
        Me.TextAgeMaxi7 = New System.Windows.Forms.TextBox()
        Me.TextAgeMini7 = New System.Windows.Forms.TextBox()
        Me.TextBoxCat7 = New System.Windows.Forms.TextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextAgeMaxi12 = New System.Windows.Forms.TextBox()
        Me.TextAgeMini12 = New System.Windows.Forms.TextBox()
        Me.TextBoxCat12 = New System.Windows.Forms.TextBox()
        Me.TextAgeMaxi11 = New System.Windows.Forms.TextBox()
        Me.TextAgeMini11 = New System.Windows.Forms.TextBox()
        Me.TextBoxCat11 = New System.Windows.Forms.TextBox()
        Me.TextAgeMaxi10 = New System.Windows.Forms.TextBox()
        Me.TextAgeMini10 = New System.Windows.Forms.TextBox()
        Me.TextBoxCat10 = New System.Windows.Forms.TextBox()
        Me.TextAgeMaxi14 = New System.Windows.Forms.TextBox()
        Me.TextAgeMini14 = New System.Windows.Forms.TextBox()
        Me.TextBoxCat14 = New System.Windows.Forms.TextBox()
        Me.TextAgeMaxi13 = New System.Windows.Forms.TextBox()
        Me.TextAgeMini13 = New System.Windows.Forms.TextBox()
        Me.TextBoxCat13 = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Jour = New System.Windows.Forms.NumericUpDown()
        Me.Mois = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        CType(Me.Jour, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextBoxCat1
        '
        Me.TextBoxCat1.AccessibleDescription = ""
        Me.TextBoxCat1.AccessibleName = ""
        Me.TextBoxCat1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxCat1.Location = New System.Drawing.Point(33, 40)
        Me.TextBoxCat1.MaxLength = 50
        Me.TextBoxCat1.Name = "TextBoxCat1"
        Me.TextBoxCat1.Size = New System.Drawing.Size(153, 22)
        Me.TextBoxCat1.TabIndex = 1
        Me.TextBoxCat1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextAgeMini1
        '
        Me.TextAgeMini1.AccessibleDescription = ""
        Me.TextAgeMini1.AccessibleName = ""
        Me.TextAgeMini1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextAgeMini1.Location = New System.Drawing.Point(235, 40)
        Me.TextAgeMini1.MaxLength = 16
        Me.TextAgeMini1.Name = "TextAgeMini1"
        Me.TextAgeMini1.Size = New System.Drawing.Size(65, 22)
        Me.TextAgeMini1.TabIndex = 2
        Me.TextAgeMini1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextAgeMaxi1
        '
        Me.TextAgeMaxi1.AccessibleDescription = ""
        Me.TextAgeMaxi1.AccessibleName = ""
        Me.TextAgeMaxi1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextAgeMaxi1.Location = New System.Drawing.Point(383, 40)
        Me.TextAgeMaxi1.MaxLength = 16
        Me.TextAgeMaxi1.Name = "TextAgeMaxi1"
        Me.TextAgeMaxi1.Size = New System.Drawing.Size(65, 22)
        Me.TextAgeMaxi1.TabIndex = 3
        Me.TextAgeMaxi1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(222, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(92, 16)
        Me.Label3.TabIndex = 93
        Me.Label3.Text = "age mini (ans)"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Blue
        Me.Label4.Location = New System.Drawing.Point(375, 12)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(96, 16)
        Me.Label4.TabIndex = 94
        Me.Label4.Text = "age maxi (ans)"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Blue
        Me.Label5.Location = New System.Drawing.Point(30, 12)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(74, 16)
        Me.Label5.TabIndex = 95
        Me.Label5.Text = "Catégories"
        '
        'TextAgeMaxi2
        '
        Me.TextAgeMaxi2.AccessibleDescription = ""
        Me.TextAgeMaxi2.AccessibleName = ""
        Me.TextAgeMaxi2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextAgeMaxi2.Location = New System.Drawing.Point(383, 65)
        Me.TextAgeMaxi2.MaxLength = 16
        Me.TextAgeMaxi2.Name = "TextAgeMaxi2"
        Me.TextAgeMaxi2.Size = New System.Drawing.Size(65, 22)
        Me.TextAgeMaxi2.TabIndex = 6
        Me.TextAgeMaxi2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextAgeMini2
        '
        Me.TextAgeMini2.AccessibleDescription = ""
        Me.TextAgeMini2.AccessibleName = ""
        Me.TextAgeMini2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextAgeMini2.Location = New System.Drawing.Point(235, 65)
        Me.TextAgeMini2.MaxLength = 16
        Me.TextAgeMini2.Name = "TextAgeMini2"
        Me.TextAgeMini2.Size = New System.Drawing.Size(65, 22)
        Me.TextAgeMini2.TabIndex = 5
        Me.TextAgeMini2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxCat2
        '
        Me.TextBoxCat2.AccessibleDescription = ""
        Me.TextBoxCat2.AccessibleName = ""
        Me.TextBoxCat2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxCat2.Location = New System.Drawing.Point(33, 65)
        Me.TextBoxCat2.MaxLength = 50
        Me.TextBoxCat2.Name = "TextBoxCat2"
        Me.TextBoxCat2.Size = New System.Drawing.Size(153, 22)
        Me.TextBoxCat2.TabIndex = 4
        Me.TextBoxCat2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextAgeMaxi3
        '
        Me.TextAgeMaxi3.AccessibleDescription = ""
        Me.TextAgeMaxi3.AccessibleName = ""
        Me.TextAgeMaxi3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextAgeMaxi3.Location = New System.Drawing.Point(383, 90)
        Me.TextAgeMaxi3.MaxLength = 16
        Me.TextAgeMaxi3.Name = "TextAgeMaxi3"
        Me.TextAgeMaxi3.Size = New System.Drawing.Size(65, 22)
        Me.TextAgeMaxi3.TabIndex = 9
        Me.TextAgeMaxi3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextAgeMini3
        '
        Me.TextAgeMini3.AccessibleDescription = ""
        Me.TextAgeMini3.AccessibleName = ""
        Me.TextAgeMini3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextAgeMini3.Location = New System.Drawing.Point(235, 90)
        Me.TextAgeMini3.MaxLength = 16
        Me.TextAgeMini3.Name = "TextAgeMini3"
        Me.TextAgeMini3.Size = New System.Drawing.Size(65, 22)
        Me.TextAgeMini3.TabIndex = 8
        Me.TextAgeMini3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxCat3
        '
        Me.TextBoxCat3.AccessibleDescription = ""
        Me.TextBoxCat3.AccessibleName = ""
        Me.TextBoxCat3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxCat3.Location = New System.Drawing.Point(33, 90)
        Me.TextBoxCat3.MaxLength = 50
        Me.TextBoxCat3.Name = "TextBoxCat3"
        Me.TextBoxCat3.Size = New System.Drawing.Size(153, 22)
        Me.TextBoxCat3.TabIndex = 7
        Me.TextBoxCat3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextAgeMaxi6
        '
        Me.TextAgeMaxi6.AccessibleDescription = ""
        Me.TextAgeMaxi6.AccessibleName = ""
        Me.TextAgeMaxi6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextAgeMaxi6.Location = New System.Drawing.Point(383, 165)
        Me.TextAgeMaxi6.MaxLength = 16
        Me.TextAgeMaxi6.Name = "TextAgeMaxi6"
        Me.TextAgeMaxi6.Size = New System.Drawing.Size(65, 22)
        Me.TextAgeMaxi6.TabIndex = 18
        Me.TextAgeMaxi6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextAgeMini6
        '
        Me.TextAgeMini6.AccessibleDescription = ""
        Me.TextAgeMini6.AccessibleName = ""
        Me.TextAgeMini6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextAgeMini6.Location = New System.Drawing.Point(235, 165)
        Me.TextAgeMini6.MaxLength = 16
        Me.TextAgeMini6.Name = "TextAgeMini6"
        Me.TextAgeMini6.Size = New System.Drawing.Size(65, 22)
        Me.TextAgeMini6.TabIndex = 17
        Me.TextAgeMini6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxCat6
        '
        Me.TextBoxCat6.AccessibleDescription = ""
        Me.TextBoxCat6.AccessibleName = ""
        Me.TextBoxCat6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxCat6.Location = New System.Drawing.Point(33, 165)
        Me.TextBoxCat6.MaxLength = 50
        Me.TextBoxCat6.Name = "TextBoxCat6"
        Me.TextBoxCat6.Size = New System.Drawing.Size(153, 22)
        Me.TextBoxCat6.TabIndex = 16
        Me.TextBoxCat6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextAgeMaxi5
        '
        Me.TextAgeMaxi5.AccessibleDescription = ""
        Me.TextAgeMaxi5.AccessibleName = ""
        Me.TextAgeMaxi5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextAgeMaxi5.Location = New System.Drawing.Point(383, 140)
        Me.TextAgeMaxi5.MaxLength = 16
        Me.TextAgeMaxi5.Name = "TextAgeMaxi5"
        Me.TextAgeMaxi5.Size = New System.Drawing.Size(65, 22)
        Me.TextAgeMaxi5.TabIndex = 15
        Me.TextAgeMaxi5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextAgeMini5
        '
        Me.TextAgeMini5.AccessibleDescription = ""
        Me.TextAgeMini5.AccessibleName = ""
        Me.TextAgeMini5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextAgeMini5.Location = New System.Drawing.Point(235, 140)
        Me.TextAgeMini5.MaxLength = 16
        Me.TextAgeMini5.Name = "TextAgeMini5"
        Me.TextAgeMini5.Size = New System.Drawing.Size(65, 22)
        Me.TextAgeMini5.TabIndex = 14
        Me.TextAgeMini5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxCat5
        '
        Me.TextBoxCat5.AccessibleDescription = ""
        Me.TextBoxCat5.AccessibleName = ""
        Me.TextBoxCat5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxCat5.Location = New System.Drawing.Point(33, 140)
        Me.TextBoxCat5.MaxLength = 50
        Me.TextBoxCat5.Name = "TextBoxCat5"
        Me.TextBoxCat5.Size = New System.Drawing.Size(153, 22)
        Me.TextBoxCat5.TabIndex = 13
        Me.TextBoxCat5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextAgeMaxi4
        '
        Me.TextAgeMaxi4.AccessibleDescription = ""
        Me.TextAgeMaxi4.AccessibleName = ""
        Me.TextAgeMaxi4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextAgeMaxi4.Location = New System.Drawing.Point(383, 115)
        Me.TextAgeMaxi4.MaxLength = 16
        Me.TextAgeMaxi4.Name = "TextAgeMaxi4"
        Me.TextAgeMaxi4.Size = New System.Drawing.Size(65, 22)
        Me.TextAgeMaxi4.TabIndex = 12
        Me.TextAgeMaxi4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextAgeMini4
        '
        Me.TextAgeMini4.AccessibleDescription = ""
        Me.TextAgeMini4.AccessibleName = ""
        Me.TextAgeMini4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextAgeMini4.Location = New System.Drawing.Point(235, 115)
        Me.TextAgeMini4.MaxLength = 16
        Me.TextAgeMini4.Name = "TextAgeMini4"
        Me.TextAgeMini4.Size = New System.Drawing.Size(65, 22)
        Me.TextAgeMini4.TabIndex = 11
        Me.TextAgeMini4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxCat4
        '
        Me.TextBoxCat4.AccessibleDescription = ""
        Me.TextBoxCat4.AccessibleName = ""
        Me.TextBoxCat4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxCat4.Location = New System.Drawing.Point(33, 115)
        Me.TextBoxCat4.MaxLength = 50
        Me.TextBoxCat4.Name = "TextBoxCat4"
        Me.TextBoxCat4.Size = New System.Drawing.Size(153, 22)
        Me.TextBoxCat4.TabIndex = 10
        Me.TextBoxCat4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextAgeMaxi9
        '
        Me.TextAgeMaxi9.AccessibleDescription = ""
        Me.TextAgeMaxi9.AccessibleName = ""
        Me.TextAgeMaxi9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextAgeMaxi9.Location = New System.Drawing.Point(383, 241)
        Me.TextAgeMaxi9.MaxLength = 16
        Me.TextAgeMaxi9.Name = "TextAgeMaxi9"
        Me.TextAgeMaxi9.Size = New System.Drawing.Size(65, 22)
        Me.TextAgeMaxi9.TabIndex = 27
        Me.TextAgeMaxi9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextAgeMini9
        '
        Me.TextAgeMini9.AccessibleDescription = ""
        Me.TextAgeMini9.AccessibleName = ""
        Me.TextAgeMini9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextAgeMini9.Location = New System.Drawing.Point(235, 241)
        Me.TextAgeMini9.MaxLength = 16
        Me.TextAgeMini9.Name = "TextAgeMini9"
        Me.TextAgeMini9.Size = New System.Drawing.Size(65, 22)
        Me.TextAgeMini9.TabIndex = 26
        Me.TextAgeMini9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxCat9
        '
        Me.TextBoxCat9.AccessibleDescription = ""
        Me.TextBoxCat9.AccessibleName = ""
        Me.TextBoxCat9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxCat9.Location = New System.Drawing.Point(33, 242)
        Me.TextBoxCat9.MaxLength = 50
        Me.TextBoxCat9.Name = "TextBoxCat9"
        Me.TextBoxCat9.Size = New System.Drawing.Size(153, 22)
        Me.TextBoxCat9.TabIndex = 25
        Me.TextBoxCat9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextAgeMaxi8
        '
        Me.TextAgeMaxi8.AccessibleDescription = ""
        Me.TextAgeMaxi8.AccessibleName = ""
        Me.TextAgeMaxi8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextAgeMaxi8.Location = New System.Drawing.Point(383, 216)
        Me.TextAgeMaxi8.MaxLength = 16
        Me.TextAgeMaxi8.Name = "TextAgeMaxi8"
        Me.TextAgeMaxi8.Size = New System.Drawing.Size(65, 22)
        Me.TextAgeMaxi8.TabIndex = 24
        Me.TextAgeMaxi8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextAgeMini8
        '
        Me.TextAgeMini8.AccessibleDescription = ""
        Me.TextAgeMini8.AccessibleName = ""
        Me.TextAgeMini8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextAgeMini8.Location = New System.Drawing.Point(235, 216)
        Me.TextAgeMini8.MaxLength = 16
        Me.TextAgeMini8.Name = "TextAgeMini8"
        Me.TextAgeMini8.Size = New System.Drawing.Size(65, 22)
        Me.TextAgeMini8.TabIndex = 23
        Me.TextAgeMini8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxCat8
        '
        Me.TextBoxCat8.AccessibleDescription = ""
        Me.TextBoxCat8.AccessibleName = ""
        Me.TextBoxCat8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxCat8.Location = New System.Drawing.Point(33, 216)
        Me.TextBoxCat8.MaxLength = 50
        Me.TextBoxCat8.Name = "TextBoxCat8"
        Me.TextBoxCat8.Size = New System.Drawing.Size(153, 22)
        Me.TextBoxCat8.TabIndex = 22
        Me.TextBoxCat8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextAgeMaxi7
        '
        Me.TextAgeMaxi7.AccessibleDescription = ""
        Me.TextAgeMaxi7.AccessibleName = ""
        Me.TextAgeMaxi7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextAgeMaxi7.Location = New System.Drawing.Point(383, 191)
        Me.TextAgeMaxi7.MaxLength = 16
        Me.TextAgeMaxi7.Name = "TextAgeMaxi7"
        Me.TextAgeMaxi7.Size = New System.Drawing.Size(65, 22)
        Me.TextAgeMaxi7.TabIndex = 21
        Me.TextAgeMaxi7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextAgeMini7
        '
        Me.TextAgeMini7.AccessibleDescription = ""
        Me.TextAgeMini7.AccessibleName = ""
        Me.TextAgeMini7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextAgeMini7.Location = New System.Drawing.Point(235, 191)
        Me.TextAgeMini7.MaxLength = 16
        Me.TextAgeMini7.Name = "TextAgeMini7"
        Me.TextAgeMini7.Size = New System.Drawing.Size(65, 22)
        Me.TextAgeMini7.TabIndex = 20
        Me.TextAgeMini7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxCat7
        '
        Me.TextBoxCat7.AccessibleDescription = ""
        Me.TextBoxCat7.AccessibleName = ""
        Me.TextBoxCat7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxCat7.Location = New System.Drawing.Point(33, 191)
        Me.TextBoxCat7.MaxLength = 50
        Me.TextBoxCat7.Name = "TextBoxCat7"
        Me.TextBoxCat7.Size = New System.Drawing.Size(153, 22)
        Me.TextBoxCat7.TabIndex = 19
        Me.TextBoxCat7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button4
        '
        Me.Button4.AccessibleDescription = "Appliquer"
        Me.Button4.AccessibleName = "Appliquer"
        Me.Button4.BackgroundImage = CType(resources.GetObject("Button4.BackgroundImage"), System.Drawing.Image)
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button4.Location = New System.Drawing.Point(33, 453)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(153, 38)
        Me.Button4.TabIndex = 45
        Me.Button4.Text = "Enregistrer"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.AccessibleDescription = "Annuler"
        Me.Button1.AccessibleName = "Annuler"
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button1.Location = New System.Drawing.Point(300, 453)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(148, 38)
        Me.Button1.TabIndex = 46
        Me.Button1.Text = "Annuler"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TextAgeMaxi12
        '
        Me.TextAgeMaxi12.AccessibleDescription = ""
        Me.TextAgeMaxi12.AccessibleName = ""
        Me.TextAgeMaxi12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextAgeMaxi12.Location = New System.Drawing.Point(383, 316)
        Me.TextAgeMaxi12.MaxLength = 16
        Me.TextAgeMaxi12.Name = "TextAgeMaxi12"
        Me.TextAgeMaxi12.Size = New System.Drawing.Size(65, 22)
        Me.TextAgeMaxi12.TabIndex = 36
        Me.TextAgeMaxi12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextAgeMini12
        '
        Me.TextAgeMini12.AccessibleDescription = ""
        Me.TextAgeMini12.AccessibleName = ""
        Me.TextAgeMini12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextAgeMini12.Location = New System.Drawing.Point(235, 316)
        Me.TextAgeMini12.MaxLength = 16
        Me.TextAgeMini12.Name = "TextAgeMini12"
        Me.TextAgeMini12.Size = New System.Drawing.Size(65, 22)
        Me.TextAgeMini12.TabIndex = 35
        Me.TextAgeMini12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxCat12
        '
        Me.TextBoxCat12.AccessibleDescription = ""
        Me.TextBoxCat12.AccessibleName = ""
        Me.TextBoxCat12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxCat12.Location = New System.Drawing.Point(33, 316)
        Me.TextBoxCat12.MaxLength = 50
        Me.TextBoxCat12.Name = "TextBoxCat12"
        Me.TextBoxCat12.Size = New System.Drawing.Size(153, 22)
        Me.TextBoxCat12.TabIndex = 34
        Me.TextBoxCat12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextAgeMaxi11
        '
        Me.TextAgeMaxi11.AccessibleDescription = ""
        Me.TextAgeMaxi11.AccessibleName = ""
        Me.TextAgeMaxi11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextAgeMaxi11.Location = New System.Drawing.Point(383, 291)
        Me.TextAgeMaxi11.MaxLength = 16
        Me.TextAgeMaxi11.Name = "TextAgeMaxi11"
        Me.TextAgeMaxi11.Size = New System.Drawing.Size(65, 22)
        Me.TextAgeMaxi11.TabIndex = 33
        Me.TextAgeMaxi11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextAgeMini11
        '
        Me.TextAgeMini11.AccessibleDescription = ""
        Me.TextAgeMini11.AccessibleName = ""
        Me.TextAgeMini11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextAgeMini11.Location = New System.Drawing.Point(235, 291)
        Me.TextAgeMini11.MaxLength = 16
        Me.TextAgeMini11.Name = "TextAgeMini11"
        Me.TextAgeMini11.Size = New System.Drawing.Size(65, 22)
        Me.TextAgeMini11.TabIndex = 32
        Me.TextAgeMini11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxCat11
        '
        Me.TextBoxCat11.AccessibleDescription = ""
        Me.TextBoxCat11.AccessibleName = ""
        Me.TextBoxCat11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxCat11.Location = New System.Drawing.Point(33, 291)
        Me.TextBoxCat11.MaxLength = 50
        Me.TextBoxCat11.Name = "TextBoxCat11"
        Me.TextBoxCat11.Size = New System.Drawing.Size(153, 22)
        Me.TextBoxCat11.TabIndex = 31
        Me.TextBoxCat11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextAgeMaxi10
        '
        Me.TextAgeMaxi10.AccessibleDescription = ""
        Me.TextAgeMaxi10.AccessibleName = ""
        Me.TextAgeMaxi10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextAgeMaxi10.Location = New System.Drawing.Point(383, 266)
        Me.TextAgeMaxi10.MaxLength = 16
        Me.TextAgeMaxi10.Name = "TextAgeMaxi10"
        Me.TextAgeMaxi10.Size = New System.Drawing.Size(65, 22)
        Me.TextAgeMaxi10.TabIndex = 30
        Me.TextAgeMaxi10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextAgeMini10
        '
        Me.TextAgeMini10.AccessibleDescription = ""
        Me.TextAgeMini10.AccessibleName = ""
        Me.TextAgeMini10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextAgeMini10.Location = New System.Drawing.Point(235, 266)
        Me.TextAgeMini10.MaxLength = 16
        Me.TextAgeMini10.Name = "TextAgeMini10"
        Me.TextAgeMini10.Size = New System.Drawing.Size(65, 22)
        Me.TextAgeMini10.TabIndex = 29
        Me.TextAgeMini10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxCat10
        '
        Me.TextBoxCat10.AccessibleDescription = ""
        Me.TextBoxCat10.AccessibleName = ""
        Me.TextBoxCat10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxCat10.Location = New System.Drawing.Point(33, 266)
        Me.TextBoxCat10.MaxLength = 50
        Me.TextBoxCat10.Name = "TextBoxCat10"
        Me.TextBoxCat10.Size = New System.Drawing.Size(153, 22)
        Me.TextBoxCat10.TabIndex = 28
        Me.TextBoxCat10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextAgeMaxi14
        '
        Me.TextAgeMaxi14.AccessibleDescription = ""
        Me.TextAgeMaxi14.AccessibleName = ""
        Me.TextAgeMaxi14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextAgeMaxi14.Location = New System.Drawing.Point(383, 366)
        Me.TextAgeMaxi14.MaxLength = 16
        Me.TextAgeMaxi14.Name = "TextAgeMaxi14"
        Me.TextAgeMaxi14.Size = New System.Drawing.Size(65, 22)
        Me.TextAgeMaxi14.TabIndex = 42
        Me.TextAgeMaxi14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextAgeMini14
        '
        Me.TextAgeMini14.AccessibleDescription = ""
        Me.TextAgeMini14.AccessibleName = ""
        Me.TextAgeMini14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextAgeMini14.Location = New System.Drawing.Point(235, 366)
        Me.TextAgeMini14.MaxLength = 16
        Me.TextAgeMini14.Name = "TextAgeMini14"
        Me.TextAgeMini14.Size = New System.Drawing.Size(65, 22)
        Me.TextAgeMini14.TabIndex = 41
        Me.TextAgeMini14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxCat14
        '
        Me.TextBoxCat14.AccessibleDescription = ""
        Me.TextBoxCat14.AccessibleName = ""
        Me.TextBoxCat14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxCat14.Location = New System.Drawing.Point(33, 366)
        Me.TextBoxCat14.MaxLength = 50
        Me.TextBoxCat14.Name = "TextBoxCat14"
        Me.TextBoxCat14.Size = New System.Drawing.Size(153, 22)
        Me.TextBoxCat14.TabIndex = 40
        Me.TextBoxCat14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextAgeMaxi13
        '
        Me.TextAgeMaxi13.AccessibleDescription = ""
        Me.TextAgeMaxi13.AccessibleName = ""
        Me.TextAgeMaxi13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextAgeMaxi13.Location = New System.Drawing.Point(383, 341)
        Me.TextAgeMaxi13.MaxLength = 16
        Me.TextAgeMaxi13.Name = "TextAgeMaxi13"
        Me.TextAgeMaxi13.Size = New System.Drawing.Size(65, 22)
        Me.TextAgeMaxi13.TabIndex = 39
        Me.TextAgeMaxi13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextAgeMini13
        '
        Me.TextAgeMini13.AccessibleDescription = ""
        Me.TextAgeMini13.AccessibleName = ""
        Me.TextAgeMini13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextAgeMini13.Location = New System.Drawing.Point(235, 341)
        Me.TextAgeMini13.MaxLength = 16
        Me.TextAgeMini13.Name = "TextAgeMini13"
        Me.TextAgeMini13.Size = New System.Drawing.Size(65, 22)
        Me.TextAgeMini13.TabIndex = 38
        Me.TextAgeMini13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxCat13
        '
        Me.TextBoxCat13.AccessibleDescription = ""
        Me.TextBoxCat13.AccessibleName = ""
        Me.TextBoxCat13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxCat13.Location = New System.Drawing.Point(33, 341)
        Me.TextBoxCat13.MaxLength = 50
        Me.TextBoxCat13.Name = "TextBoxCat13"
        Me.TextBoxCat13.Size = New System.Drawing.Size(153, 22)
        Me.TextBoxCat13.TabIndex = 37
        Me.TextBoxCat13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Blue
        Me.Label32.Location = New System.Drawing.Point(25, 15)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(184, 16)
        Me.Label32.TabIndex = 163
        Me.Label32.Text = "Changement de catégorie au "
        '
        'Jour
        '
        Me.Jour.ForeColor = System.Drawing.Color.Blue
        Me.Jour.Location = New System.Drawing.Point(225, 14)
        Me.Jour.Maximum = New Decimal(New Integer() {31, 0, 0, 0})
        Me.Jour.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Jour.Name = "Jour"
        Me.Jour.Size = New System.Drawing.Size(35, 20)
        Me.Jour.TabIndex = 43
        Me.Jour.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Mois
        '
        Me.Mois.AccessibleDescription = "Mois"
        Me.Mois.AccessibleName = "Mois"
        Me.Mois.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Mois.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Mois.DisplayMember = "Nom"
        Me.Mois.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mois.ForeColor = System.Drawing.Color.Blue
        Me.Mois.FormattingEnabled = True
        Me.Mois.Items.AddRange(New Object() {"Janvier", "Février", "Mars", "Avril", "Mai", "Juin", "Juillet", "Août", "Septembre", "Octobre", "Novembre", "Décembre"})
        Me.Mois.Location = New System.Drawing.Point(300, 412)
        Me.Mois.Name = "Mois"
        Me.Mois.Size = New System.Drawing.Size(142, 23)
        Me.Mois.TabIndex = 44
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Jour)
        Me.GroupBox1.Controls.Add(Me.Label32)
        Me.GroupBox1.Location = New System.Drawing.Point(33, 400)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(415, 42)
        Me.GroupBox1.TabIndex = 43
        Me.GroupBox1.TabStop = False
        '
        'Categories_Ages
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LemonChiffon
        Me.ClientSize = New System.Drawing.Size(484, 498)
        Me.Controls.Add(Me.Mois)
        Me.Controls.Add(Me.TextAgeMaxi14)
        Me.Controls.Add(Me.TextAgeMini14)
        Me.Controls.Add(Me.TextBoxCat14)
        Me.Controls.Add(Me.TextAgeMaxi13)
        Me.Controls.Add(Me.TextAgeMini13)
        Me.Controls.Add(Me.TextBoxCat13)
        Me.Controls.Add(Me.TextAgeMaxi12)
        Me.Controls.Add(Me.TextAgeMini12)
        Me.Controls.Add(Me.TextBoxCat12)
        Me.Controls.Add(Me.TextAgeMaxi11)
        Me.Controls.Add(Me.TextAgeMini11)
        Me.Controls.Add(Me.TextBoxCat11)
        Me.Controls.Add(Me.TextAgeMaxi10)
        Me.Controls.Add(Me.TextAgeMini10)
        Me.Controls.Add(Me.TextBoxCat10)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.TextAgeMaxi9)
        Me.Controls.Add(Me.TextAgeMini9)
        Me.Controls.Add(Me.TextBoxCat9)
        Me.Controls.Add(Me.TextAgeMaxi8)
        Me.Controls.Add(Me.TextAgeMini8)
        Me.Controls.Add(Me.TextBoxCat8)
        Me.Controls.Add(Me.TextAgeMaxi7)
        Me.Controls.Add(Me.TextAgeMini7)
        Me.Controls.Add(Me.TextBoxCat7)
        Me.Controls.Add(Me.TextAgeMaxi6)
        Me.Controls.Add(Me.TextAgeMini6)
        Me.Controls.Add(Me.TextBoxCat6)
        Me.Controls.Add(Me.TextAgeMaxi5)
        Me.Controls.Add(Me.TextAgeMini5)
        Me.Controls.Add(Me.TextBoxCat5)
        Me.Controls.Add(Me.TextAgeMaxi4)
        Me.Controls.Add(Me.TextAgeMini4)
        Me.Controls.Add(Me.TextBoxCat4)
        Me.Controls.Add(Me.TextAgeMaxi3)
        Me.Controls.Add(Me.TextAgeMini3)
        Me.Controls.Add(Me.TextBoxCat3)
        Me.Controls.Add(Me.TextAgeMaxi2)
        Me.Controls.Add(Me.TextAgeMini2)
        Me.Controls.Add(Me.TextBoxCat2)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextAgeMaxi1)
        Me.Controls.Add(Me.TextAgeMini1)
        Me.Controls.Add(Me.TextBoxCat1)
        Me.Controls.Add(Me.GroupBox1)
        Me.ForeColor = System.Drawing.Color.Blue
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Categories_Ages"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Gestion des catégories [applicable à toutes les courses]"
        CType(Me.Jour, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBoxCat1 As System.Windows.Forms.TextBox
    Friend WithEvents TextAgeMini1 As System.Windows.Forms.TextBox
    Friend WithEvents TextAgeMaxi1 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextAgeMaxi2 As System.Windows.Forms.TextBox
    Friend WithEvents TextAgeMini2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxCat2 As System.Windows.Forms.TextBox
    Friend WithEvents TextAgeMaxi3 As System.Windows.Forms.TextBox
    Friend WithEvents TextAgeMini3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxCat3 As System.Windows.Forms.TextBox
    Friend WithEvents TextAgeMaxi6 As System.Windows.Forms.TextBox
    Friend WithEvents TextAgeMini6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxCat6 As System.Windows.Forms.TextBox
    Friend WithEvents TextAgeMaxi5 As System.Windows.Forms.TextBox
    Friend WithEvents TextAgeMini5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxCat5 As System.Windows.Forms.TextBox
    Friend WithEvents TextAgeMaxi4 As System.Windows.Forms.TextBox
    Friend WithEvents TextAgeMini4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxCat4 As System.Windows.Forms.TextBox
    Friend WithEvents TextAgeMaxi9 As System.Windows.Forms.TextBox
    Friend WithEvents TextAgeMini9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxCat9 As System.Windows.Forms.TextBox
    Friend WithEvents TextAgeMaxi8 As System.Windows.Forms.TextBox
    Friend WithEvents TextAgeMini8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxCat8 As System.Windows.Forms.TextBox
    Friend WithEvents TextAgeMaxi7 As System.Windows.Forms.TextBox
    Friend WithEvents TextAgeMini7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxCat7 As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextAgeMaxi12 As System.Windows.Forms.TextBox
    Friend WithEvents TextAgeMini12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxCat12 As System.Windows.Forms.TextBox
    Friend WithEvents TextAgeMaxi11 As System.Windows.Forms.TextBox
    Friend WithEvents TextAgeMini11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxCat11 As System.Windows.Forms.TextBox
    Friend WithEvents TextAgeMaxi10 As System.Windows.Forms.TextBox
    Friend WithEvents TextAgeMini10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxCat10 As System.Windows.Forms.TextBox
    Friend WithEvents TextAgeMaxi14 As System.Windows.Forms.TextBox
    Friend WithEvents TextAgeMini14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxCat14 As System.Windows.Forms.TextBox
    Friend WithEvents TextAgeMaxi13 As System.Windows.Forms.TextBox
    Friend WithEvents TextAgeMini13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxCat13 As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Jour As System.Windows.Forms.NumericUpDown
    Friend WithEvents Mois As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
End Class
