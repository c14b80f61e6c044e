Partial Public Class Sudoko
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Sudoko))
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Font10 = New System.Windows.Forms.Label
        Me.btnBeispiel = New System.Windows.Forms.Button
        Me.Font20 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Rahmen = New System.Windows.Forms.Panel
        Me.LinieS5 = New System.Windows.Forms.Panel
        Me.LinieS9 = New System.Windows.Forms.Panel
        Me.LinieS8 = New System.Windows.Forms.Panel
        Me.LinieS7 = New System.Windows.Forms.Panel
        Me.LinieS6 = New System.Windows.Forms.Panel
        Me.LinieS4 = New System.Windows.Forms.Panel
        Me.LinieS3 = New System.Windows.Forms.Panel
        Me.LinieS2 = New System.Windows.Forms.Panel
        Me.LinieS1 = New System.Windows.Forms.Panel
        Me.LinieZ5 = New System.Windows.Forms.Panel
        Me.LinieZ9 = New System.Windows.Forms.Panel
        Me.LinieZ8 = New System.Windows.Forms.Panel
        Me.LinieZ7 = New System.Windows.Forms.Panel
        Me.LinieZ6 = New System.Windows.Forms.Panel
        Me.LinieZ4 = New System.Windows.Forms.Panel
        Me.LinieZ3 = New System.Windows.Forms.Panel
        Me.LinieZ2 = New System.Windows.Forms.Panel
        Me.LinieZ1 = New System.Windows.Forms.Panel
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.r9s8 = New System.Windows.Forms.TextBox
        Me.r9s9 = New System.Windows.Forms.TextBox
        Me.r9s7 = New System.Windows.Forms.TextBox
        Me.r8s8 = New System.Windows.Forms.TextBox
        Me.r8s9 = New System.Windows.Forms.TextBox
        Me.r8s7 = New System.Windows.Forms.TextBox
        Me.r7s8 = New System.Windows.Forms.TextBox
        Me.r7s9 = New System.Windows.Forms.TextBox
        Me.r7s7 = New System.Windows.Forms.TextBox
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.r9s5 = New System.Windows.Forms.TextBox
        Me.r9s6 = New System.Windows.Forms.TextBox
        Me.r9s4 = New System.Windows.Forms.TextBox
        Me.r8s5 = New System.Windows.Forms.TextBox
        Me.r8s6 = New System.Windows.Forms.TextBox
        Me.r8s4 = New System.Windows.Forms.TextBox
        Me.r7s5 = New System.Windows.Forms.TextBox
        Me.r7s6 = New System.Windows.Forms.TextBox
        Me.r7s4 = New System.Windows.Forms.TextBox
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.r9s2 = New System.Windows.Forms.TextBox
        Me.r9s3 = New System.Windows.Forms.TextBox
        Me.r9s1 = New System.Windows.Forms.TextBox
        Me.r8s2 = New System.Windows.Forms.TextBox
        Me.r8s3 = New System.Windows.Forms.TextBox
        Me.r8s1 = New System.Windows.Forms.TextBox
        Me.r7s2 = New System.Windows.Forms.TextBox
        Me.r7s3 = New System.Windows.Forms.TextBox
        Me.r7s1 = New System.Windows.Forms.TextBox
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.r6s8 = New System.Windows.Forms.TextBox
        Me.r6s9 = New System.Windows.Forms.TextBox
        Me.r6s7 = New System.Windows.Forms.TextBox
        Me.r5s8 = New System.Windows.Forms.TextBox
        Me.r5s9 = New System.Windows.Forms.TextBox
        Me.r5s7 = New System.Windows.Forms.TextBox
        Me.r4s8 = New System.Windows.Forms.TextBox
        Me.r4s9 = New System.Windows.Forms.TextBox
        Me.r4s7 = New System.Windows.Forms.TextBox
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.r6s5 = New System.Windows.Forms.TextBox
        Me.r6s6 = New System.Windows.Forms.TextBox
        Me.r6s4 = New System.Windows.Forms.TextBox
        Me.r5s5 = New System.Windows.Forms.TextBox
        Me.r5s6 = New System.Windows.Forms.TextBox
        Me.r5s4 = New System.Windows.Forms.TextBox
        Me.r4s5 = New System.Windows.Forms.TextBox
        Me.r4s6 = New System.Windows.Forms.TextBox
        Me.r4s4 = New System.Windows.Forms.TextBox
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.r6s2 = New System.Windows.Forms.TextBox
        Me.r6s3 = New System.Windows.Forms.TextBox
        Me.r6s1 = New System.Windows.Forms.TextBox
        Me.r5s2 = New System.Windows.Forms.TextBox
        Me.r5s3 = New System.Windows.Forms.TextBox
        Me.r5s1 = New System.Windows.Forms.TextBox
        Me.r4s2 = New System.Windows.Forms.TextBox
        Me.r4s3 = New System.Windows.Forms.TextBox
        Me.r4s1 = New System.Windows.Forms.TextBox
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.r3s8 = New System.Windows.Forms.TextBox
        Me.r3s9 = New System.Windows.Forms.TextBox
        Me.r3s7 = New System.Windows.Forms.TextBox
        Me.r2s8 = New System.Windows.Forms.TextBox
        Me.r2s9 = New System.Windows.Forms.TextBox
        Me.r2s7 = New System.Windows.Forms.TextBox
        Me.r1s8 = New System.Windows.Forms.TextBox
        Me.r1s9 = New System.Windows.Forms.TextBox
        Me.r1s7 = New System.Windows.Forms.TextBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.r3s5 = New System.Windows.Forms.TextBox
        Me.r3s6 = New System.Windows.Forms.TextBox
        Me.r3s4 = New System.Windows.Forms.TextBox
        Me.r2s5 = New System.Windows.Forms.TextBox
        Me.r2s6 = New System.Windows.Forms.TextBox
        Me.r2s4 = New System.Windows.Forms.TextBox
        Me.r1s5 = New System.Windows.Forms.TextBox
        Me.r1s6 = New System.Windows.Forms.TextBox
        Me.r1s4 = New System.Windows.Forms.TextBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.r3s2 = New System.Windows.Forms.TextBox
        Me.r3s3 = New System.Windows.Forms.TextBox
        Me.r3s1 = New System.Windows.Forms.TextBox
        Me.r2s2 = New System.Windows.Forms.TextBox
        Me.r2s3 = New System.Windows.Forms.TextBox
        Me.r2s1 = New System.Windows.Forms.TextBox
        Me.r1s2 = New System.Windows.Forms.TextBox
        Me.r1s3 = New System.Windows.Forms.TextBox
        Me.r1s1 = New System.Windows.Forms.TextBox
        Me.btn1 = New System.Windows.Forms.Button
        Me.btn5 = New System.Windows.Forms.Button
        Me.btn4 = New System.Windows.Forms.Button
        Me.btn3 = New System.Windows.Forms.Button
        Me.btn2 = New System.Windows.Forms.Button
        Me.btn7 = New System.Windows.Forms.Button
        Me.btn8 = New System.Windows.Forms.Button
        Me.btn9 = New System.Windows.Forms.Button
        Me.btnX = New System.Windows.Forms.Button
        Me.btn6 = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.btnShowKand = New System.Windows.Forms.Button
        Me.Label7 = New System.Windows.Forms.Label
        Me.btnHideKand = New System.Windows.Forms.Button
        Me.Label8 = New System.Windows.Forms.Label
        Me.btnShowDTwin = New System.Windows.Forms.Button
        Me.btnElimDTwKand = New System.Windows.Forms.Button
        Me.Label9 = New System.Windows.Forms.Label
        Me.btnShowVTwin = New System.Windows.Forms.Button
        Me.btnElimVTwKand = New System.Windows.Forms.Button
        Me.btnFillScan = New System.Windows.Forms.Button
        Me.btnElimBZauss = New System.Windows.Forms.Button
        Me.btnShowBZauss = New System.Windows.Forms.Button
        Me.Label10 = New System.Windows.Forms.Label
        Me.btnElimBSauss = New System.Windows.Forms.Button
        Me.btnShowBSauss = New System.Windows.Forms.Button
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.btnSetScan = New System.Windows.Forms.Button
        Me.btnElimZBauss = New System.Windows.Forms.Button
        Me.btnShowZBauss = New System.Windows.Forms.Button
        Me.Label13 = New System.Windows.Forms.Label
        Me.btnElimSBauss = New System.Windows.Forms.Button
        Me.btnShowSBauss = New System.Windows.Forms.Button
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.btnShowDTriple = New System.Windows.Forms.Button
        Me.btnElimDTrpKand = New System.Windows.Forms.Button
        Me.Label16 = New System.Windows.Forms.Label
        Me.btnShowVTriple = New System.Windows.Forms.Button
        Me.btnElimVTrpKand = New System.Windows.Forms.Button
        Me.Label17 = New System.Windows.Forms.Label
        Me.btnShowDQuad = New System.Windows.Forms.Button
        Me.btnElimDQdKand = New System.Windows.Forms.Button
        Me.Label18 = New System.Windows.Forms.Label
        Me.btnShowVQuad = New System.Windows.Forms.Button
        Me.btnElimVQdKand = New System.Windows.Forms.Button
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.LLwiki = New System.Windows.Forms.LinkLabel
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.LLbleTro = New System.Windows.Forms.LinkLabel
        Me.LLahr = New System.Windows.Forms.LinkLabel
        Me.btnEnde = New System.Windows.Forms.Button
        Me.btnLeeren = New System.Windows.Forms.Button
        Me.Rahmen.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Enabled = False
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(20, 56)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(16, 18)
        Me.Label1.TabIndex = 90
        Me.Label1.Text = "1."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Enabled = False
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(36, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 18)
        Me.Label2.TabIndex = 91
        Me.Label2.Text = "Ziffern einsetzen"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Enabled = False
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(36, 76)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(144, 16)
        Me.Label3.TabIndex = 92
        Me.Label3.Text = "Feld markieren (Maus, Tab)"
        '
        'Font10
        '
        Me.Font10.Enabled = False
        Me.Font10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Font10.Location = New System.Drawing.Point(224, 444)
        Me.Font10.Name = "Font10"
        Me.Font10.Size = New System.Drawing.Size(47, 18)
        Me.Font10.TabIndex = 93
        Me.Font10.Text = "Font10"
        Me.Font10.Visible = False
        '
        'btnBeispiel
        '
        Me.btnBeispiel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBeispiel.Location = New System.Drawing.Point(708, 16)
        Me.btnBeispiel.Name = "btnBeispiel"
        Me.btnBeispiel.Size = New System.Drawing.Size(132, 28)
        Me.btnBeispiel.TabIndex = 1
        Me.btnBeispiel.Text = "Beispiel"
        '
        'Font20
        '
        Me.Font20.AutoSize = True
        Me.Font20.Enabled = False
        Me.Font20.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Font20.Location = New System.Drawing.Point(220, 460)
        Me.Font20.Name = "Font20"
        Me.Font20.Size = New System.Drawing.Size(114, 40)
        Me.Font20.TabIndex = 93
        Me.Font20.Text = "Font20"
        Me.Font20.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Enabled = False
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(36, 92)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 16)
        Me.Label4.TabIndex = 93
        Me.Label4.Text = "Ziffer eingeben"
        '
        'Rahmen
        '
        Me.Rahmen.Controls.Add(Me.LinieS5)
        Me.Rahmen.Controls.Add(Me.LinieS9)
        Me.Rahmen.Controls.Add(Me.LinieS8)
        Me.Rahmen.Controls.Add(Me.LinieS7)
        Me.Rahmen.Controls.Add(Me.LinieS6)
        Me.Rahmen.Controls.Add(Me.LinieS4)
        Me.Rahmen.Controls.Add(Me.LinieS3)
        Me.Rahmen.Controls.Add(Me.LinieS2)
        Me.Rahmen.Controls.Add(Me.LinieS1)
        Me.Rahmen.Controls.Add(Me.LinieZ5)
        Me.Rahmen.Controls.Add(Me.LinieZ9)
        Me.Rahmen.Controls.Add(Me.LinieZ8)
        Me.Rahmen.Controls.Add(Me.LinieZ7)
        Me.Rahmen.Controls.Add(Me.LinieZ6)
        Me.Rahmen.Controls.Add(Me.LinieZ4)
        Me.Rahmen.Controls.Add(Me.LinieZ3)
        Me.Rahmen.Controls.Add(Me.LinieZ2)
        Me.Rahmen.Controls.Add(Me.LinieZ1)
        Me.Rahmen.Controls.Add(Me.Panel9)
        Me.Rahmen.Controls.Add(Me.Panel8)
        Me.Rahmen.Controls.Add(Me.Panel7)
        Me.Rahmen.Controls.Add(Me.Panel6)
        Me.Rahmen.Controls.Add(Me.Panel5)
        Me.Rahmen.Controls.Add(Me.Panel4)
        Me.Rahmen.Controls.Add(Me.Panel3)
        Me.Rahmen.Controls.Add(Me.Panel2)
        Me.Rahmen.Controls.Add(Me.Panel1)
        Me.Rahmen.Location = New System.Drawing.Point(236, 56)
        Me.Rahmen.Name = "Rahmen"
        Me.Rahmen.Size = New System.Drawing.Size(380, 380)
        Me.Rahmen.TabIndex = 96
        '
        'LinieS5
        '
        Me.LinieS5.BackColor = System.Drawing.Color.Red
        Me.LinieS5.ForeColor = System.Drawing.Color.Red
        Me.LinieS5.Location = New System.Drawing.Point(189, 2)
        Me.LinieS5.Name = "LinieS5"
        Me.LinieS5.Size = New System.Drawing.Size(2, 376)
        Me.LinieS5.TabIndex = 124
        Me.LinieS5.Visible = False
        '
        'LinieS9
        '
        Me.LinieS9.BackColor = System.Drawing.Color.Red
        Me.LinieS9.ForeColor = System.Drawing.Color.Red
        Me.LinieS9.Location = New System.Drawing.Point(354, 2)
        Me.LinieS9.Name = "LinieS9"
        Me.LinieS9.Size = New System.Drawing.Size(2, 376)
        Me.LinieS9.TabIndex = 123
        Me.LinieS9.Visible = False
        '
        'LinieS8
        '
        Me.LinieS8.BackColor = System.Drawing.Color.Red
        Me.LinieS8.ForeColor = System.Drawing.Color.Red
        Me.LinieS8.Location = New System.Drawing.Point(314, 2)
        Me.LinieS8.Name = "LinieS8"
        Me.LinieS8.Size = New System.Drawing.Size(2, 376)
        Me.LinieS8.TabIndex = 122
        Me.LinieS8.Visible = False
        '
        'LinieS7
        '
        Me.LinieS7.BackColor = System.Drawing.Color.Red
        Me.LinieS7.ForeColor = System.Drawing.Color.Red
        Me.LinieS7.Location = New System.Drawing.Point(274, 2)
        Me.LinieS7.Name = "LinieS7"
        Me.LinieS7.Size = New System.Drawing.Size(2, 376)
        Me.LinieS7.TabIndex = 121
        Me.LinieS7.Visible = False
        '
        'LinieS6
        '
        Me.LinieS6.BackColor = System.Drawing.Color.Red
        Me.LinieS6.ForeColor = System.Drawing.Color.Red
        Me.LinieS6.Location = New System.Drawing.Point(230, 2)
        Me.LinieS6.Name = "LinieS6"
        Me.LinieS6.Size = New System.Drawing.Size(2, 376)
        Me.LinieS6.TabIndex = 120
        Me.LinieS6.Visible = False
        '
        'LinieS4
        '
        Me.LinieS4.BackColor = System.Drawing.Color.Red
        Me.LinieS4.ForeColor = System.Drawing.Color.Red
        Me.LinieS4.Location = New System.Drawing.Point(149, 2)
        Me.LinieS4.Name = "LinieS4"
        Me.LinieS4.Size = New System.Drawing.Size(2, 376)
        Me.LinieS4.TabIndex = 119
        Me.LinieS4.Visible = False
        '
        'LinieS3
        '
        Me.LinieS3.BackColor = System.Drawing.Color.Red
        Me.LinieS3.ForeColor = System.Drawing.Color.Red
        Me.LinieS3.Location = New System.Drawing.Point(106, 2)
        Me.LinieS3.Name = "LinieS3"
        Me.LinieS3.Size = New System.Drawing.Size(2, 376)
        Me.LinieS3.TabIndex = 118
        Me.LinieS3.Visible = False
        '
        'LinieS2
        '
        Me.LinieS2.BackColor = System.Drawing.Color.Red
        Me.LinieS2.ForeColor = System.Drawing.Color.Red
        Me.LinieS2.Location = New System.Drawing.Point(66, 2)
        Me.LinieS2.Name = "LinieS2"
        Me.LinieS2.Size = New System.Drawing.Size(2, 376)
        Me.LinieS2.TabIndex = 117
        Me.LinieS2.Visible = False
        '
        'LinieS1
        '
        Me.LinieS1.BackColor = System.Drawing.Color.Red
        Me.LinieS1.ForeColor = System.Drawing.Color.Red
        Me.LinieS1.Location = New System.Drawing.Point(25, 2)
        Me.LinieS1.Name = "LinieS1"
        Me.LinieS1.Size = New System.Drawing.Size(2, 376)
        Me.LinieS1.TabIndex = 116
        Me.LinieS1.Visible = False
        '
        'LinieZ5
        '
        Me.LinieZ5.BackColor = System.Drawing.Color.Red
        Me.LinieZ5.ForeColor = System.Drawing.Color.Red
        Me.LinieZ5.Location = New System.Drawing.Point(2, 189)
        Me.LinieZ5.Name = "LinieZ5"
        Me.LinieZ5.Size = New System.Drawing.Size(376, 2)
        Me.LinieZ5.TabIndex = 115
        Me.LinieZ5.Visible = False
        '
        'LinieZ9
        '
        Me.LinieZ9.BackColor = System.Drawing.Color.Red
        Me.LinieZ9.ForeColor = System.Drawing.Color.Red
        Me.LinieZ9.Location = New System.Drawing.Point(2, 353)
        Me.LinieZ9.Name = "LinieZ9"
        Me.LinieZ9.Size = New System.Drawing.Size(376, 2)
        Me.LinieZ9.TabIndex = 114
        Me.LinieZ9.Visible = False
        '
        'LinieZ8
        '
        Me.LinieZ8.BackColor = System.Drawing.Color.Red
        Me.LinieZ8.ForeColor = System.Drawing.Color.Red
        Me.LinieZ8.Location = New System.Drawing.Point(2, 313)
        Me.LinieZ8.Name = "LinieZ8"
        Me.LinieZ8.Size = New System.Drawing.Size(376, 2)
        Me.LinieZ8.TabIndex = 113
        Me.LinieZ8.Visible = False
        '
        'LinieZ7
        '
        Me.LinieZ7.BackColor = System.Drawing.Color.Red
        Me.LinieZ7.ForeColor = System.Drawing.Color.Red
        Me.LinieZ7.Location = New System.Drawing.Point(2, 273)
        Me.LinieZ7.Name = "LinieZ7"
        Me.LinieZ7.Size = New System.Drawing.Size(376, 2)
        Me.LinieZ7.TabIndex = 112
        Me.LinieZ7.Visible = False
        '
        'LinieZ6
        '
        Me.LinieZ6.BackColor = System.Drawing.Color.Red
        Me.LinieZ6.ForeColor = System.Drawing.Color.Red
        Me.LinieZ6.Location = New System.Drawing.Point(2, 230)
        Me.LinieZ6.Name = "LinieZ6"
        Me.LinieZ6.Size = New System.Drawing.Size(376, 2)
        Me.LinieZ6.TabIndex = 111
        Me.LinieZ6.Visible = False
        '
        'LinieZ4
        '
        Me.LinieZ4.BackColor = System.Drawing.Color.Red
        Me.LinieZ4.ForeColor = System.Drawing.Color.Red
        Me.LinieZ4.Location = New System.Drawing.Point(2, 150)
        Me.LinieZ4.Name = "LinieZ4"
        Me.LinieZ4.Size = New System.Drawing.Size(376, 2)
        Me.LinieZ4.TabIndex = 110
        Me.LinieZ4.Visible = False
        '
        'LinieZ3
        '
        Me.LinieZ3.BackColor = System.Drawing.Color.Red
        Me.LinieZ3.ForeColor = System.Drawing.Color.Red
        Me.LinieZ3.Location = New System.Drawing.Point(2, 105)
        Me.LinieZ3.Name = "LinieZ3"
        Me.LinieZ3.Size = New System.Drawing.Size(376, 2)
        Me.LinieZ3.TabIndex = 109
        Me.LinieZ3.Visible = False
        '
        'LinieZ2
        '
        Me.LinieZ2.BackColor = System.Drawing.Color.Red
        Me.LinieZ2.ForeColor = System.Drawing.Color.Red
        Me.LinieZ2.Location = New System.Drawing.Point(2, 65)
        Me.LinieZ2.Name = "LinieZ2"
        Me.LinieZ2.Size = New System.Drawing.Size(376, 2)
        Me.LinieZ2.TabIndex = 108
        Me.LinieZ2.Visible = False
        '
        'LinieZ1
        '
        Me.LinieZ1.BackColor = System.Drawing.Color.Red
        Me.LinieZ1.ForeColor = System.Drawing.Color.Red
        Me.LinieZ1.Location = New System.Drawing.Point(2, 25)
        Me.LinieZ1.Name = "LinieZ1"
        Me.LinieZ1.Size = New System.Drawing.Size(376, 2)
        Me.LinieZ1.TabIndex = 107
        Me.LinieZ1.Visible = False
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel9.Controls.Add(Me.r9s8)
        Me.Panel9.Controls.Add(Me.r9s9)
        Me.Panel9.Controls.Add(Me.r9s7)
        Me.Panel9.Controls.Add(Me.r8s8)
        Me.Panel9.Controls.Add(Me.r8s9)
        Me.Panel9.Controls.Add(Me.r8s7)
        Me.Panel9.Controls.Add(Me.r7s8)
        Me.Panel9.Controls.Add(Me.r7s9)
        Me.Panel9.Controls.Add(Me.r7s7)
        Me.Panel9.Location = New System.Drawing.Point(252, 252)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(124, 124)
        Me.Panel9.TabIndex = 105
        '
        'r9s8
        '
        Me.r9s8.AutoSize = False
        Me.r9s8.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r9s8.ForeColor = System.Drawing.Color.Red
        Me.r9s8.Location = New System.Drawing.Point(40, 80)
        Me.r9s8.Multiline = True
        Me.r9s8.Name = "r9s8"
        Me.r9s8.Size = New System.Drawing.Size(40, 40)
        Me.r9s8.TabIndex = 80
        Me.r9s8.Text = ""
        Me.r9s8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'r9s9
        '
        Me.r9s9.AutoSize = False
        Me.r9s9.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r9s9.ForeColor = System.Drawing.Color.Red
        Me.r9s9.Location = New System.Drawing.Point(80, 80)
        Me.r9s9.Multiline = True
        Me.r9s9.Name = "r9s9"
        Me.r9s9.Size = New System.Drawing.Size(40, 40)
        Me.r9s9.TabIndex = 81
        Me.r9s9.Text = ""
        Me.r9s9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'r9s7
        '
        Me.r9s7.AutoSize = False
        Me.r9s7.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r9s7.ForeColor = System.Drawing.Color.Red
        Me.r9s7.Location = New System.Drawing.Point(0, 80)
        Me.r9s7.Multiline = True
        Me.r9s7.Name = "r9s7"
        Me.r9s7.Size = New System.Drawing.Size(40, 40)
        Me.r9s7.TabIndex = 79
        Me.r9s7.Text = ""
        Me.r9s7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'r8s8
        '
        Me.r8s8.AutoSize = False
        Me.r8s8.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r8s8.ForeColor = System.Drawing.Color.Red
        Me.r8s8.Location = New System.Drawing.Point(40, 40)
        Me.r8s8.Multiline = True
        Me.r8s8.Name = "r8s8"
        Me.r8s8.Size = New System.Drawing.Size(40, 40)
        Me.r8s8.TabIndex = 77
        Me.r8s8.Text = ""
        Me.r8s8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'r8s9
        '
        Me.r8s9.AutoSize = False
        Me.r8s9.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r8s9.ForeColor = System.Drawing.Color.Red
        Me.r8s9.Location = New System.Drawing.Point(80, 40)
        Me.r8s9.Multiline = True
        Me.r8s9.Name = "r8s9"
        Me.r8s9.Size = New System.Drawing.Size(40, 40)
        Me.r8s9.TabIndex = 78
        Me.r8s9.Text = ""
        Me.r8s9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'r8s7
        '
        Me.r8s7.AutoSize = False
        Me.r8s7.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r8s7.ForeColor = System.Drawing.Color.Red
        Me.r8s7.Location = New System.Drawing.Point(0, 40)
        Me.r8s7.Multiline = True
        Me.r8s7.Name = "r8s7"
        Me.r8s7.Size = New System.Drawing.Size(40, 40)
        Me.r8s7.TabIndex = 76
        Me.r8s7.Text = ""
        Me.r8s7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'r7s8
        '
        Me.r7s8.AutoSize = False
        Me.r7s8.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r7s8.ForeColor = System.Drawing.Color.Red
        Me.r7s8.Location = New System.Drawing.Point(40, 0)
        Me.r7s8.Multiline = True
        Me.r7s8.Name = "r7s8"
        Me.r7s8.Size = New System.Drawing.Size(40, 40)
        Me.r7s8.TabIndex = 74
        Me.r7s8.Text = ""
        Me.r7s8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'r7s9
        '
        Me.r7s9.AutoSize = False
        Me.r7s9.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r7s9.ForeColor = System.Drawing.Color.Red
        Me.r7s9.Location = New System.Drawing.Point(80, 0)
        Me.r7s9.Multiline = True
        Me.r7s9.Name = "r7s9"
        Me.r7s9.Size = New System.Drawing.Size(40, 40)
        Me.r7s9.TabIndex = 75
        Me.r7s9.Text = ""
        Me.r7s9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'r7s7
        '
        Me.r7s7.AutoSize = False
        Me.r7s7.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r7s7.ForeColor = System.Drawing.Color.Red
        Me.r7s7.Location = New System.Drawing.Point(0, 0)
        Me.r7s7.Multiline = True
        Me.r7s7.Name = "r7s7"
        Me.r7s7.Size = New System.Drawing.Size(40, 40)
        Me.r7s7.TabIndex = 73
        Me.r7s7.Text = ""
        Me.r7s7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel8.Controls.Add(Me.r9s5)
        Me.Panel8.Controls.Add(Me.r9s6)
        Me.Panel8.Controls.Add(Me.r9s4)
        Me.Panel8.Controls.Add(Me.r8s5)
        Me.Panel8.Controls.Add(Me.r8s6)
        Me.Panel8.Controls.Add(Me.r8s4)
        Me.Panel8.Controls.Add(Me.r7s5)
        Me.Panel8.Controls.Add(Me.r7s6)
        Me.Panel8.Controls.Add(Me.r7s4)
        Me.Panel8.Location = New System.Drawing.Point(128, 252)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(124, 124)
        Me.Panel8.TabIndex = 104
        '
        'r9s5
        '
        Me.r9s5.AutoSize = False
        Me.r9s5.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r9s5.ForeColor = System.Drawing.Color.Red
        Me.r9s5.Location = New System.Drawing.Point(40, 80)
        Me.r9s5.Multiline = True
        Me.r9s5.Name = "r9s5"
        Me.r9s5.Size = New System.Drawing.Size(40, 40)
        Me.r9s5.TabIndex = 71
        Me.r9s5.Text = ""
        Me.r9s5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'r9s6
        '
        Me.r9s6.AutoSize = False
        Me.r9s6.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r9s6.ForeColor = System.Drawing.Color.Red
        Me.r9s6.Location = New System.Drawing.Point(80, 80)
        Me.r9s6.Multiline = True
        Me.r9s6.Name = "r9s6"
        Me.r9s6.Size = New System.Drawing.Size(40, 40)
        Me.r9s6.TabIndex = 72
        Me.r9s6.Text = ""
        Me.r9s6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'r9s4
        '
        Me.r9s4.AutoSize = False
        Me.r9s4.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r9s4.ForeColor = System.Drawing.Color.Red
        Me.r9s4.Location = New System.Drawing.Point(0, 80)
        Me.r9s4.Multiline = True
        Me.r9s4.Name = "r9s4"
        Me.r9s4.Size = New System.Drawing.Size(40, 40)
        Me.r9s4.TabIndex = 70
        Me.r9s4.Text = ""
        Me.r9s4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'r8s5
        '
        Me.r8s5.AutoSize = False
        Me.r8s5.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r8s5.ForeColor = System.Drawing.Color.Red
        Me.r8s5.Location = New System.Drawing.Point(40, 40)
        Me.r8s5.Multiline = True
        Me.r8s5.Name = "r8s5"
        Me.r8s5.Size = New System.Drawing.Size(40, 40)
        Me.r8s5.TabIndex = 68
        Me.r8s5.Text = ""
        Me.r8s5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'r8s6
        '
        Me.r8s6.AutoSize = False
        Me.r8s6.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r8s6.ForeColor = System.Drawing.Color.Red
        Me.r8s6.Location = New System.Drawing.Point(80, 40)
        Me.r8s6.Multiline = True
        Me.r8s6.Name = "r8s6"
        Me.r8s6.Size = New System.Drawing.Size(40, 40)
        Me.r8s6.TabIndex = 69
        Me.r8s6.Text = ""
        Me.r8s6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'r8s4
        '
        Me.r8s4.AutoSize = False
        Me.r8s4.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r8s4.ForeColor = System.Drawing.Color.Red
        Me.r8s4.Location = New System.Drawing.Point(0, 40)
        Me.r8s4.Multiline = True
        Me.r8s4.Name = "r8s4"
        Me.r8s4.Size = New System.Drawing.Size(40, 40)
        Me.r8s4.TabIndex = 67
        Me.r8s4.Text = ""
        Me.r8s4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'r7s5
        '
        Me.r7s5.AutoSize = False
        Me.r7s5.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r7s5.ForeColor = System.Drawing.Color.Red
        Me.r7s5.Location = New System.Drawing.Point(40, 0)
        Me.r7s5.Multiline = True
        Me.r7s5.Name = "r7s5"
        Me.r7s5.Size = New System.Drawing.Size(40, 40)
        Me.r7s5.TabIndex = 65
        Me.r7s5.Text = ""
        Me.r7s5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'r7s6
        '
        Me.r7s6.AutoSize = False
        Me.r7s6.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r7s6.ForeColor = System.Drawing.Color.Red
        Me.r7s6.Location = New System.Drawing.Point(80, 0)
        Me.r7s6.Multiline = True
        Me.r7s6.Name = "r7s6"
        Me.r7s6.Size = New System.Drawing.Size(40, 40)
        Me.r7s6.TabIndex = 66
        Me.r7s6.Text = ""
        Me.r7s6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'r7s4
        '
        Me.r7s4.AutoSize = False
        Me.r7s4.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r7s4.ForeColor = System.Drawing.Color.Red
        Me.r7s4.Location = New System.Drawing.Point(0, 0)
        Me.r7s4.Multiline = True
        Me.r7s4.Name = "r7s4"
        Me.r7s4.Size = New System.Drawing.Size(40, 40)
        Me.r7s4.TabIndex = 64
        Me.r7s4.Text = ""
        Me.r7s4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel7.Controls.Add(Me.r9s2)
        Me.Panel7.Controls.Add(Me.r9s3)
        Me.Panel7.Controls.Add(Me.r9s1)
        Me.Panel7.Controls.Add(Me.r8s2)
        Me.Panel7.Controls.Add(Me.r8s3)
        Me.Panel7.Controls.Add(Me.r8s1)
        Me.Panel7.Controls.Add(Me.r7s2)
        Me.Panel7.Controls.Add(Me.r7s3)
        Me.Panel7.Controls.Add(Me.r7s1)
        Me.Panel7.Location = New System.Drawing.Point(4, 252)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(124, 124)
        Me.Panel7.TabIndex = 103
        '
        'r9s2
        '
        Me.r9s2.AutoSize = False
        Me.r9s2.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r9s2.ForeColor = System.Drawing.Color.Red
        Me.r9s2.Location = New System.Drawing.Point(40, 80)
        Me.r9s2.Multiline = True
        Me.r9s2.Name = "r9s2"
        Me.r9s2.Size = New System.Drawing.Size(40, 40)
        Me.r9s2.TabIndex = 62
        Me.r9s2.Text = ""
        Me.r9s2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'r9s3
        '
        Me.r9s3.AutoSize = False
        Me.r9s3.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r9s3.ForeColor = System.Drawing.Color.Red
        Me.r9s3.Location = New System.Drawing.Point(80, 80)
        Me.r9s3.Multiline = True
        Me.r9s3.Name = "r9s3"
        Me.r9s3.Size = New System.Drawing.Size(40, 40)
        Me.r9s3.TabIndex = 63
        Me.r9s3.Text = ""
        Me.r9s3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'r9s1
        '
        Me.r9s1.AutoSize = False
        Me.r9s1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r9s1.ForeColor = System.Drawing.Color.Red
        Me.r9s1.Location = New System.Drawing.Point(0, 80)
        Me.r9s1.Multiline = True
        Me.r9s1.Name = "r9s1"
        Me.r9s1.Size = New System.Drawing.Size(40, 40)
        Me.r9s1.TabIndex = 61
        Me.r9s1.Text = ""
        Me.r9s1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'r8s2
        '
        Me.r8s2.AutoSize = False
        Me.r8s2.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r8s2.ForeColor = System.Drawing.Color.Red
        Me.r8s2.Location = New System.Drawing.Point(40, 40)
        Me.r8s2.Multiline = True
        Me.r8s2.Name = "r8s2"
        Me.r8s2.Size = New System.Drawing.Size(40, 40)
        Me.r8s2.TabIndex = 59
        Me.r8s2.Text = ""
        Me.r8s2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'r8s3
        '
        Me.r8s3.AutoSize = False
        Me.r8s3.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r8s3.ForeColor = System.Drawing.Color.Red
        Me.r8s3.Location = New System.Drawing.Point(80, 40)
        Me.r8s3.Multiline = True
        Me.r8s3.Name = "r8s3"
        Me.r8s3.Size = New System.Drawing.Size(40, 40)
        Me.r8s3.TabIndex = 60
        Me.r8s3.Text = ""
        Me.r8s3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'r8s1
        '
        Me.r8s1.AutoSize = False
        Me.r8s1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r8s1.ForeColor = System.Drawing.Color.Red
        Me.r8s1.Location = New System.Drawing.Point(0, 40)
        Me.r8s1.Multiline = True
        Me.r8s1.Name = "r8s1"
        Me.r8s1.Size = New System.Drawing.Size(40, 40)
        Me.r8s1.TabIndex = 58
        Me.r8s1.Text = ""
        Me.r8s1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'r7s2
        '
        Me.r7s2.AutoSize = False
        Me.r7s2.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r7s2.ForeColor = System.Drawing.Color.Red
        Me.r7s2.Location = New System.Drawing.Point(40, 0)
        Me.r7s2.Multiline = True
        Me.r7s2.Name = "r7s2"
        Me.r7s2.Size = New System.Drawing.Size(40, 40)
        Me.r7s2.TabIndex = 56
        Me.r7s2.Text = ""
        Me.r7s2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'r7s3
        '
        Me.r7s3.AutoSize = False
        Me.r7s3.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r7s3.ForeColor = System.Drawing.Color.Red
        Me.r7s3.Location = New System.Drawing.Point(80, 0)
        Me.r7s3.Multiline = True
        Me.r7s3.Name = "r7s3"
        Me.r7s3.Size = New System.Drawing.Size(40, 40)
        Me.r7s3.TabIndex = 57
        Me.r7s3.Text = ""
        Me.r7s3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'r7s1
        '
        Me.r7s1.AutoSize = False
        Me.r7s1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r7s1.ForeColor = System.Drawing.Color.Red
        Me.r7s1.Location = New System.Drawing.Point(0, 0)
        Me.r7s1.Multiline = True
        Me.r7s1.Name = "r7s1"
        Me.r7s1.Size = New System.Drawing.Size(40, 40)
        Me.r7s1.TabIndex = 55
        Me.r7s1.Text = ""
        Me.r7s1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel6.Controls.Add(Me.r6s8)
        Me.Panel6.Controls.Add(Me.r6s9)
        Me.Panel6.Controls.Add(Me.r6s7)
        Me.Panel6.Controls.Add(Me.r5s8)
        Me.Panel6.Controls.Add(Me.r5s9)
        Me.Panel6.Controls.Add(Me.r5s7)
        Me.Panel6.Controls.Add(Me.r4s8)
        Me.Panel6.Controls.Add(Me.r4s9)
        Me.Panel6.Controls.Add(Me.r4s7)
        Me.Panel6.Location = New System.Drawing.Point(252, 128)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(124, 124)
        Me.Panel6.TabIndex = 102
        '
        'r6s8
        '
        Me.r6s8.AutoSize = False
        Me.r6s8.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r6s8.ForeColor = System.Drawing.Color.Red
        Me.r6s8.Location = New System.Drawing.Point(40, 80)
        Me.r6s8.Multiline = True
        Me.r6s8.Name = "r6s8"
        Me.r6s8.Size = New System.Drawing.Size(40, 40)
        Me.r6s8.TabIndex = 53
        Me.r6s8.Text = ""
        Me.r6s8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'r6s9
        '
        Me.r6s9.AutoSize = False
        Me.r6s9.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r6s9.ForeColor = System.Drawing.Color.Red
        Me.r6s9.Location = New System.Drawing.Point(80, 80)
        Me.r6s9.Multiline = True
        Me.r6s9.Name = "r6s9"
        Me.r6s9.Size = New System.Drawing.Size(40, 40)
        Me.r6s9.TabIndex = 54
        Me.r6s9.Text = ""
        Me.r6s9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'r6s7
        '
        Me.r6s7.AutoSize = False
        Me.r6s7.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r6s7.ForeColor = System.Drawing.Color.Red
        Me.r6s7.Location = New System.Drawing.Point(0, 80)
        Me.r6s7.Multiline = True
        Me.r6s7.Name = "r6s7"
        Me.r6s7.Size = New System.Drawing.Size(40, 40)
        Me.r6s7.TabIndex = 52
        Me.r6s7.Text = ""
        Me.r6s7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'r5s8
        '
        Me.r5s8.AutoSize = False
        Me.r5s8.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r5s8.ForeColor = System.Drawing.Color.Red
        Me.r5s8.Location = New System.Drawing.Point(40, 40)
        Me.r5s8.Multiline = True
        Me.r5s8.Name = "r5s8"
        Me.r5s8.Size = New System.Drawing.Size(40, 40)
        Me.r5s8.TabIndex = 50
        Me.r5s8.Text = ""
        Me.r5s8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'r5s9
        '
        Me.r5s9.AutoSize = False
        Me.r5s9.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r5s9.ForeColor = System.Drawing.Color.Red
        Me.r5s9.Location = New System.Drawing.Point(80, 40)
        Me.r5s9.Multiline = True
        Me.r5s9.Name = "r5s9"
        Me.r5s9.Size = New System.Drawing.Size(40, 40)
        Me.r5s9.TabIndex = 51
        Me.r5s9.Text = ""
        Me.r5s9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'r5s7
        '
        Me.r5s7.AutoSize = False
        Me.r5s7.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r5s7.ForeColor = System.Drawing.Color.Red
        Me.r5s7.Location = New System.Drawing.Point(0, 40)
        Me.r5s7.Multiline = True
        Me.r5s7.Name = "r5s7"
        Me.r5s7.Size = New System.Drawing.Size(40, 40)
        Me.r5s7.TabIndex = 49
        Me.r5s7.Text = ""
        Me.r5s7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'r4s8
        '
        Me.r4s8.AutoSize = False
        Me.r4s8.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r4s8.ForeColor = System.Drawing.Color.Red
        Me.r4s8.Location = New System.Drawing.Point(40, 0)
        Me.r4s8.Multiline = True
        Me.r4s8.Name = "r4s8"
        Me.r4s8.Size = New System.Drawing.Size(40, 40)
        Me.r4s8.TabIndex = 47
        Me.r4s8.Text = ""
        Me.r4s8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'r4s9
        '
        Me.r4s9.AutoSize = False
        Me.r4s9.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r4s9.ForeColor = System.Drawing.Color.Red
        Me.r4s9.Location = New System.Drawing.Point(80, 0)
        Me.r4s9.Multiline = True
        Me.r4s9.Name = "r4s9"
        Me.r4s9.Size = New System.Drawing.Size(40, 40)
        Me.r4s9.TabIndex = 48
        Me.r4s9.Text = ""
        Me.r4s9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'r4s7
        '
        Me.r4s7.AutoSize = False
        Me.r4s7.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r4s7.ForeColor = System.Drawing.Color.Red
        Me.r4s7.Location = New System.Drawing.Point(0, 0)
        Me.r4s7.Multiline = True
        Me.r4s7.Name = "r4s7"
        Me.r4s7.Size = New System.Drawing.Size(40, 40)
        Me.r4s7.TabIndex = 46
        Me.r4s7.Text = ""
        Me.r4s7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel5.Controls.Add(Me.r6s5)
        Me.Panel5.Controls.Add(Me.r6s6)
        Me.Panel5.Controls.Add(Me.r6s4)
        Me.Panel5.Controls.Add(Me.r5s5)
        Me.Panel5.Controls.Add(Me.r5s6)
        Me.Panel5.Controls.Add(Me.r5s4)
        Me.Panel5.Controls.Add(Me.r4s5)
        Me.Panel5.Controls.Add(Me.r4s6)
        Me.Panel5.Controls.Add(Me.r4s4)
        Me.Panel5.Location = New System.Drawing.Point(128, 128)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(124, 124)
        Me.Panel5.TabIndex = 101
        '
        'r6s5
        '
        Me.r6s5.AutoSize = False
        Me.r6s5.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r6s5.ForeColor = System.Drawing.Color.Red
        Me.r6s5.Location = New System.Drawing.Point(40, 80)
        Me.r6s5.Multiline = True
        Me.r6s5.Name = "r6s5"
        Me.r6s5.Size = New System.Drawing.Size(40, 40)
        Me.r6s5.TabIndex = 44
        Me.r6s5.Text = ""
        Me.r6s5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'r6s6
        '
        Me.r6s6.AutoSize = False
        Me.r6s6.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r6s6.ForeColor = System.Drawing.Color.Red
        Me.r6s6.Location = New System.Drawing.Point(80, 80)
        Me.r6s6.Multiline = True
        Me.r6s6.Name = "r6s6"
        Me.r6s6.Size = New System.Drawing.Size(40, 40)
        Me.r6s6.TabIndex = 45
        Me.r6s6.Text = ""
        Me.r6s6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'r6s4
        '
        Me.r6s4.AutoSize = False
        Me.r6s4.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r6s4.ForeColor = System.Drawing.Color.Red
        Me.r6s4.Location = New System.Drawing.Point(0, 80)
        Me.r6s4.Multiline = True
        Me.r6s4.Name = "r6s4"
        Me.r6s4.Size = New System.Drawing.Size(40, 40)
        Me.r6s4.TabIndex = 43
        Me.r6s4.Text = ""
        Me.r6s4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'r5s5
        '
        Me.r5s5.AutoSize = False
        Me.r5s5.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r5s5.ForeColor = System.Drawing.Color.Red
        Me.r5s5.Location = New System.Drawing.Point(40, 40)
        Me.r5s5.Multiline = True
        Me.r5s5.Name = "r5s5"
        Me.r5s5.Size = New System.Drawing.Size(40, 40)
        Me.r5s5.TabIndex = 41
        Me.r5s5.Text = ""
        Me.r5s5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'r5s6
        '
        Me.r5s6.AutoSize = False
        Me.r5s6.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r5s6.ForeColor = System.Drawing.Color.Red
        Me.r5s6.Location = New System.Drawing.Point(80, 40)
        Me.r5s6.Multiline = True
        Me.r5s6.Name = "r5s6"
        Me.r5s6.Size = New System.Drawing.Size(40, 40)
        Me.r5s6.TabIndex = 42
        Me.r5s6.Text = ""
        Me.r5s6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'r5s4
        '
        Me.r5s4.AutoSize = False
        Me.r5s4.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r5s4.ForeColor = System.Drawing.Color.Red
        Me.r5s4.Location = New System.Drawing.Point(0, 40)
        Me.r5s4.Multiline = True
        Me.r5s4.Name = "r5s4"
        Me.r5s4.Size = New System.Drawing.Size(40, 40)
        Me.r5s4.TabIndex = 40
        Me.r5s4.Text = ""
        Me.r5s4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'r4s5
        '
        Me.r4s5.AutoSize = False
        Me.r4s5.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r4s5.ForeColor = System.Drawing.Color.Red
        Me.r4s5.Location = New System.Drawing.Point(40, 0)
        Me.r4s5.Multiline = True
        Me.r4s5.Name = "r4s5"
        Me.r4s5.Size = New System.Drawing.Size(40, 40)
        Me.r4s5.TabIndex = 38
        Me.r4s5.Text = ""
        Me.r4s5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'r4s6
        '
        Me.r4s6.AutoSize = False
        Me.r4s6.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r4s6.ForeColor = System.Drawing.Color.Red
        Me.r4s6.Location = New System.Drawing.Point(80, 0)
        Me.r4s6.Multiline = True
        Me.r4s6.Name = "r4s6"
        Me.r4s6.Size = New System.Drawing.Size(40, 40)
        Me.r4s6.TabIndex = 39
        Me.r4s6.Text = ""
        Me.r4s6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'r4s4
        '
        Me.r4s4.AutoSize = False
        Me.r4s4.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r4s4.ForeColor = System.Drawing.Color.Red
        Me.r4s4.Location = New System.Drawing.Point(0, 0)
        Me.r4s4.Multiline = True
        Me.r4s4.Name = "r4s4"
        Me.r4s4.Size = New System.Drawing.Size(40, 40)
        Me.r4s4.TabIndex = 37
        Me.r4s4.Text = ""
        Me.r4s4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel4.Controls.Add(Me.r6s2)
        Me.Panel4.Controls.Add(Me.r6s3)
        Me.Panel4.Controls.Add(Me.r6s1)
        Me.Panel4.Controls.Add(Me.r5s2)
        Me.Panel4.Controls.Add(Me.r5s3)
        Me.Panel4.Controls.Add(Me.r5s1)
        Me.Panel4.Controls.Add(Me.r4s2)
        Me.Panel4.Controls.Add(Me.r4s3)
        Me.Panel4.Controls.Add(Me.r4s1)
        Me.Panel4.Location = New System.Drawing.Point(4, 128)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(124, 124)
        Me.Panel4.TabIndex = 100
        '
        'r6s2
        '
        Me.r6s2.AutoSize = False
        Me.r6s2.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r6s2.ForeColor = System.Drawing.Color.Red
        Me.r6s2.Location = New System.Drawing.Point(40, 80)
        Me.r6s2.Multiline = True
        Me.r6s2.Name = "r6s2"
        Me.r6s2.Size = New System.Drawing.Size(40, 40)
        Me.r6s2.TabIndex = 35
        Me.r6s2.Text = ""
        Me.r6s2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'r6s3
        '
        Me.r6s3.AutoSize = False
        Me.r6s3.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r6s3.ForeColor = System.Drawing.Color.Red
        Me.r6s3.Location = New System.Drawing.Point(80, 80)
        Me.r6s3.Multiline = True
        Me.r6s3.Name = "r6s3"
        Me.r6s3.Size = New System.Drawing.Size(40, 40)
        Me.r6s3.TabIndex = 36
        Me.r6s3.Text = ""
        Me.r6s3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'r6s1
        '
        Me.r6s1.AutoSize = False
        Me.r6s1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r6s1.ForeColor = System.Drawing.Color.Red
        Me.r6s1.Location = New System.Drawing.Point(0, 80)
        Me.r6s1.Multiline = True
        Me.r6s1.Name = "r6s1"
        Me.r6s1.Size = New System.Drawing.Size(40, 40)
        Me.r6s1.TabIndex = 34
        Me.r6s1.Text = ""
        Me.r6s1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'r5s2
        '
        Me.r5s2.AutoSize = False
        Me.r5s2.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r5s2.ForeColor = System.Drawing.Color.Red
        Me.r5s2.Location = New System.Drawing.Point(40, 40)
        Me.r5s2.Multiline = True
        Me.r5s2.Name = "r5s2"
        Me.r5s2.Size = New System.Drawing.Size(40, 40)
        Me.r5s2.TabIndex = 32
        Me.r5s2.Text = ""
        Me.r5s2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'r5s3
        '
        Me.r5s3.AutoSize = False
        Me.r5s3.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r5s3.ForeColor = System.Drawing.Color.Red
        Me.r5s3.Location = New System.Drawing.Point(80, 40)
        Me.r5s3.Multiline = True
        Me.r5s3.Name = "r5s3"
        Me.r5s3.Size = New System.Drawing.Size(40, 40)
        Me.r5s3.TabIndex = 33
        Me.r5s3.Text = ""
        Me.r5s3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'r5s1
        '
        Me.r5s1.AutoSize = False
        Me.r5s1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r5s1.ForeColor = System.Drawing.Color.Red
        Me.r5s1.Location = New System.Drawing.Point(0, 40)
        Me.r5s1.Multiline = True
        Me.r5s1.Name = "r5s1"
        Me.r5s1.Size = New System.Drawing.Size(40, 40)
        Me.r5s1.TabIndex = 31
        Me.r5s1.Text = ""
        Me.r5s1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'r4s2
        '
        Me.r4s2.AutoSize = False
        Me.r4s2.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r4s2.ForeColor = System.Drawing.Color.Red
        Me.r4s2.Location = New System.Drawing.Point(40, 0)
        Me.r4s2.Multiline = True
        Me.r4s2.Name = "r4s2"
        Me.r4s2.Size = New System.Drawing.Size(40, 40)
        Me.r4s2.TabIndex = 29
        Me.r4s2.Text = ""
        Me.r4s2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'r4s3
        '
        Me.r4s3.AutoSize = False
        Me.r4s3.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r4s3.ForeColor = System.Drawing.Color.Red
        Me.r4s3.Location = New System.Drawing.Point(80, 0)
        Me.r4s3.Multiline = True
        Me.r4s3.Name = "r4s3"
        Me.r4s3.Size = New System.Drawing.Size(40, 40)
        Me.r4s3.TabIndex = 30
        Me.r4s3.Text = ""
        Me.r4s3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'r4s1
        '
        Me.r4s1.AutoSize = False
        Me.r4s1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r4s1.ForeColor = System.Drawing.Color.Red
        Me.r4s1.Location = New System.Drawing.Point(0, 0)
        Me.r4s1.Multiline = True
        Me.r4s1.Name = "r4s1"
        Me.r4s1.Size = New System.Drawing.Size(40, 40)
        Me.r4s1.TabIndex = 28
        Me.r4s1.Text = ""
        Me.r4s1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Controls.Add(Me.r3s8)
        Me.Panel3.Controls.Add(Me.r3s9)
        Me.Panel3.Controls.Add(Me.r3s7)
        Me.Panel3.Controls.Add(Me.r2s8)
        Me.Panel3.Controls.Add(Me.r2s9)
        Me.Panel3.Controls.Add(Me.r2s7)
        Me.Panel3.Controls.Add(Me.r1s8)
        Me.Panel3.Controls.Add(Me.r1s9)
        Me.Panel3.Controls.Add(Me.r1s7)
        Me.Panel3.Location = New System.Drawing.Point(252, 4)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(124, 124)
        Me.Panel3.TabIndex = 99
        '
        'r3s8
        '
        Me.r3s8.AutoSize = False
        Me.r3s8.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r3s8.ForeColor = System.Drawing.Color.Red
        Me.r3s8.Location = New System.Drawing.Point(40, 80)
        Me.r3s8.Multiline = True
        Me.r3s8.Name = "r3s8"
        Me.r3s8.Size = New System.Drawing.Size(40, 40)
        Me.r3s8.TabIndex = 26
        Me.r3s8.Text = ""
        Me.r3s8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'r3s9
        '
        Me.r3s9.AutoSize = False
        Me.r3s9.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r3s9.ForeColor = System.Drawing.Color.Red
        Me.r3s9.Location = New System.Drawing.Point(80, 80)
        Me.r3s9.Multiline = True
        Me.r3s9.Name = "r3s9"
        Me.r3s9.Size = New System.Drawing.Size(40, 40)
        Me.r3s9.TabIndex = 27
        Me.r3s9.Text = ""
        Me.r3s9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'r3s7
        '
        Me.r3s7.AutoSize = False
        Me.r3s7.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r3s7.ForeColor = System.Drawing.Color.Red
        Me.r3s7.Location = New System.Drawing.Point(0, 80)
        Me.r3s7.Multiline = True
        Me.r3s7.Name = "r3s7"
        Me.r3s7.Size = New System.Drawing.Size(40, 40)
        Me.r3s7.TabIndex = 25
        Me.r3s7.Text = ""
        Me.r3s7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'r2s8
        '
        Me.r2s8.AutoSize = False
        Me.r2s8.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r2s8.ForeColor = System.Drawing.Color.Red
        Me.r2s8.Location = New System.Drawing.Point(40, 40)
        Me.r2s8.Multiline = True
        Me.r2s8.Name = "r2s8"
        Me.r2s8.Size = New System.Drawing.Size(40, 40)
        Me.r2s8.TabIndex = 23
        Me.r2s8.Text = ""
        Me.r2s8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'r2s9
        '
        Me.r2s9.AutoSize = False
        Me.r2s9.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r2s9.ForeColor = System.Drawing.Color.Red
        Me.r2s9.Location = New System.Drawing.Point(80, 40)
        Me.r2s9.Multiline = True
        Me.r2s9.Name = "r2s9"
        Me.r2s9.Size = New System.Drawing.Size(40, 40)
        Me.r2s9.TabIndex = 24
        Me.r2s9.Text = ""
        Me.r2s9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'r2s7
        '
        Me.r2s7.AutoSize = False
        Me.r2s7.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r2s7.ForeColor = System.Drawing.Color.Red
        Me.r2s7.Location = New System.Drawing.Point(0, 40)
        Me.r2s7.Multiline = True
        Me.r2s7.Name = "r2s7"
        Me.r2s7.Size = New System.Drawing.Size(40, 40)
        Me.r2s7.TabIndex = 22
        Me.r2s7.Text = ""
        Me.r2s7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'r1s8
        '
        Me.r1s8.AutoSize = False
        Me.r1s8.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r1s8.ForeColor = System.Drawing.Color.Red
        Me.r1s8.Location = New System.Drawing.Point(40, 0)
        Me.r1s8.Multiline = True
        Me.r1s8.Name = "r1s8"
        Me.r1s8.Size = New System.Drawing.Size(40, 40)
        Me.r1s8.TabIndex = 20
        Me.r1s8.Text = ""
        Me.r1s8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'r1s9
        '
        Me.r1s9.AutoSize = False
        Me.r1s9.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r1s9.ForeColor = System.Drawing.Color.Red
        Me.r1s9.Location = New System.Drawing.Point(80, 0)
        Me.r1s9.Multiline = True
        Me.r1s9.Name = "r1s9"
        Me.r1s9.Size = New System.Drawing.Size(40, 40)
        Me.r1s9.TabIndex = 21
        Me.r1s9.Text = ""
        Me.r1s9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'r1s7
        '
        Me.r1s7.AutoSize = False
        Me.r1s7.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r1s7.ForeColor = System.Drawing.Color.Red
        Me.r1s7.Location = New System.Drawing.Point(0, 0)
        Me.r1s7.Multiline = True
        Me.r1s7.Name = "r1s7"
        Me.r1s7.Size = New System.Drawing.Size(40, 40)
        Me.r1s7.TabIndex = 19
        Me.r1s7.Text = ""
        Me.r1s7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.r3s5)
        Me.Panel2.Controls.Add(Me.r3s6)
        Me.Panel2.Controls.Add(Me.r3s4)
        Me.Panel2.Controls.Add(Me.r2s5)
        Me.Panel2.Controls.Add(Me.r2s6)
        Me.Panel2.Controls.Add(Me.r2s4)
        Me.Panel2.Controls.Add(Me.r1s5)
        Me.Panel2.Controls.Add(Me.r1s6)
        Me.Panel2.Controls.Add(Me.r1s4)
        Me.Panel2.Location = New System.Drawing.Point(128, 4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(124, 124)
        Me.Panel2.TabIndex = 98
        '
        'r3s5
        '
        Me.r3s5.AutoSize = False
        Me.r3s5.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r3s5.ForeColor = System.Drawing.Color.Red
        Me.r3s5.Location = New System.Drawing.Point(40, 80)
        Me.r3s5.Multiline = True
        Me.r3s5.Name = "r3s5"
        Me.r3s5.Size = New System.Drawing.Size(40, 40)
        Me.r3s5.TabIndex = 17
        Me.r3s5.Text = ""
        Me.r3s5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'r3s6
        '
        Me.r3s6.AutoSize = False
        Me.r3s6.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r3s6.ForeColor = System.Drawing.Color.Red
        Me.r3s6.Location = New System.Drawing.Point(80, 80)
        Me.r3s6.Multiline = True
        Me.r3s6.Name = "r3s6"
        Me.r3s6.Size = New System.Drawing.Size(40, 40)
        Me.r3s6.TabIndex = 18
        Me.r3s6.Text = ""
        Me.r3s6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'r3s4
        '
        Me.r3s4.AutoSize = False
        Me.r3s4.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r3s4.ForeColor = System.Drawing.Color.Red
        Me.r3s4.Location = New System.Drawing.Point(0, 80)
        Me.r3s4.Multiline = True
        Me.r3s4.Name = "r3s4"
        Me.r3s4.Size = New System.Drawing.Size(40, 40)
        Me.r3s4.TabIndex = 16
        Me.r3s4.Text = ""
        Me.r3s4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'r2s5
        '
        Me.r2s5.AutoSize = False
        Me.r2s5.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r2s5.ForeColor = System.Drawing.Color.Red
        Me.r2s5.Location = New System.Drawing.Point(40, 40)
        Me.r2s5.Multiline = True
        Me.r2s5.Name = "r2s5"
        Me.r2s5.Size = New System.Drawing.Size(40, 40)
        Me.r2s5.TabIndex = 14
        Me.r2s5.Text = ""
        Me.r2s5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'r2s6
        '
        Me.r2s6.AutoSize = False
        Me.r2s6.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r2s6.ForeColor = System.Drawing.Color.Red
        Me.r2s6.Location = New System.Drawing.Point(80, 40)
        Me.r2s6.Multiline = True
        Me.r2s6.Name = "r2s6"
        Me.r2s6.Size = New System.Drawing.Size(40, 40)
        Me.r2s6.TabIndex = 15
        Me.r2s6.Text = ""
        Me.r2s6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'r2s4
        '
        Me.r2s4.AutoSize = False
        Me.r2s4.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r2s4.ForeColor = System.Drawing.Color.Red
        Me.r2s4.Location = New System.Drawing.Point(0, 40)
        Me.r2s4.Multiline = True
        Me.r2s4.Name = "r2s4"
        Me.r2s4.Size = New System.Drawing.Size(40, 40)
        Me.r2s4.TabIndex = 13
        Me.r2s4.Text = ""
        Me.r2s4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'r1s5
        '
        Me.r1s5.AutoSize = False
        Me.r1s5.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r1s5.ForeColor = System.Drawing.Color.Red
        Me.r1s5.Location = New System.Drawing.Point(40, 0)
        Me.r1s5.Multiline = True
        Me.r1s5.Name = "r1s5"
        Me.r1s5.Size = New System.Drawing.Size(40, 40)
        Me.r1s5.TabIndex = 11
        Me.r1s5.Text = ""
        Me.r1s5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'r1s6
        '
        Me.r1s6.AutoSize = False
        Me.r1s6.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r1s6.ForeColor = System.Drawing.Color.Red
        Me.r1s6.Location = New System.Drawing.Point(80, 0)
        Me.r1s6.Multiline = True
        Me.r1s6.Name = "r1s6"
        Me.r1s6.Size = New System.Drawing.Size(40, 40)
        Me.r1s6.TabIndex = 12
        Me.r1s6.Text = ""
        Me.r1s6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'r1s4
        '
        Me.r1s4.AutoSize = False
        Me.r1s4.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r1s4.ForeColor = System.Drawing.Color.Red
        Me.r1s4.Location = New System.Drawing.Point(0, 0)
        Me.r1s4.Multiline = True
        Me.r1s4.Name = "r1s4"
        Me.r1s4.Size = New System.Drawing.Size(40, 40)
        Me.r1s4.TabIndex = 10
        Me.r1s4.Text = ""
        Me.r1s4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.r3s2)
        Me.Panel1.Controls.Add(Me.r3s3)
        Me.Panel1.Controls.Add(Me.r3s1)
        Me.Panel1.Controls.Add(Me.r2s2)
        Me.Panel1.Controls.Add(Me.r2s3)
        Me.Panel1.Controls.Add(Me.r2s1)
        Me.Panel1.Controls.Add(Me.r1s2)
        Me.Panel1.Controls.Add(Me.r1s3)
        Me.Panel1.Controls.Add(Me.r1s1)
        Me.Panel1.Location = New System.Drawing.Point(4, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(124, 124)
        Me.Panel1.TabIndex = 97
        '
        'r3s2
        '
        Me.r3s2.AutoSize = False
        Me.r3s2.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r3s2.ForeColor = System.Drawing.Color.Red
        Me.r3s2.Location = New System.Drawing.Point(40, 80)
        Me.r3s2.Multiline = True
        Me.r3s2.Name = "r3s2"
        Me.r3s2.Size = New System.Drawing.Size(40, 40)
        Me.r3s2.TabIndex = 8
        Me.r3s2.Text = ""
        Me.r3s2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'r3s3
        '
        Me.r3s3.AutoSize = False
        Me.r3s3.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r3s3.ForeColor = System.Drawing.Color.Red
        Me.r3s3.Location = New System.Drawing.Point(80, 80)
        Me.r3s3.Multiline = True
        Me.r3s3.Name = "r3s3"
        Me.r3s3.Size = New System.Drawing.Size(40, 40)
        Me.r3s3.TabIndex = 9
        Me.r3s3.Text = ""
        Me.r3s3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'r3s1
        '
        Me.r3s1.AutoSize = False
        Me.r3s1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r3s1.ForeColor = System.Drawing.Color.Red
        Me.r3s1.Location = New System.Drawing.Point(0, 80)
        Me.r3s1.Multiline = True
        Me.r3s1.Name = "r3s1"
        Me.r3s1.Size = New System.Drawing.Size(40, 40)
        Me.r3s1.TabIndex = 7
        Me.r3s1.Text = ""
        Me.r3s1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'r2s2
        '
        Me.r2s2.AutoSize = False
        Me.r2s2.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r2s2.ForeColor = System.Drawing.Color.Red
        Me.r2s2.Location = New System.Drawing.Point(40, 40)
        Me.r2s2.Multiline = True
        Me.r2s2.Name = "r2s2"
        Me.r2s2.Size = New System.Drawing.Size(40, 40)
        Me.r2s2.TabIndex = 5
        Me.r2s2.Text = ""
        Me.r2s2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'r2s3
        '
        Me.r2s3.AutoSize = False
        Me.r2s3.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r2s3.ForeColor = System.Drawing.Color.Red
        Me.r2s3.Location = New System.Drawing.Point(80, 40)
        Me.r2s3.Multiline = True
        Me.r2s3.Name = "r2s3"
        Me.r2s3.Size = New System.Drawing.Size(40, 40)
        Me.r2s3.TabIndex = 6
        Me.r2s3.Text = ""
        Me.r2s3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'r2s1
        '
        Me.r2s1.AutoSize = False
        Me.r2s1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r2s1.ForeColor = System.Drawing.Color.Red
        Me.r2s1.Location = New System.Drawing.Point(0, 40)
        Me.r2s1.Multiline = True
        Me.r2s1.Name = "r2s1"
        Me.r2s1.Size = New System.Drawing.Size(40, 40)
        Me.r2s1.TabIndex = 4
        Me.r2s1.Text = ""
        Me.r2s1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'r1s2
        '
        Me.r1s2.AutoSize = False
        Me.r1s2.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r1s2.ForeColor = System.Drawing.Color.Red
        Me.r1s2.Location = New System.Drawing.Point(40, 0)
        Me.r1s2.Multiline = True
        Me.r1s2.Name = "r1s2"
        Me.r1s2.Size = New System.Drawing.Size(40, 40)
        Me.r1s2.TabIndex = 2
        Me.r1s2.Text = ""
        Me.r1s2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'r1s3
        '
        Me.r1s3.AutoSize = False
        Me.r1s3.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r1s3.ForeColor = System.Drawing.Color.Red
        Me.r1s3.Location = New System.Drawing.Point(80, 0)
        Me.r1s3.Multiline = True
        Me.r1s3.Name = "r1s3"
        Me.r1s3.Size = New System.Drawing.Size(40, 40)
        Me.r1s3.TabIndex = 3
        Me.r1s3.Text = ""
        Me.r1s3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'r1s1
        '
        Me.r1s1.AutoSize = False
        Me.r1s1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r1s1.ForeColor = System.Drawing.Color.Red
        Me.r1s1.Location = New System.Drawing.Point(0, 0)
        Me.r1s1.Multiline = True
        Me.r1s1.Name = "r1s1"
        Me.r1s1.Size = New System.Drawing.Size(40, 40)
        Me.r1s1.TabIndex = 1
        Me.r1s1.Text = ""
        Me.r1s1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btn1
        '
        Me.btn1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn1.Location = New System.Drawing.Point(708, 56)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(20, 20)
        Me.btn1.TabIndex = 94
        Me.btn1.TabStop = False
        Me.btn1.Text = "1"
        Me.btn1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btn5
        '
        Me.btn5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn5.Location = New System.Drawing.Point(820, 56)
        Me.btn5.Name = "btn5"
        Me.btn5.Size = New System.Drawing.Size(20, 20)
        Me.btn5.TabIndex = 97
        Me.btn5.TabStop = False
        Me.btn5.Text = "5"
        Me.btn5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btn4
        '
        Me.btn4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn4.Location = New System.Drawing.Point(792, 56)
        Me.btn4.Name = "btn4"
        Me.btn4.Size = New System.Drawing.Size(20, 20)
        Me.btn4.TabIndex = 98
        Me.btn4.TabStop = False
        Me.btn4.Text = "4"
        Me.btn4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btn3
        '
        Me.btn3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn3.Location = New System.Drawing.Point(764, 56)
        Me.btn3.Name = "btn3"
        Me.btn3.Size = New System.Drawing.Size(20, 20)
        Me.btn3.TabIndex = 99
        Me.btn3.TabStop = False
        Me.btn3.Text = "3"
        Me.btn3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btn2
        '
        Me.btn2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn2.Location = New System.Drawing.Point(736, 56)
        Me.btn2.Name = "btn2"
        Me.btn2.Size = New System.Drawing.Size(20, 20)
        Me.btn2.TabIndex = 100
        Me.btn2.TabStop = False
        Me.btn2.Text = "2"
        Me.btn2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btn7
        '
        Me.btn7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn7.Location = New System.Drawing.Point(736, 84)
        Me.btn7.Name = "btn7"
        Me.btn7.Size = New System.Drawing.Size(20, 20)
        Me.btn7.TabIndex = 105
        Me.btn7.TabStop = False
        Me.btn7.Text = "7"
        Me.btn7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btn8
        '
        Me.btn8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn8.Location = New System.Drawing.Point(764, 84)
        Me.btn8.Name = "btn8"
        Me.btn8.Size = New System.Drawing.Size(20, 20)
        Me.btn8.TabIndex = 104
        Me.btn8.TabStop = False
        Me.btn8.Text = "8"
        Me.btn8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btn9
        '
        Me.btn9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn9.Location = New System.Drawing.Point(792, 84)
        Me.btn9.Name = "btn9"
        Me.btn9.Size = New System.Drawing.Size(20, 20)
        Me.btn9.TabIndex = 103
        Me.btn9.TabStop = False
        Me.btn9.Text = "9"
        Me.btn9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnX
        '
        Me.btnX.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnX.Location = New System.Drawing.Point(820, 84)
        Me.btnX.Name = "btnX"
        Me.btnX.Size = New System.Drawing.Size(20, 20)
        Me.btnX.TabIndex = 102
        Me.btnX.TabStop = False
        Me.btnX.Text = "X"
        Me.btnX.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btn6
        '
        Me.btn6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn6.Location = New System.Drawing.Point(708, 84)
        Me.btn6.Name = "btn6"
        Me.btn6.Size = New System.Drawing.Size(20, 20)
        Me.btn6.TabIndex = 101
        Me.btn6.TabStop = False
        Me.btn6.Text = "6"
        Me.btn6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Enabled = False
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(624, 56)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(76, 48)
        Me.Label6.TabIndex = 91
        Me.Label6.Text = "direkte Sperren anzeigen"
        '
        'btnShowKand
        '
        Me.btnShowKand.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnShowKand.Location = New System.Drawing.Point(708, 148)
        Me.btnShowKand.Name = "btnShowKand"
        Me.btnShowKand.Size = New System.Drawing.Size(76, 24)
        Me.btnShowKand.TabIndex = 94
        Me.btnShowKand.TabStop = False
        Me.btnShowKand.Text = "Anzeigen"
        '
        'Label7
        '
        Me.Label7.Enabled = False
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(624, 152)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(76, 20)
        Me.Label7.TabIndex = 91
        Me.Label7.Text = "Kandidaten"
        '
        'btnHideKand
        '
        Me.btnHideKand.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHideKand.Location = New System.Drawing.Point(792, 148)
        Me.btnHideKand.Name = "btnHideKand"
        Me.btnHideKand.Size = New System.Drawing.Size(84, 24)
        Me.btnHideKand.TabIndex = 94
        Me.btnHideKand.TabStop = False
        Me.btnHideKand.Text = "Ausblenden"
        '
        'Label8
        '
        Me.Label8.Enabled = False
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(628, 312)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(60, 32)
        Me.Label8.TabIndex = 91
        Me.Label8.Text = "direkte Zwillinge"
        '
        'btnShowDTwin
        '
        Me.btnShowDTwin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnShowDTwin.Location = New System.Drawing.Point(708, 316)
        Me.btnShowDTwin.Name = "btnShowDTwin"
        Me.btnShowDTwin.Size = New System.Drawing.Size(76, 24)
        Me.btnShowDTwin.TabIndex = 94
        Me.btnShowDTwin.TabStop = False
        Me.btnShowDTwin.Text = "Anzeigen"
        '
        'btnElimDTwKand
        '
        Me.btnElimDTwKand.Enabled = False
        Me.btnElimDTwKand.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnElimDTwKand.Location = New System.Drawing.Point(792, 316)
        Me.btnElimDTwKand.Name = "btnElimDTwKand"
        Me.btnElimDTwKand.Size = New System.Drawing.Size(84, 24)
        Me.btnElimDTwKand.TabIndex = 94
        Me.btnElimDTwKand.TabStop = False
        Me.btnElimDTwKand.Text = "Bereinigen"
        '
        'Label9
        '
        Me.Label9.Enabled = False
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(628, 344)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(68, 32)
        Me.Label9.TabIndex = 107
        Me.Label9.Text = "versteckte Zwillinge"
        '
        'btnShowVTwin
        '
        Me.btnShowVTwin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnShowVTwin.Location = New System.Drawing.Point(708, 348)
        Me.btnShowVTwin.Name = "btnShowVTwin"
        Me.btnShowVTwin.Size = New System.Drawing.Size(76, 24)
        Me.btnShowVTwin.TabIndex = 109
        Me.btnShowVTwin.TabStop = False
        Me.btnShowVTwin.Text = "Anzeigen"
        '
        'btnElimVTwKand
        '
        Me.btnElimVTwKand.Enabled = False
        Me.btnElimVTwKand.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnElimVTwKand.Location = New System.Drawing.Point(792, 348)
        Me.btnElimVTwKand.Name = "btnElimVTwKand"
        Me.btnElimVTwKand.Size = New System.Drawing.Size(84, 24)
        Me.btnElimVTwKand.TabIndex = 108
        Me.btnElimVTwKand.TabStop = False
        Me.btnElimVTwKand.Text = "Bereinigen"
        '
        'btnFillScan
        '
        Me.btnFillScan.Enabled = False
        Me.btnFillScan.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFillScan.Location = New System.Drawing.Point(708, 112)
        Me.btnFillScan.Name = "btnFillScan"
        Me.btnFillScan.Size = New System.Drawing.Size(76, 24)
        Me.btnFillScan.TabIndex = 94
        Me.btnFillScan.TabStop = False
        Me.btnFillScan.Text = "Anzeigen"
        '
        'btnElimBZauss
        '
        Me.btnElimBZauss.Enabled = False
        Me.btnElimBZauss.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnElimBZauss.Location = New System.Drawing.Point(792, 184)
        Me.btnElimBZauss.Name = "btnElimBZauss"
        Me.btnElimBZauss.Size = New System.Drawing.Size(84, 24)
        Me.btnElimBZauss.TabIndex = 94
        Me.btnElimBZauss.TabStop = False
        Me.btnElimBZauss.Text = "Bereinigen"
        '
        'btnShowBZauss
        '
        Me.btnShowBZauss.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnShowBZauss.Location = New System.Drawing.Point(708, 184)
        Me.btnShowBZauss.Name = "btnShowBZauss"
        Me.btnShowBZauss.Size = New System.Drawing.Size(76, 24)
        Me.btnShowBZauss.TabIndex = 94
        Me.btnShowBZauss.TabStop = False
        Me.btnShowBZauss.Text = "Anzeigen"
        '
        'Label10
        '
        Me.Label10.Enabled = False
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(624, 180)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(76, 32)
        Me.Label10.TabIndex = 91
        Me.Label10.Text = "Block>Zeile Ausschluss"
        '
        'btnElimBSauss
        '
        Me.btnElimBSauss.Enabled = False
        Me.btnElimBSauss.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnElimBSauss.Location = New System.Drawing.Point(792, 216)
        Me.btnElimBSauss.Name = "btnElimBSauss"
        Me.btnElimBSauss.Size = New System.Drawing.Size(84, 24)
        Me.btnElimBSauss.TabIndex = 94
        Me.btnElimBSauss.TabStop = False
        Me.btnElimBSauss.Text = "Bereinigen"
        '
        'btnShowBSauss
        '
        Me.btnShowBSauss.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnShowBSauss.Location = New System.Drawing.Point(708, 216)
        Me.btnShowBSauss.Name = "btnShowBSauss"
        Me.btnShowBSauss.Size = New System.Drawing.Size(76, 24)
        Me.btnShowBSauss.TabIndex = 94
        Me.btnShowBSauss.TabStop = False
        Me.btnShowBSauss.Text = "Anzeigen"
        '
        'Label11
        '
        Me.Label11.Enabled = False
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(624, 212)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(84, 32)
        Me.Label11.TabIndex = 91
        Me.Label11.Text = "Block>Spalte Ausschluss"
        '
        'Label12
        '
        Me.Label12.Enabled = False
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(624, 108)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(76, 32)
        Me.Label12.TabIndex = 91
        Me.Label12.Text = "Einzel- Kandidat"
        '
        'btnSetScan
        '
        Me.btnSetScan.Enabled = False
        Me.btnSetScan.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSetScan.Location = New System.Drawing.Point(792, 112)
        Me.btnSetScan.Name = "btnSetScan"
        Me.btnSetScan.Size = New System.Drawing.Size(84, 24)
        Me.btnSetScan.TabIndex = 94
        Me.btnSetScan.TabStop = False
        Me.btnSetScan.Text = "Einsetzen"
        '
        'btnElimZBauss
        '
        Me.btnElimZBauss.Enabled = False
        Me.btnElimZBauss.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnElimZBauss.Location = New System.Drawing.Point(792, 248)
        Me.btnElimZBauss.Name = "btnElimZBauss"
        Me.btnElimZBauss.Size = New System.Drawing.Size(84, 24)
        Me.btnElimZBauss.TabIndex = 94
        Me.btnElimZBauss.TabStop = False
        Me.btnElimZBauss.Text = "Bereinigen"
        '
        'btnShowZBauss
        '
        Me.btnShowZBauss.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnShowZBauss.Location = New System.Drawing.Point(708, 248)
        Me.btnShowZBauss.Name = "btnShowZBauss"
        Me.btnShowZBauss.Size = New System.Drawing.Size(76, 24)
        Me.btnShowZBauss.TabIndex = 94
        Me.btnShowZBauss.TabStop = False
        Me.btnShowZBauss.Text = "Anzeigen"
        '
        'Label13
        '
        Me.Label13.Enabled = False
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(624, 244)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(76, 32)
        Me.Label13.TabIndex = 91
        Me.Label13.Text = "Zeile>Block Ausschluss"
        '
        'btnElimSBauss
        '
        Me.btnElimSBauss.Enabled = False
        Me.btnElimSBauss.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnElimSBauss.Location = New System.Drawing.Point(792, 280)
        Me.btnElimSBauss.Name = "btnElimSBauss"
        Me.btnElimSBauss.Size = New System.Drawing.Size(84, 24)
        Me.btnElimSBauss.TabIndex = 94
        Me.btnElimSBauss.TabStop = False
        Me.btnElimSBauss.Text = "Bereinigen"
        '
        'btnShowSBauss
        '
        Me.btnShowSBauss.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnShowSBauss.Location = New System.Drawing.Point(708, 280)
        Me.btnShowSBauss.Name = "btnShowSBauss"
        Me.btnShowSBauss.Size = New System.Drawing.Size(76, 24)
        Me.btnShowSBauss.TabIndex = 94
        Me.btnShowSBauss.TabStop = False
        Me.btnShowSBauss.Text = "Anzeigen"
        '
        'Label14
        '
        Me.Label14.Enabled = False
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(624, 276)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(84, 32)
        Me.Label14.TabIndex = 91
        Me.Label14.Text = "Spalte>Block Ausschluss"
        '
        'Label15
        '
        Me.Label15.Enabled = False
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(628, 376)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(60, 32)
        Me.Label15.TabIndex = 91
        Me.Label15.Text = "direkte Drillinge"
        '
        'btnShowDTriple
        '
        Me.btnShowDTriple.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnShowDTriple.Location = New System.Drawing.Point(708, 380)
        Me.btnShowDTriple.Name = "btnShowDTriple"
        Me.btnShowDTriple.Size = New System.Drawing.Size(76, 24)
        Me.btnShowDTriple.TabIndex = 94
        Me.btnShowDTriple.TabStop = False
        Me.btnShowDTriple.Text = "Anzeigen"
        '
        'btnElimDTrpKand
        '
        Me.btnElimDTrpKand.Enabled = False
        Me.btnElimDTrpKand.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnElimDTrpKand.Location = New System.Drawing.Point(792, 380)
        Me.btnElimDTrpKand.Name = "btnElimDTrpKand"
        Me.btnElimDTrpKand.Size = New System.Drawing.Size(84, 24)
        Me.btnElimDTrpKand.TabIndex = 94
        Me.btnElimDTrpKand.TabStop = False
        Me.btnElimDTrpKand.Text = "Bereinigen"
        '
        'Label16
        '
        Me.Label16.Enabled = False
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(628, 408)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(68, 32)
        Me.Label16.TabIndex = 107
        Me.Label16.Text = "versteckte Drillinge"
        '
        'btnShowVTriple
        '
        Me.btnShowVTriple.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnShowVTriple.Location = New System.Drawing.Point(708, 412)
        Me.btnShowVTriple.Name = "btnShowVTriple"
        Me.btnShowVTriple.Size = New System.Drawing.Size(76, 24)
        Me.btnShowVTriple.TabIndex = 109
        Me.btnShowVTriple.TabStop = False
        Me.btnShowVTriple.Text = "Anzeigen"
        '
        'btnElimVTrpKand
        '
        Me.btnElimVTrpKand.Enabled = False
        Me.btnElimVTrpKand.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnElimVTrpKand.Location = New System.Drawing.Point(792, 412)
        Me.btnElimVTrpKand.Name = "btnElimVTrpKand"
        Me.btnElimVTrpKand.Size = New System.Drawing.Size(84, 24)
        Me.btnElimVTrpKand.TabIndex = 108
        Me.btnElimVTrpKand.TabStop = False
        Me.btnElimVTrpKand.Text = "Bereinigen"
        '
        'Label17
        '
        Me.Label17.Enabled = False
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(628, 440)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(60, 32)
        Me.Label17.TabIndex = 91
        Me.Label17.Text = "direkte Vierlinge"
        '
        'btnShowDQuad
        '
        Me.btnShowDQuad.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnShowDQuad.Location = New System.Drawing.Point(708, 444)
        Me.btnShowDQuad.Name = "btnShowDQuad"
        Me.btnShowDQuad.Size = New System.Drawing.Size(76, 24)
        Me.btnShowDQuad.TabIndex = 94
        Me.btnShowDQuad.TabStop = False
        Me.btnShowDQuad.Text = "Anzeigen"
        '
        'btnElimDQdKand
        '
        Me.btnElimDQdKand.Enabled = False
        Me.btnElimDQdKand.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnElimDQdKand.Location = New System.Drawing.Point(792, 444)
        Me.btnElimDQdKand.Name = "btnElimDQdKand"
        Me.btnElimDQdKand.Size = New System.Drawing.Size(84, 24)
        Me.btnElimDQdKand.TabIndex = 94
        Me.btnElimDQdKand.TabStop = False
        Me.btnElimDQdKand.Text = "Bereinigen"
        '
        'Label18
        '
        Me.Label18.Enabled = False
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(628, 472)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(68, 32)
        Me.Label18.TabIndex = 107
        Me.Label18.Text = "versteckte Vierlinge"
        '
        'btnShowVQuad
        '
        Me.btnShowVQuad.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnShowVQuad.Location = New System.Drawing.Point(708, 476)
        Me.btnShowVQuad.Name = "btnShowVQuad"
        Me.btnShowVQuad.Size = New System.Drawing.Size(76, 24)
        Me.btnShowVQuad.TabIndex = 109
        Me.btnShowVQuad.TabStop = False
        Me.btnShowVQuad.Text = "Anzeigen"
        '
        'btnElimVQdKand
        '
        Me.btnElimVQdKand.Enabled = False
        Me.btnElimVQdKand.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnElimVQdKand.Location = New System.Drawing.Point(792, 476)
        Me.btnElimVQdKand.Name = "btnElimVQdKand"
        Me.btnElimVQdKand.Size = New System.Drawing.Size(84, 24)
        Me.btnElimVQdKand.TabIndex = 108
        Me.btnElimVQdKand.TabStop = False
        Me.btnElimVQdKand.Text = "Bereinigen"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Enabled = False
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(20, 144)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(16, 18)
        Me.Label19.TabIndex = 90
        Me.Label19.Text = "2."
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Enabled = False
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(36, 144)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(72, 18)
        Me.Label20.TabIndex = 91
        Me.Label20.Text = "sebst lösen"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Enabled = False
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(20, 176)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(16, 18)
        Me.Label21.TabIndex = 90
        Me.Label21.Text = "3."
        '
        'Label22
        '
        Me.Label22.Enabled = False
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(36, 176)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(144, 32)
        Me.Label22.TabIndex = 91
        Me.Label22.Text = "Schaltflächen rechts als Hilfestellung nutzen"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Enabled = False
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(36, 112)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(126, 18)
        Me.Label5.TabIndex = 91
        Me.Label5.Text = "oder Beispiel nutzen"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Enabled = False
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(36, 16)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(579, 25)
        Me.Label23.TabIndex = 91
        Me.Label23.Text = "Hilfe und Anleitung beim Lösen einfacher bis schwieriger Sudokus"
        '
        'Label24
        '
        Me.Label24.Enabled = False
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(36, 328)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(164, 52)
        Me.Label24.TabIndex = 91
        Me.Label24.Text = "weitergehende Regeln beim Lösen sehr schwieriger Sudokus siehe"
        '
        'LLwiki
        '
        Me.LLwiki.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LLwiki.Location = New System.Drawing.Point(36, 288)
        Me.LLwiki.Name = "LLwiki"
        Me.LLwiki.Size = New System.Drawing.Size(136, 32)
        Me.LLwiki.TabIndex = 110
        Me.LLwiki.TabStop = True
        Me.LLwiki.Text = "http://de.wikipedia.org/wiki/Sudoku#Regeln_und_Begriffe"
        '
        'Label25
        '
        Me.Label25.Enabled = False
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(20, 240)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(180, 24)
        Me.Label25.TabIndex = 91
        Me.Label25.Text = "weiterführende externe Links"
        '
        'Label26
        '
        Me.Label26.Enabled = False
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(36, 268)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(168, 20)
        Me.Label26.TabIndex = 91
        Me.Label26.Text = "ausführliche Beschreibung"
        '
        'LLbleTro
        '
        Me.LLbleTro.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LLbleTro.Location = New System.Drawing.Point(36, 376)
        Me.LLbleTro.Name = "LLbleTro"
        Me.LLbleTro.Size = New System.Drawing.Size(136, 32)
        Me.LLbleTro.TabIndex = 110
        Me.LLbleTro.TabStop = True
        Me.LLbleTro.Text = "http://knobelseite.example/sudoku.html"
        '
        'LLahr
        '
        Me.LLahr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LLahr.Location = New System.Drawing.Point(36, 412)
        Me.LLahr.Name = "LLahr"
        Me.LLahr.Size = New System.Drawing.Size(144, 32)
        Me.LLahr.TabIndex = 110
        Me.LLahr.TabStop = True
        Me.LLahr.Text = "http://www.raetselhilfe.example/solving.php"
        '
        'btnEnde
        '
        Me.btnEnde.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEnde.Location = New System.Drawing.Point(436, 472)
        Me.btnEnde.Name = "btnEnde"
        Me.btnEnde.Size = New System.Drawing.Size(76, 28)
        Me.btnEnde.TabIndex = 1
        Me.btnEnde.Text = "Ende"
        '
        'btnLeeren
        '
        Me.btnLeeren.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLeeren.Location = New System.Drawing.Point(340, 472)
        Me.btnLeeren.Name = "btnLeeren"
        Me.btnLeeren.Size = New System.Drawing.Size(76, 28)
        Me.btnLeeren.TabIndex = 1
        Me.btnLeeren.Text = "Bild leeren"
        '
        'Sudoko
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(10, 24)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(888, 512)
        Me.Controls.Add(Me.LLwiki)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.btnShowVTwin)
        Me.Controls.Add(Me.btnElimVTwKand)
        Me.Controls.Add(Me.btn7)
        Me.Controls.Add(Me.btn8)
        Me.Controls.Add(Me.btn9)
        Me.Controls.Add(Me.btnX)
        Me.Controls.Add(Me.btn6)
        Me.Controls.Add(Me.btn2)
        Me.Controls.Add(Me.btn3)
        Me.Controls.Add(Me.btn4)
        Me.Controls.Add(Me.btn5)
        Me.Controls.Add(Me.Rahmen)
        Me.Controls.Add(Me.btnBeispiel)
        Me.Controls.Add(Me.Font10)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Font20)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.btn1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.btnShowKand)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.btnHideKand)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.btnShowDTwin)
        Me.Controls.Add(Me.btnElimDTwKand)
        Me.Controls.Add(Me.btnFillScan)
        Me.Controls.Add(Me.btnElimBZauss)
        Me.Controls.Add(Me.btnShowBZauss)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.btnElimBSauss)
        Me.Controls.Add(Me.btnShowBSauss)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.btnSetScan)
        Me.Controls.Add(Me.btnElimZBauss)
        Me.Controls.Add(Me.btnShowZBauss)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.btnElimSBauss)
        Me.Controls.Add(Me.btnShowSBauss)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.btnShowDTriple)
        Me.Controls.Add(Me.btnElimDTrpKand)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.btnShowVTriple)
        Me.Controls.Add(Me.btnElimVTrpKand)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.btnShowDQuad)
        Me.Controls.Add(Me.btnElimDQdKand)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.btnShowVQuad)
        Me.Controls.Add(Me.btnElimVQdKand)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.LLbleTro)
        Me.Controls.Add(Me.LLahr)
        Me.Controls.Add(Me.btnEnde)
        Me.Controls.Add(Me.btnLeeren)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Sudoko"
        Me.Text = "Sudoku"
        Me.Rahmen.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
