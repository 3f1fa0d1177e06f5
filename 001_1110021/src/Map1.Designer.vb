Partial Class Map1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Map1))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.gal18 = New System.Windows.Forms.Label
        Me.mal18 = New System.Windows.Forms.Label
        Me.monknopf18 = New System.Windows.Forms.Button
        Me.gal17 = New System.Windows.Forms.Label
        Me.mal17 = New System.Windows.Forms.Label
        Me.monknopf17 = New System.Windows.Forms.Button
        Me.gal16 = New System.Windows.Forms.Label
        Me.mal16 = New System.Windows.Forms.Label
        Me.monknopf16 = New System.Windows.Forms.Button
        Me.gal14 = New System.Windows.Forms.Label
        Me.mal14 = New System.Windows.Forms.Label
        Me.monknopf14 = New System.Windows.Forms.Button
        Me.gal15 = New System.Windows.Forms.Label
        Me.mal15 = New System.Windows.Forms.Label
        Me.monknopf15 = New System.Windows.Forms.Button
        Me.gal13 = New System.Windows.Forms.Label
        Me.mal13 = New System.Windows.Forms.Label
        Me.monknopf13 = New System.Windows.Forms.Button
        Me.gal12 = New System.Windows.Forms.Label
        Me.mal12 = New System.Windows.Forms.Label
        Me.monknopf12 = New System.Windows.Forms.Button
        Me.gal11 = New System.Windows.Forms.Label
        Me.mal11 = New System.Windows.Forms.Label
        Me.monknopf11 = New System.Windows.Forms.Button
        Me.gal10 = New System.Windows.Forms.Label
        Me.mal10 = New System.Windows.Forms.Label
        Me.monknopf10 = New System.Windows.Forms.Button
        Me.gal9 = New System.Windows.Forms.Label
        Me.mal9 = New System.Windows.Forms.Label
        Me.monknopf9 = New System.Windows.Forms.Button
        Me.gal8 = New System.Windows.Forms.Label
        Me.mal8 = New System.Windows.Forms.Label
        Me.monknopf8 = New System.Windows.Forms.Button
        Me.gal7 = New System.Windows.Forms.Label
        Me.mal7 = New System.Windows.Forms.Label
        Me.monknopf7 = New System.Windows.Forms.Button
        Me.gal6 = New System.Windows.Forms.Label
        Me.mal6 = New System.Windows.Forms.Label
        Me.monknopf6 = New System.Windows.Forms.Button
        Me.gal5 = New System.Windows.Forms.Label
        Me.mal5 = New System.Windows.Forms.Label
        Me.monknopf5 = New System.Windows.Forms.Button
        Me.gal4 = New System.Windows.Forms.Label
        Me.mal4 = New System.Windows.Forms.Label
        Me.monknopf4 = New System.Windows.Forms.Button
        Me.gal3 = New System.Windows.Forms.Label
        Me.mal3 = New System.Windows.Forms.Label
        Me.monknopf3 = New System.Windows.Forms.Button
        Me.gal2 = New System.Windows.Forms.Label
        Me.mal2 = New System.Windows.Forms.Label
        Me.monknopf2 = New System.Windows.Forms.Button
        Me.gal1 = New System.Windows.Forms.Label
        Me.mal1 = New System.Windows.Forms.Label
        Me.monknopf1 = New System.Windows.Forms.Button
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.Button7 = New System.Windows.Forms.Button
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.Label13 = New System.Windows.Forms.Label
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.Label22 = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.Button6 = New System.Windows.Forms.Button
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.Button5 = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.ti1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label16 = New System.Windows.Forms.Label
        Me.ti2 = New System.Windows.Forms.Timer(Me.components)
        Me.ti3 = New System.Windows.Forms.Timer(Me.components)
        Me.ti4 = New System.Windows.Forms.Timer(Me.components)
        Me.ti5 = New System.Windows.Forms.Timer(Me.components)
        Me.ti6 = New System.Windows.Forms.Timer(Me.components)
        Me.ti7 = New System.Windows.Forms.Timer(Me.components)
        Me.ti8 = New System.Windows.Forms.Timer(Me.components)
        Me.ti9 = New System.Windows.Forms.Timer(Me.components)
        Me.ti10 = New System.Windows.Forms.Timer(Me.components)
        Me.ti11 = New System.Windows.Forms.Timer(Me.components)
        Me.ti12 = New System.Windows.Forms.Timer(Me.components)
        Me.ti13 = New System.Windows.Forms.Timer(Me.components)
        Me.ti14 = New System.Windows.Forms.Timer(Me.components)
        Me.ti15 = New System.Windows.Forms.Timer(Me.components)
        Me.ti16 = New System.Windows.Forms.Timer(Me.components)
        Me.ti17 = New System.Windows.Forms.Timer(Me.components)
        Me.ti18 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel9.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel8.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Interval = 40
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(12, 26)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(31, 30)
        Me.Panel1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Comic Sans MS", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(639, 341)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(76, 38)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Lädt"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label17)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.Button3)
        Me.Panel2.Controls.Add(Me.Button2)
        Me.Panel2.Controls.Add(Me.Button1)
        Me.Panel2.Location = New System.Drawing.Point(111, 39)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1144, 28)
        Me.Panel2.TabIndex = 1
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label17.Location = New System.Drawing.Point(676, 6)
        Me.Label17.MinimumSize = New System.Drawing.Size(280, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(280, 16)
        Me.Label17.TabIndex = 5
        Me.Label17.Text = "Map: Borgmixes Fels Borb Map1 - MIX1"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(1039, 3)
        Me.Label11.MinimumSize = New System.Drawing.Size(100, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(100, 24)
        Me.Label11.TabIndex = 4
        Me.Label11.Text = "0"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(969, 5)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(71, 20)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "SCORE"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(242, 2)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(83, 23)
        Me.Button3.TabIndex = 2
        Me.Button3.TabStop = False
        Me.Button3.Text = "Reset"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(97, 2)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(139, 23)
        Me.Button2.TabIndex = 1
        Me.Button2.TabStop = False
        Me.Button2.Text = "Zurück zum Hauptmenü"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(3, 2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(88, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.TabStop = False
        Me.Button1.Text = "Beenden"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(12, 62)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(42, 23)
        Me.Button4.TabIndex = 2
        Me.Button4.Text = "(leer)"
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button4.Visible = False
        '
        'Panel3
        '
        Me.Panel3.BackgroundImage = My.Resources.Resources.ww1
        Me.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel3.Controls.Add(Me.gal18)
        Me.Panel3.Controls.Add(Me.mal18)
        Me.Panel3.Controls.Add(Me.monknopf18)
        Me.Panel3.Controls.Add(Me.gal17)
        Me.Panel3.Controls.Add(Me.mal17)
        Me.Panel3.Controls.Add(Me.monknopf17)
        Me.Panel3.Controls.Add(Me.gal16)
        Me.Panel3.Controls.Add(Me.mal16)
        Me.Panel3.Controls.Add(Me.monknopf16)
        Me.Panel3.Controls.Add(Me.gal14)
        Me.Panel3.Controls.Add(Me.mal14)
        Me.Panel3.Controls.Add(Me.monknopf14)
        Me.Panel3.Controls.Add(Me.gal15)
        Me.Panel3.Controls.Add(Me.mal15)
        Me.Panel3.Controls.Add(Me.monknopf15)
        Me.Panel3.Controls.Add(Me.gal13)
        Me.Panel3.Controls.Add(Me.mal13)
        Me.Panel3.Controls.Add(Me.monknopf13)
        Me.Panel3.Controls.Add(Me.gal12)
        Me.Panel3.Controls.Add(Me.mal12)
        Me.Panel3.Controls.Add(Me.monknopf12)
        Me.Panel3.Controls.Add(Me.gal11)
        Me.Panel3.Controls.Add(Me.mal11)
        Me.Panel3.Controls.Add(Me.monknopf11)
        Me.Panel3.Controls.Add(Me.gal10)
        Me.Panel3.Controls.Add(Me.mal10)
        Me.Panel3.Controls.Add(Me.monknopf10)
        Me.Panel3.Controls.Add(Me.gal9)
        Me.Panel3.Controls.Add(Me.mal9)
        Me.Panel3.Controls.Add(Me.monknopf9)
        Me.Panel3.Controls.Add(Me.gal8)
        Me.Panel3.Controls.Add(Me.mal8)
        Me.Panel3.Controls.Add(Me.monknopf8)
        Me.Panel3.Controls.Add(Me.gal7)
        Me.Panel3.Controls.Add(Me.mal7)
        Me.Panel3.Controls.Add(Me.monknopf7)
        Me.Panel3.Controls.Add(Me.gal6)
        Me.Panel3.Controls.Add(Me.mal6)
        Me.Panel3.Controls.Add(Me.monknopf6)
        Me.Panel3.Controls.Add(Me.gal5)
        Me.Panel3.Controls.Add(Me.mal5)
        Me.Panel3.Controls.Add(Me.monknopf5)
        Me.Panel3.Controls.Add(Me.gal4)
        Me.Panel3.Controls.Add(Me.mal4)
        Me.Panel3.Controls.Add(Me.monknopf4)
        Me.Panel3.Controls.Add(Me.gal3)
        Me.Panel3.Controls.Add(Me.mal3)
        Me.Panel3.Controls.Add(Me.monknopf3)
        Me.Panel3.Controls.Add(Me.gal2)
        Me.Panel3.Controls.Add(Me.mal2)
        Me.Panel3.Controls.Add(Me.monknopf2)
        Me.Panel3.Controls.Add(Me.gal1)
        Me.Panel3.Controls.Add(Me.mal1)
        Me.Panel3.Controls.Add(Me.monknopf1)
        Me.Panel3.Location = New System.Drawing.Point(19, 18)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1105, 482)
        Me.Panel3.TabIndex = 3
        '
        'gal18
        '
        Me.gal18.AutoSize = True
        Me.gal18.BackColor = System.Drawing.Color.Transparent
        Me.gal18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gal18.Location = New System.Drawing.Point(451, 100)
        Me.gal18.MinimumSize = New System.Drawing.Size(70, 0)
        Me.gal18.Name = "gal18"
        Me.gal18.Size = New System.Drawing.Size(70, 13)
        Me.gal18.TabIndex = 53
        Me.gal18.Text = "Gold +208"
        Me.gal18.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.gal18.Visible = False
        '
        'mal18
        '
        Me.mal18.AutoSize = True
        Me.mal18.Location = New System.Drawing.Point(447, 126)
        Me.mal18.Name = "mal18"
        Me.mal18.Size = New System.Drawing.Size(76, 13)
        Me.mal18.TabIndex = 52
        Me.mal18.Text = "21/21 Ang: 64"
        Me.mal18.Visible = False
        '
        'monknopf18
        '
        Me.monknopf18.BackgroundImage = My.Resources.Resources.fip2
        Me.monknopf18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.monknopf18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.monknopf18.Location = New System.Drawing.Point(464, 69)
        Me.monknopf18.Name = "monknopf18"
        Me.monknopf18.Size = New System.Drawing.Size(44, 55)
        Me.monknopf18.TabIndex = 51
        Me.monknopf18.TabStop = False
        Me.monknopf18.UseVisualStyleBackColor = True
        Me.monknopf18.Visible = False
        '
        'gal17
        '
        Me.gal17.AutoSize = True
        Me.gal17.BackColor = System.Drawing.Color.Transparent
        Me.gal17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gal17.Location = New System.Drawing.Point(133, 300)
        Me.gal17.MinimumSize = New System.Drawing.Size(70, 0)
        Me.gal17.Name = "gal17"
        Me.gal17.Size = New System.Drawing.Size(70, 13)
        Me.gal17.TabIndex = 50
        Me.gal17.Text = "Gold +175"
        Me.gal17.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.gal17.Visible = False
        '
        'mal17
        '
        Me.mal17.AutoSize = True
        Me.mal17.Location = New System.Drawing.Point(129, 320)
        Me.mal17.Name = "mal17"
        Me.mal17.Size = New System.Drawing.Size(76, 13)
        Me.mal17.TabIndex = 49
        Me.mal17.Text = "22/22 Ang: 33"
        Me.mal17.Visible = False
        '
        'monknopf17
        '
        Me.monknopf17.BackgroundImage = CType(resources.GetObject("monknopf17.BackgroundImage"), System.Drawing.Image)
        Me.monknopf17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.monknopf17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.monknopf17.Location = New System.Drawing.Point(145, 275)
        Me.monknopf17.Name = "monknopf17"
        Me.monknopf17.Size = New System.Drawing.Size(49, 45)
        Me.monknopf17.TabIndex = 48
        Me.monknopf17.TabStop = False
        Me.monknopf17.UseVisualStyleBackColor = True
        Me.monknopf17.Visible = False
        '
        'gal16
        '
        Me.gal16.AutoSize = True
        Me.gal16.BackColor = System.Drawing.Color.Transparent
        Me.gal16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gal16.Location = New System.Drawing.Point(558, 104)
        Me.gal16.MinimumSize = New System.Drawing.Size(70, 0)
        Me.gal16.Name = "gal16"
        Me.gal16.Size = New System.Drawing.Size(70, 13)
        Me.gal16.TabIndex = 47
        Me.gal16.Text = "Gold +232"
        Me.gal16.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.gal16.Visible = False
        '
        'mal16
        '
        Me.mal16.AutoSize = True
        Me.mal16.Location = New System.Drawing.Point(555, 130)
        Me.mal16.Name = "mal16"
        Me.mal16.Size = New System.Drawing.Size(76, 13)
        Me.mal16.TabIndex = 46
        Me.mal16.Text = "21/21 Ang: 64"
        Me.mal16.Visible = False
        '
        'monknopf16
        '
        Me.monknopf16.BackgroundImage = My.Resources.Resources.fip2
        Me.monknopf16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.monknopf16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.monknopf16.Location = New System.Drawing.Point(571, 73)
        Me.monknopf16.Name = "monknopf16"
        Me.monknopf16.Size = New System.Drawing.Size(44, 55)
        Me.monknopf16.TabIndex = 45
        Me.monknopf16.TabStop = False
        Me.monknopf16.UseVisualStyleBackColor = True
        Me.monknopf16.Visible = False
        '
        'gal14
        '
        Me.gal14.AutoSize = True
        Me.gal14.BackColor = System.Drawing.Color.Transparent
        Me.gal14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gal14.Location = New System.Drawing.Point(530, 282)
        Me.gal14.MinimumSize = New System.Drawing.Size(70, 0)
        Me.gal14.Name = "gal14"
        Me.gal14.Size = New System.Drawing.Size(70, 13)
        Me.gal14.TabIndex = 44
        Me.gal14.Text = "Gold +144"
        Me.gal14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.gal14.Visible = False
        '
        'mal14
        '
        Me.mal14.AutoSize = True
        Me.mal14.Location = New System.Drawing.Point(533, 307)
        Me.mal14.Name = "mal14"
        Me.mal14.Size = New System.Drawing.Size(64, 13)
        Me.mal14.TabIndex = 43
        Me.mal14.Text = "9/9 Ang: 38"
        Me.mal14.Visible = False
        '
        'monknopf14
        '
        Me.monknopf14.BackgroundImage = My.Resources.Resources.Borg
        Me.monknopf14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.monknopf14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.monknopf14.Location = New System.Drawing.Point(545, 268)
        Me.monknopf14.Name = "monknopf14"
        Me.monknopf14.Size = New System.Drawing.Size(38, 38)
        Me.monknopf14.TabIndex = 42
        Me.monknopf14.TabStop = False
        Me.monknopf14.UseVisualStyleBackColor = True
        Me.monknopf14.Visible = False
        '
        'gal15
        '
        Me.gal15.AutoSize = True
        Me.gal15.BackColor = System.Drawing.Color.Transparent
        Me.gal15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gal15.Location = New System.Drawing.Point(694, 282)
        Me.gal15.MinimumSize = New System.Drawing.Size(70, 0)
        Me.gal15.Name = "gal15"
        Me.gal15.Size = New System.Drawing.Size(70, 13)
        Me.gal15.TabIndex = 41
        Me.gal15.Text = "Gold +156"
        Me.gal15.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.gal15.Visible = False
        '
        'mal15
        '
        Me.mal15.AutoSize = True
        Me.mal15.Location = New System.Drawing.Point(697, 307)
        Me.mal15.Name = "mal15"
        Me.mal15.Size = New System.Drawing.Size(64, 13)
        Me.mal15.TabIndex = 40
        Me.mal15.Text = "8/8 Ang: 41"
        Me.mal15.Visible = False
        '
        'monknopf15
        '
        Me.monknopf15.BackgroundImage = My.Resources.Resources.Borg
        Me.monknopf15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.monknopf15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.monknopf15.Location = New System.Drawing.Point(709, 268)
        Me.monknopf15.Name = "monknopf15"
        Me.monknopf15.Size = New System.Drawing.Size(38, 38)
        Me.monknopf15.TabIndex = 39
        Me.monknopf15.TabStop = False
        Me.monknopf15.UseVisualStyleBackColor = True
        Me.monknopf15.Visible = False
        '
        'gal13
        '
        Me.gal13.AutoSize = True
        Me.gal13.BackColor = System.Drawing.Color.Transparent
        Me.gal13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gal13.Location = New System.Drawing.Point(609, 310)
        Me.gal13.MinimumSize = New System.Drawing.Size(70, 0)
        Me.gal13.Name = "gal13"
        Me.gal13.Size = New System.Drawing.Size(70, 13)
        Me.gal13.TabIndex = 38
        Me.gal13.Text = "Gold +322"
        Me.gal13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.gal13.Visible = False
        '
        'mal13
        '
        Me.mal13.AutoSize = True
        Me.mal13.Location = New System.Drawing.Point(606, 334)
        Me.mal13.Name = "mal13"
        Me.mal13.Size = New System.Drawing.Size(76, 13)
        Me.mal13.TabIndex = 37
        Me.mal13.Text = "32/32 Ang: 54"
        Me.mal13.Visible = False
        '
        'monknopf13
        '
        Me.monknopf13.BackgroundImage = My.Resources.Resources.Borg
        Me.monknopf13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.monknopf13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.monknopf13.Location = New System.Drawing.Point(616, 277)
        Me.monknopf13.Name = "monknopf13"
        Me.monknopf13.Size = New System.Drawing.Size(56, 56)
        Me.monknopf13.TabIndex = 36
        Me.monknopf13.TabStop = False
        Me.monknopf13.UseVisualStyleBackColor = True
        Me.monknopf13.Visible = False
        '
        'gal12
        '
        Me.gal12.AutoSize = True
        Me.gal12.BackColor = System.Drawing.Color.Transparent
        Me.gal12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gal12.Location = New System.Drawing.Point(195, 153)
        Me.gal12.MinimumSize = New System.Drawing.Size(70, 0)
        Me.gal12.Name = "gal12"
        Me.gal12.Size = New System.Drawing.Size(70, 13)
        Me.gal12.TabIndex = 35
        Me.gal12.Text = "Gold +112"
        Me.gal12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.gal12.Visible = False
        '
        'mal12
        '
        Me.mal12.AutoSize = True
        Me.mal12.Location = New System.Drawing.Point(191, 178)
        Me.mal12.Name = "mal12"
        Me.mal12.Size = New System.Drawing.Size(76, 13)
        Me.mal12.TabIndex = 34
        Me.mal12.Text = "13/13 Ang: 32"
        Me.mal12.Visible = False
        '
        'monknopf12
        '
        Me.monknopf12.BackgroundImage = My.Resources.Resources.bob1
        Me.monknopf12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.monknopf12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.monknopf12.Location = New System.Drawing.Point(210, 139)
        Me.monknopf12.Name = "monknopf12"
        Me.monknopf12.Size = New System.Drawing.Size(38, 38)
        Me.monknopf12.TabIndex = 33
        Me.monknopf12.TabStop = False
        Me.monknopf12.UseVisualStyleBackColor = True
        Me.monknopf12.Visible = False
        '
        'gal11
        '
        Me.gal11.AutoSize = True
        Me.gal11.BackColor = System.Drawing.Color.Transparent
        Me.gal11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gal11.Location = New System.Drawing.Point(261, 104)
        Me.gal11.MinimumSize = New System.Drawing.Size(70, 0)
        Me.gal11.Name = "gal11"
        Me.gal11.Size = New System.Drawing.Size(70, 13)
        Me.gal11.TabIndex = 32
        Me.gal11.Text = "Gold +148"
        Me.gal11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.gal11.Visible = False
        '
        'mal11
        '
        Me.mal11.AutoSize = True
        Me.mal11.Location = New System.Drawing.Point(259, 129)
        Me.mal11.Name = "mal11"
        Me.mal11.Size = New System.Drawing.Size(76, 13)
        Me.mal11.TabIndex = 31
        Me.mal11.Text = "14/14 Ang: 33"
        Me.mal11.Visible = False
        '
        'monknopf11
        '
        Me.monknopf11.BackgroundImage = My.Resources.Resources.bob1
        Me.monknopf11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.monknopf11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.monknopf11.Location = New System.Drawing.Point(277, 90)
        Me.monknopf11.Name = "monknopf11"
        Me.monknopf11.Size = New System.Drawing.Size(38, 38)
        Me.monknopf11.TabIndex = 30
        Me.monknopf11.TabStop = False
        Me.monknopf11.UseVisualStyleBackColor = True
        Me.monknopf11.Visible = False
        '
        'gal10
        '
        Me.gal10.AutoSize = True
        Me.gal10.BackColor = System.Drawing.Color.Transparent
        Me.gal10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gal10.Location = New System.Drawing.Point(719, 83)
        Me.gal10.MinimumSize = New System.Drawing.Size(70, 0)
        Me.gal10.Name = "gal10"
        Me.gal10.Size = New System.Drawing.Size(70, 13)
        Me.gal10.TabIndex = 29
        Me.gal10.Text = "Gold +56"
        Me.gal10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.gal10.Visible = False
        '
        'mal10
        '
        Me.mal10.AutoSize = True
        Me.mal10.Location = New System.Drawing.Point(722, 108)
        Me.mal10.Name = "mal10"
        Me.mal10.Size = New System.Drawing.Size(64, 13)
        Me.mal10.TabIndex = 28
        Me.mal10.Text = "3/3 Ang: 22"
        Me.mal10.Visible = False
        '
        'monknopf10
        '
        Me.monknopf10.BackgroundImage = My.Resources.Resources.mouse41
        Me.monknopf10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.monknopf10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.monknopf10.Location = New System.Drawing.Point(734, 69)
        Me.monknopf10.Name = "monknopf10"
        Me.monknopf10.Size = New System.Drawing.Size(38, 38)
        Me.monknopf10.TabIndex = 27
        Me.monknopf10.TabStop = False
        Me.monknopf10.UseVisualStyleBackColor = True
        Me.monknopf10.Visible = False
        '
        'gal9
        '
        Me.gal9.AutoSize = True
        Me.gal9.BackColor = System.Drawing.Color.Transparent
        Me.gal9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gal9.Location = New System.Drawing.Point(818, 79)
        Me.gal9.MinimumSize = New System.Drawing.Size(70, 0)
        Me.gal9.Name = "gal9"
        Me.gal9.Size = New System.Drawing.Size(70, 13)
        Me.gal9.TabIndex = 26
        Me.gal9.Text = "Gold +65"
        Me.gal9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.gal9.Visible = False
        '
        'mal9
        '
        Me.mal9.AutoSize = True
        Me.mal9.Location = New System.Drawing.Point(821, 104)
        Me.mal9.Name = "mal9"
        Me.mal9.Size = New System.Drawing.Size(64, 13)
        Me.mal9.TabIndex = 25
        Me.mal9.Text = "3/3 Ang: 22"
        Me.mal9.Visible = False
        '
        'monknopf9
        '
        Me.monknopf9.BackgroundImage = My.Resources.Resources.mouse41
        Me.monknopf9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.monknopf9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.monknopf9.Location = New System.Drawing.Point(833, 65)
        Me.monknopf9.Name = "monknopf9"
        Me.monknopf9.Size = New System.Drawing.Size(38, 38)
        Me.monknopf9.TabIndex = 24
        Me.monknopf9.TabStop = False
        Me.monknopf9.UseVisualStyleBackColor = True
        Me.monknopf9.Visible = False
        '
        'gal8
        '
        Me.gal8.AutoSize = True
        Me.gal8.BackColor = System.Drawing.Color.Transparent
        Me.gal8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gal8.Location = New System.Drawing.Point(306, 294)
        Me.gal8.MinimumSize = New System.Drawing.Size(70, 0)
        Me.gal8.Name = "gal8"
        Me.gal8.Size = New System.Drawing.Size(70, 13)
        Me.gal8.TabIndex = 23
        Me.gal8.Text = "Gold +448"
        Me.gal8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.gal8.Visible = False
        '
        'mal8
        '
        Me.mal8.AutoSize = True
        Me.mal8.Location = New System.Drawing.Point(303, 325)
        Me.mal8.Name = "mal8"
        Me.mal8.Size = New System.Drawing.Size(76, 13)
        Me.mal8.TabIndex = 22
        Me.mal8.Text = "30/30 Ang: 42"
        Me.mal8.Visible = False
        '
        'monknopf8
        '
        Me.monknopf8.BackgroundImage = My.Resources.Resources.Exdinomini1
        Me.monknopf8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.monknopf8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.monknopf8.Location = New System.Drawing.Point(308, 264)
        Me.monknopf8.Name = "monknopf8"
        Me.monknopf8.Size = New System.Drawing.Size(67, 60)
        Me.monknopf8.TabIndex = 21
        Me.monknopf8.TabStop = False
        Me.monknopf8.UseVisualStyleBackColor = True
        Me.monknopf8.Visible = False
        '
        'gal7
        '
        Me.gal7.AutoSize = True
        Me.gal7.BackColor = System.Drawing.Color.Transparent
        Me.gal7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gal7.Location = New System.Drawing.Point(830, 279)
        Me.gal7.MinimumSize = New System.Drawing.Size(70, 0)
        Me.gal7.Name = "gal7"
        Me.gal7.Size = New System.Drawing.Size(70, 13)
        Me.gal7.TabIndex = 20
        Me.gal7.Text = "Gold +102"
        Me.gal7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.gal7.Visible = False
        '
        'mal7
        '
        Me.mal7.AutoSize = True
        Me.mal7.Location = New System.Drawing.Point(833, 309)
        Me.mal7.Name = "mal7"
        Me.mal7.Size = New System.Drawing.Size(64, 13)
        Me.mal7.TabIndex = 19
        Me.mal7.Text = "5/5 Ang: 33"
        Me.mal7.Visible = False
        '
        'monknopf7
        '
        Me.monknopf7.BackgroundImage = My.Resources.Resources.ge1
        Me.monknopf7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.monknopf7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.monknopf7.Location = New System.Drawing.Point(845, 246)
        Me.monknopf7.Name = "monknopf7"
        Me.monknopf7.Size = New System.Drawing.Size(38, 62)
        Me.monknopf7.TabIndex = 18
        Me.monknopf7.TabStop = False
        Me.monknopf7.UseVisualStyleBackColor = True
        Me.monknopf7.Visible = False
        '
        'gal6
        '
        Me.gal6.AutoSize = True
        Me.gal6.BackColor = System.Drawing.Color.Transparent
        Me.gal6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gal6.Location = New System.Drawing.Point(912, 265)
        Me.gal6.MinimumSize = New System.Drawing.Size(70, 0)
        Me.gal6.Name = "gal6"
        Me.gal6.Size = New System.Drawing.Size(70, 13)
        Me.gal6.TabIndex = 17
        Me.gal6.Text = "Gold +90"
        Me.gal6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.gal6.Visible = False
        '
        'mal6
        '
        Me.mal6.AutoSize = True
        Me.mal6.Location = New System.Drawing.Point(916, 295)
        Me.mal6.Name = "mal6"
        Me.mal6.Size = New System.Drawing.Size(64, 13)
        Me.mal6.TabIndex = 16
        Me.mal6.Text = "6/6 Ang: 33"
        Me.mal6.Visible = False
        '
        'monknopf6
        '
        Me.monknopf6.BackgroundImage = My.Resources.Resources.ge1
        Me.monknopf6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.monknopf6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.monknopf6.Location = New System.Drawing.Point(928, 232)
        Me.monknopf6.Name = "monknopf6"
        Me.monknopf6.Size = New System.Drawing.Size(38, 62)
        Me.monknopf6.TabIndex = 15
        Me.monknopf6.TabStop = False
        Me.monknopf6.UseVisualStyleBackColor = True
        Me.monknopf6.Visible = False
        '
        'gal5
        '
        Me.gal5.AutoSize = True
        Me.gal5.BackColor = System.Drawing.Color.Transparent
        Me.gal5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gal5.Location = New System.Drawing.Point(399, 309)
        Me.gal5.MinimumSize = New System.Drawing.Size(70, 0)
        Me.gal5.Name = "gal5"
        Me.gal5.Size = New System.Drawing.Size(70, 13)
        Me.gal5.TabIndex = 14
        Me.gal5.Text = "Gold +180"
        Me.gal5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.gal5.Visible = False
        '
        'mal5
        '
        Me.mal5.AutoSize = True
        Me.mal5.Location = New System.Drawing.Point(396, 334)
        Me.mal5.Name = "mal5"
        Me.mal5.Size = New System.Drawing.Size(76, 13)
        Me.mal5.TabIndex = 13
        Me.mal5.Text = "22/22 Ang: 32"
        Me.mal5.Visible = False
        '
        'monknopf5
        '
        Me.monknopf5.BackgroundImage = My.Resources.Resources.mox3
        Me.monknopf5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.monknopf5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.monknopf5.Location = New System.Drawing.Point(410, 285)
        Me.monknopf5.Name = "monknopf5"
        Me.monknopf5.Size = New System.Drawing.Size(49, 45)
        Me.monknopf5.TabIndex = 12
        Me.monknopf5.TabStop = False
        Me.monknopf5.UseVisualStyleBackColor = True
        Me.monknopf5.Visible = False
        '
        'gal4
        '
        Me.gal4.AutoSize = True
        Me.gal4.BackColor = System.Drawing.Color.Transparent
        Me.gal4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gal4.Location = New System.Drawing.Point(92, 229)
        Me.gal4.MinimumSize = New System.Drawing.Size(70, 0)
        Me.gal4.Name = "gal4"
        Me.gal4.Size = New System.Drawing.Size(70, 13)
        Me.gal4.TabIndex = 11
        Me.gal4.Text = "Gold +151"
        Me.gal4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.gal4.Visible = False
        '
        'mal4
        '
        Me.mal4.AutoSize = True
        Me.mal4.Location = New System.Drawing.Point(89, 249)
        Me.mal4.Name = "mal4"
        Me.mal4.Size = New System.Drawing.Size(76, 13)
        Me.mal4.TabIndex = 10
        Me.mal4.Text = "20/20 Ang: 31"
        Me.mal4.Visible = False
        '
        'monknopf4
        '
        Me.monknopf4.BackgroundImage = CType(resources.GetObject("monknopf4.BackgroundImage"), System.Drawing.Image)
        Me.monknopf4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.monknopf4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.monknopf4.Location = New System.Drawing.Point(102, 204)
        Me.monknopf4.Name = "monknopf4"
        Me.monknopf4.Size = New System.Drawing.Size(49, 45)
        Me.monknopf4.TabIndex = 9
        Me.monknopf4.TabStop = False
        Me.monknopf4.UseVisualStyleBackColor = True
        Me.monknopf4.Visible = False
        '
        'gal3
        '
        Me.gal3.AutoSize = True
        Me.gal3.BackColor = System.Drawing.Color.Transparent
        Me.gal3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gal3.Location = New System.Drawing.Point(122, 126)
        Me.gal3.MinimumSize = New System.Drawing.Size(70, 0)
        Me.gal3.Name = "gal3"
        Me.gal3.Size = New System.Drawing.Size(70, 13)
        Me.gal3.TabIndex = 8
        Me.gal3.Text = "Gold +98"
        Me.gal3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.gal3.Visible = False
        '
        'mal3
        '
        Me.mal3.AutoSize = True
        Me.mal3.Location = New System.Drawing.Point(118, 151)
        Me.mal3.Name = "mal3"
        Me.mal3.Size = New System.Drawing.Size(76, 13)
        Me.mal3.TabIndex = 7
        Me.mal3.Text = "16/16 Ang: 34"
        Me.mal3.Visible = False
        '
        'monknopf3
        '
        Me.monknopf3.BackgroundImage = My.Resources.Resources.bob1
        Me.monknopf3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.monknopf3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.monknopf3.Location = New System.Drawing.Point(137, 112)
        Me.monknopf3.Name = "monknopf3"
        Me.monknopf3.Size = New System.Drawing.Size(38, 38)
        Me.monknopf3.TabIndex = 6
        Me.monknopf3.TabStop = False
        Me.monknopf3.UseVisualStyleBackColor = True
        Me.monknopf3.Visible = False
        '
        'gal2
        '
        Me.gal2.AutoSize = True
        Me.gal2.BackColor = System.Drawing.Color.Transparent
        Me.gal2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gal2.Location = New System.Drawing.Point(938, 180)
        Me.gal2.MinimumSize = New System.Drawing.Size(70, 0)
        Me.gal2.Name = "gal2"
        Me.gal2.Size = New System.Drawing.Size(70, 13)
        Me.gal2.TabIndex = 5
        Me.gal2.Text = "Gold +52"
        Me.gal2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.gal2.Visible = False
        '
        'mal2
        '
        Me.mal2.AutoSize = True
        Me.mal2.Location = New System.Drawing.Point(939, 204)
        Me.mal2.Name = "mal2"
        Me.mal2.Size = New System.Drawing.Size(64, 13)
        Me.mal2.TabIndex = 4
        Me.mal2.Text = "2/2 Ang: 25"
        Me.mal2.Visible = False
        '
        'monknopf2
        '
        Me.monknopf2.BackgroundImage = CType(resources.GetObject("monknopf2.BackgroundImage"), System.Drawing.Image)
        Me.monknopf2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.monknopf2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.monknopf2.Location = New System.Drawing.Point(954, 165)
        Me.monknopf2.Name = "monknopf2"
        Me.monknopf2.Size = New System.Drawing.Size(38, 38)
        Me.monknopf2.TabIndex = 3
        Me.monknopf2.TabStop = False
        Me.monknopf2.UseVisualStyleBackColor = True
        Me.monknopf2.Visible = False
        '
        'gal1
        '
        Me.gal1.AutoSize = True
        Me.gal1.BackColor = System.Drawing.Color.Transparent
        Me.gal1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gal1.Location = New System.Drawing.Point(907, 114)
        Me.gal1.MinimumSize = New System.Drawing.Size(70, 0)
        Me.gal1.Name = "gal1"
        Me.gal1.Size = New System.Drawing.Size(70, 13)
        Me.gal1.TabIndex = 2
        Me.gal1.Text = "Gold +60"
        Me.gal1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.gal1.Visible = False
        '
        'mal1
        '
        Me.mal1.AutoSize = True
        Me.mal1.Location = New System.Drawing.Point(908, 139)
        Me.mal1.Name = "mal1"
        Me.mal1.Size = New System.Drawing.Size(64, 13)
        Me.mal1.TabIndex = 1
        Me.mal1.Text = "3/3 Ang: 20"
        Me.mal1.Visible = False
        '
        'monknopf1
        '
        Me.monknopf1.BackgroundImage = CType(resources.GetObject("monknopf1.BackgroundImage"), System.Drawing.Image)
        Me.monknopf1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.monknopf1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.monknopf1.Location = New System.Drawing.Point(922, 100)
        Me.monknopf1.Name = "monknopf1"
        Me.monknopf1.Size = New System.Drawing.Size(38, 38)
        Me.monknopf1.TabIndex = 0
        Me.monknopf1.TabStop = False
        Me.monknopf1.UseVisualStyleBackColor = True
        Me.monknopf1.Visible = False
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Panel12)
        Me.Panel4.Controls.Add(Me.Panel11)
        Me.Panel4.Controls.Add(Me.Panel9)
        Me.Panel4.Controls.Add(Me.Panel8)
        Me.Panel4.Controls.Add(Me.Panel7)
        Me.Panel4.Controls.Add(Me.Panel6)
        Me.Panel4.Location = New System.Drawing.Point(91, 625)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1182, 126)
        Me.Panel4.TabIndex = 4
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel12.Controls.Add(Me.Button7)
        Me.Panel12.Controls.Add(Me.Label15)
        Me.Panel12.Controls.Add(Me.Label14)
        Me.Panel12.Location = New System.Drawing.Point(1047, 14)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(114, 97)
        Me.Panel12.TabIndex = 9
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(6, 69)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(103, 23)
        Me.Button7.TabIndex = 4
        Me.Button7.Text = "Runde Beenden"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(3, 38)
        Me.Label15.MinimumSize = New System.Drawing.Size(110, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(110, 29)
        Me.Label15.TabIndex = 3
        Me.Label15.Text = "0"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(3, 4)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(110, 29)
        Me.Label14.TabIndex = 2
        Me.Label14.Text = "Angriffe:"
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel11.Controls.Add(Me.Label21)
        Me.Panel11.Controls.Add(Me.Label20)
        Me.Panel11.Controls.Add(Me.Label12)
        Me.Panel11.Controls.Add(Me.Button9)
        Me.Panel11.Controls.Add(Me.Button10)
        Me.Panel11.Controls.Add(Me.Label13)
        Me.Panel11.Location = New System.Drawing.Point(715, 14)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(309, 97)
        Me.Panel11.TabIndex = 8
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(32, 54)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(115, 29)
        Me.Label21.TabIndex = 7
        Me.Label21.Text = "Rüstung:"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(15, 12)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(145, 29)
        Me.Label20.TabIndex = 6
        Me.Label20.Text = "Angriffkraft:"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(155, 57)
        Me.Label12.MinimumSize = New System.Drawing.Size(40, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(40, 29)
        Me.Label12.TabIndex = 5
        Me.Label12.Text = "4"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Button9
        '
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.Location = New System.Drawing.Point(205, 56)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(91, 29)
        Me.Button9.TabIndex = 4
        Me.Button9.TabStop = False
        Me.Button9.Text = "+5   20 Gold"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.Location = New System.Drawing.Point(205, 14)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(91, 29)
        Me.Button10.TabIndex = 3
        Me.Button10.TabStop = False
        Me.Button10.Text = "+1   60 Gold"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(165, 13)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(27, 29)
        Me.Label13.TabIndex = 2
        Me.Label13.Text = "1"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel9.Controls.Add(Me.Label22)
        Me.Panel9.Controls.Add(Me.PictureBox2)
        Me.Panel9.Controls.Add(Me.Label10)
        Me.Panel9.Location = New System.Drawing.Point(417, 14)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(274, 97)
        Me.Panel9.TabIndex = 7
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(22, 49)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(105, 37)
        Me.Label22.TabIndex = 4
        Me.Label22.Text = "Leben"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Lime
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Location = New System.Drawing.Point(17, 14)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(240, 28)
        Me.PictureBox2.TabIndex = 3
        Me.PictureBox2.TabStop = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(123, 50)
        Me.Label10.MinimumSize = New System.Drawing.Size(140, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(140, 37)
        Me.Label10.TabIndex = 2
        Me.Label10.Text = "240/240"
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel8.Controls.Add(Me.Button6)
        Me.Panel8.Controls.Add(Me.Label8)
        Me.Panel8.Controls.Add(Me.Label9)
        Me.Panel8.Location = New System.Drawing.Point(300, 14)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(95, 97)
        Me.Panel8.TabIndex = 6
        '
        'Button6
        '
        Me.Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button6.Location = New System.Drawing.Point(23, 48)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(52, 42)
        Me.Button6.TabIndex = 5
        Me.Button6.TabStop = False
        Me.Button6.Text = "SCORE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " +100"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(13, 27)
        Me.Label8.MinimumSize = New System.Drawing.Size(60, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(70, 16)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "- 10 Leben"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(5, 8)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(88, 16)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "Score Kaufen"
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel7.Controls.Add(Me.Button5)
        Me.Panel7.Controls.Add(Me.Label6)
        Me.Panel7.Controls.Add(Me.Label4)
        Me.Panel7.Controls.Add(Me.Label5)
        Me.Panel7.Location = New System.Drawing.Point(122, 14)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(156, 97)
        Me.Panel7.TabIndex = 2
        '
        'Button5
        '
        Me.Button5.BackgroundImage = My.Resources.Resources.tru1
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button5.Location = New System.Drawing.Point(84, 34)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(56, 53)
        Me.Button5.TabIndex = 5
        Me.Button5.TabStop = False
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(15, 61)
        Me.Label6.MinimumSize = New System.Drawing.Size(60, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(62, 24)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "GOLD"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(16, 36)
        Me.Label4.MinimumSize = New System.Drawing.Size(60, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(60, 24)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "-50"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(9, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(139, 20)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Leben auffüllen:"
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel6.Controls.Add(Me.Label3)
        Me.Panel6.Controls.Add(Me.Label2)
        Me.Panel6.Controls.Add(Me.PictureBox1)
        Me.Panel6.Location = New System.Drawing.Point(18, 14)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(84, 97)
        Me.Panel6.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(12, 66)
        Me.Label3.MinimumSize = New System.Drawing.Size(60, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 24)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "x 50"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(13, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(59, 20)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "GOLD"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.go2
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(18, 34)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(47, 30)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.Panel3)
        Me.Panel5.Location = New System.Drawing.Point(111, 87)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(1144, 518)
        Me.Panel5.TabIndex = 5
        '
        'ti1
        '
        Me.ti1.Interval = 42
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 72.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(-6, 754)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(626, 108)
        Me.Label16.TabIndex = 6
        Me.Label16.Text = "GAME OVER"
        Me.Label16.Visible = False
        '
        'ti2
        '
        Me.ti2.Interval = 42
        '
        'ti3
        '
        Me.ti3.Interval = 42
        '
        'ti4
        '
        Me.ti4.Interval = 42
        '
        'ti5
        '
        Me.ti5.Interval = 42
        '
        'ti6
        '
        Me.ti6.Interval = 42
        '
        'ti7
        '
        Me.ti7.Interval = 42
        '
        'ti8
        '
        Me.ti8.Interval = 42
        '
        'ti9
        '
        Me.ti9.Interval = 42
        '
        'ti10
        '
        Me.ti10.Interval = 42
        '
        'ti11
        '
        Me.ti11.Interval = 42
        '
        'ti12
        '
        Me.ti12.Interval = 42
        '
        'ti13
        '
        Me.ti13.Interval = 42
        '
        'ti14
        '
        Me.ti14.Interval = 42
        '
        'ti15
        '
        Me.ti15.Interval = 42
        '
        'ti16
        '
        Me.ti16.Interval = 42
        '
        'ti17
        '
        Me.ti17.Interval = 42
        '
        'ti18
        '
        Me.ti18.Interval = 42
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel10.Controls.Add(Me.Label19)
        Me.Panel10.Controls.Add(Me.Label18)
        Me.Panel10.Location = New System.Drawing.Point(22, 699)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(41, 30)
        Me.Panel10.TabIndex = 7
        Me.Panel10.Visible = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(124, 146)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(679, 330)
        Me.Label19.TabIndex = 1
        Me.Label19.Text = "   SCORE 1900000" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "+ GOLD * 100000" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "+ LEBEN * 20000" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "+ ((245" & _
            " - Angriffe)*9) * SCORE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "______________________" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "TOTAL SCORE 10000000"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(341, 43)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(480, 73)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "Runde Beendet"
        '
        'Map1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.BackgroundImage = My.Resources.Resources.uf1
        Me.ClientSize = New System.Drawing.Size(1366, 768)
        Me.Controls.Add(Me.Panel10)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Panel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Map1"
        Me.Text = "Map1"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
