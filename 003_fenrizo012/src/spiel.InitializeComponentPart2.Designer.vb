Partial Class spiel
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(spiel))
        '
        'p1m6
        '
        Me.p1m6.Location = New System.Drawing.Point(18, 17)
        Me.p1m6.Name = "p1m6"
        Me.p1m6.Size = New System.Drawing.Size(77, 80)
        Me.p1m6.TabIndex = 1
        Me.p1m6.TabStop = False
        '
        'pp1m6
        '
        Me.pp1m6.BackgroundImage = My.Resources.Resources.rpad
        Me.pp1m6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pp1m6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pp1m6.Location = New System.Drawing.Point(4, 4)
        Me.pp1m6.Name = "pp1m6"
        Me.pp1m6.Size = New System.Drawing.Size(105, 105)
        Me.pp1m6.TabIndex = 0
        Me.pp1m6.TabStop = False
        '
        'p1k4
        '
        Me.p1k4.BackColor = System.Drawing.Color.Turquoise
        Me.p1k4.Controls.Add(Me.zup1k4)
        Me.p1k4.Controls.Add(Me.zop1k4)
        Me.p1k4.Controls.Add(Me.zrp1k4)
        Me.p1k4.Controls.Add(Me.zlp1k4)
        Me.p1k4.Controls.Add(Me.p1m4)
        Me.p1k4.Controls.Add(Me.pp1m4)
        Me.p1k4.Location = New System.Drawing.Point(171, 267)
        Me.p1k4.Name = "p1k4"
        Me.p1k4.Size = New System.Drawing.Size(113, 113)
        Me.p1k4.TabIndex = 8
        '
        'zup1k4
        '
        Me.zup1k4.AutoSize = True
        Me.zup1k4.BackColor = System.Drawing.Color.Silver
        Me.zup1k4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.zup1k4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zup1k4.Location = New System.Drawing.Point(50, 88)
        Me.zup1k4.Name = "zup1k4"
        Me.zup1k4.Size = New System.Drawing.Size(16, 16)
        Me.zup1k4.TabIndex = 5
        Me.zup1k4.Text = "0"
        '
        'zop1k4
        '
        Me.zop1k4.AutoSize = True
        Me.zop1k4.BackColor = System.Drawing.Color.Silver
        Me.zop1k4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.zop1k4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zop1k4.Location = New System.Drawing.Point(50, 9)
        Me.zop1k4.Name = "zop1k4"
        Me.zop1k4.Size = New System.Drawing.Size(16, 16)
        Me.zop1k4.TabIndex = 4
        Me.zop1k4.Text = "0"
        '
        'zrp1k4
        '
        Me.zrp1k4.AutoSize = True
        Me.zrp1k4.BackColor = System.Drawing.Color.Silver
        Me.zrp1k4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.zrp1k4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zrp1k4.Location = New System.Drawing.Point(86, 48)
        Me.zrp1k4.Name = "zrp1k4"
        Me.zrp1k4.Size = New System.Drawing.Size(16, 16)
        Me.zrp1k4.TabIndex = 3
        Me.zrp1k4.Text = "0"
        '
        'zlp1k4
        '
        Me.zlp1k4.AutoSize = True
        Me.zlp1k4.BackColor = System.Drawing.Color.Silver
        Me.zlp1k4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.zlp1k4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zlp1k4.Location = New System.Drawing.Point(10, 48)
        Me.zlp1k4.Name = "zlp1k4"
        Me.zlp1k4.Size = New System.Drawing.Size(16, 16)
        Me.zlp1k4.TabIndex = 2
        Me.zlp1k4.Text = "0"
        '
        'p1m4
        '
        Me.p1m4.BackgroundImage = My.Resources.Resources.bob11
        Me.p1m4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.p1m4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.p1m4.Location = New System.Drawing.Point(18, 17)
        Me.p1m4.Name = "p1m4"
        Me.p1m4.Size = New System.Drawing.Size(77, 80)
        Me.p1m4.TabIndex = 1
        Me.p1m4.TabStop = False
        '
        'pp1m4
        '
        Me.pp1m4.BackgroundImage = My.Resources.Resources.rpad
        Me.pp1m4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pp1m4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pp1m4.Location = New System.Drawing.Point(4, 4)
        Me.pp1m4.Name = "pp1m4"
        Me.pp1m4.Size = New System.Drawing.Size(105, 105)
        Me.pp1m4.TabIndex = 0
        Me.pp1m4.TabStop = False
        '
        'p1k5
        '
        Me.p1k5.BackColor = System.Drawing.Color.Turquoise
        Me.p1k5.Controls.Add(Me.zup1k5)
        Me.p1k5.Controls.Add(Me.zop1k5)
        Me.p1k5.Controls.Add(Me.zrp1k5)
        Me.p1k5.Controls.Add(Me.zlp1k5)
        Me.p1k5.Controls.Add(Me.p1m5)
        Me.p1k5.Controls.Add(Me.pp1m5)
        Me.p1k5.Location = New System.Drawing.Point(52, 386)
        Me.p1k5.Name = "p1k5"
        Me.p1k5.Size = New System.Drawing.Size(113, 113)
        Me.p1k5.TabIndex = 7
        '
        'zup1k5
        '
        Me.zup1k5.AutoSize = True
        Me.zup1k5.BackColor = System.Drawing.Color.Silver
        Me.zup1k5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.zup1k5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zup1k5.Location = New System.Drawing.Point(50, 88)
        Me.zup1k5.Name = "zup1k5"
        Me.zup1k5.Size = New System.Drawing.Size(16, 16)
        Me.zup1k5.TabIndex = 5
        Me.zup1k5.Text = "0"
        '
        'zop1k5
        '
        Me.zop1k5.AutoSize = True
        Me.zop1k5.BackColor = System.Drawing.Color.Silver
        Me.zop1k5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.zop1k5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zop1k5.Location = New System.Drawing.Point(50, 9)
        Me.zop1k5.Name = "zop1k5"
        Me.zop1k5.Size = New System.Drawing.Size(16, 16)
        Me.zop1k5.TabIndex = 4
        Me.zop1k5.Text = "0"
        '
        'zrp1k5
        '
        Me.zrp1k5.AutoSize = True
        Me.zrp1k5.BackColor = System.Drawing.Color.Silver
        Me.zrp1k5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.zrp1k5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zrp1k5.Location = New System.Drawing.Point(86, 48)
        Me.zrp1k5.Name = "zrp1k5"
        Me.zrp1k5.Size = New System.Drawing.Size(16, 16)
        Me.zrp1k5.TabIndex = 3
        Me.zrp1k5.Text = "0"
        '
        'zlp1k5
        '
        Me.zlp1k5.AutoSize = True
        Me.zlp1k5.BackColor = System.Drawing.Color.Silver
        Me.zlp1k5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.zlp1k5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zlp1k5.Location = New System.Drawing.Point(10, 48)
        Me.zlp1k5.Name = "zlp1k5"
        Me.zlp1k5.Size = New System.Drawing.Size(16, 16)
        Me.zlp1k5.TabIndex = 2
        Me.zlp1k5.Text = "0"
        '
        'p1m5
        '
        Me.p1m5.BackgroundImage = My.Resources.Resources.mouse111
        Me.p1m5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.p1m5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.p1m5.Location = New System.Drawing.Point(18, 17)
        Me.p1m5.Name = "p1m5"
        Me.p1m5.Size = New System.Drawing.Size(77, 80)
        Me.p1m5.TabIndex = 1
        Me.p1m5.TabStop = False
        '
        'pp1m5
        '
        Me.pp1m5.BackgroundImage = My.Resources.Resources.rpad
        Me.pp1m5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pp1m5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pp1m5.Location = New System.Drawing.Point(4, 4)
        Me.pp1m5.Name = "pp1m5"
        Me.pp1m5.Size = New System.Drawing.Size(105, 105)
        Me.pp1m5.TabIndex = 0
        Me.pp1m5.TabStop = False
        '
        'p1k3
        '
        Me.p1k3.BackColor = System.Drawing.Color.Turquoise
        Me.p1k3.Controls.Add(Me.zup1k3)
        Me.p1k3.Controls.Add(Me.zop1k3)
        Me.p1k3.Controls.Add(Me.zrp1k3)
        Me.p1k3.Controls.Add(Me.zlp1k3)
        Me.p1k3.Controls.Add(Me.p1m3)
        Me.p1k3.Controls.Add(Me.pp1m3)
        Me.p1k3.Location = New System.Drawing.Point(52, 267)
        Me.p1k3.Name = "p1k3"
        Me.p1k3.Size = New System.Drawing.Size(113, 113)
        Me.p1k3.TabIndex = 7
        '
        'zup1k3
        '
        Me.zup1k3.AutoSize = True
        Me.zup1k3.BackColor = System.Drawing.Color.Silver
        Me.zup1k3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.zup1k3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zup1k3.Location = New System.Drawing.Point(50, 88)
        Me.zup1k3.Name = "zup1k3"
        Me.zup1k3.Size = New System.Drawing.Size(16, 16)
        Me.zup1k3.TabIndex = 5
        Me.zup1k3.Text = "0"
        '
        'zop1k3
        '
        Me.zop1k3.AutoSize = True
        Me.zop1k3.BackColor = System.Drawing.Color.Silver
        Me.zop1k3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.zop1k3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zop1k3.Location = New System.Drawing.Point(50, 9)
        Me.zop1k3.Name = "zop1k3"
        Me.zop1k3.Size = New System.Drawing.Size(16, 16)
        Me.zop1k3.TabIndex = 4
        Me.zop1k3.Text = "0"
        '
        'zrp1k3
        '
        Me.zrp1k3.AutoSize = True
        Me.zrp1k3.BackColor = System.Drawing.Color.Silver
        Me.zrp1k3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.zrp1k3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zrp1k3.Location = New System.Drawing.Point(86, 48)
        Me.zrp1k3.Name = "zrp1k3"
        Me.zrp1k3.Size = New System.Drawing.Size(16, 16)
        Me.zrp1k3.TabIndex = 3
        Me.zrp1k3.Text = "0"
        '
        'zlp1k3
        '
        Me.zlp1k3.AutoSize = True
        Me.zlp1k3.BackColor = System.Drawing.Color.Silver
        Me.zlp1k3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.zlp1k3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zlp1k3.Location = New System.Drawing.Point(10, 48)
        Me.zlp1k3.Name = "zlp1k3"
        Me.zlp1k3.Size = New System.Drawing.Size(16, 16)
        Me.zlp1k3.TabIndex = 2
        Me.zlp1k3.Text = "0"
        '
        'p1m3
        '
        Me.p1m3.BackgroundImage = My.Resources.Resources.kup11
        Me.p1m3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.p1m3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.p1m3.Location = New System.Drawing.Point(18, 17)
        Me.p1m3.Name = "p1m3"
        Me.p1m3.Size = New System.Drawing.Size(77, 80)
        Me.p1m3.TabIndex = 1
        Me.p1m3.TabStop = False
        '
        'pp1m3
        '
        Me.pp1m3.BackgroundImage = My.Resources.Resources.rpad
        Me.pp1m3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pp1m3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pp1m3.Location = New System.Drawing.Point(4, 4)
        Me.pp1m3.Name = "pp1m3"
        Me.pp1m3.Size = New System.Drawing.Size(105, 105)
        Me.pp1m3.TabIndex = 0
        Me.pp1m3.TabStop = False
        '
        'p1k2
        '
        Me.p1k2.BackColor = System.Drawing.Color.Turquoise
        Me.p1k2.Controls.Add(Me.zup1k2)
        Me.p1k2.Controls.Add(Me.zop1k2)
        Me.p1k2.Controls.Add(Me.zrp1k2)
        Me.p1k2.Controls.Add(Me.zlp1k2)
        Me.p1k2.Controls.Add(Me.p1m2)
        Me.p1k2.Controls.Add(Me.pp1m2)
        Me.p1k2.Location = New System.Drawing.Point(171, 147)
        Me.p1k2.Name = "p1k2"
        Me.p1k2.Size = New System.Drawing.Size(113, 113)
        Me.p1k2.TabIndex = 6
        '
        'zup1k2
        '
        Me.zup1k2.AutoSize = True
        Me.zup1k2.BackColor = System.Drawing.Color.Silver
        Me.zup1k2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.zup1k2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zup1k2.Location = New System.Drawing.Point(50, 88)
        Me.zup1k2.Name = "zup1k2"
        Me.zup1k2.Size = New System.Drawing.Size(16, 16)
        Me.zup1k2.TabIndex = 5
        Me.zup1k2.Text = "0"
        '
        'zop1k2
        '
        Me.zop1k2.AutoSize = True
        Me.zop1k2.BackColor = System.Drawing.Color.Silver
        Me.zop1k2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.zop1k2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zop1k2.Location = New System.Drawing.Point(50, 9)
        Me.zop1k2.Name = "zop1k2"
        Me.zop1k2.Size = New System.Drawing.Size(16, 16)
        Me.zop1k2.TabIndex = 4
        Me.zop1k2.Text = "0"
        '
        'zrp1k2
        '
        Me.zrp1k2.AutoSize = True
        Me.zrp1k2.BackColor = System.Drawing.Color.Silver
        Me.zrp1k2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.zrp1k2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zrp1k2.Location = New System.Drawing.Point(86, 48)
        Me.zrp1k2.Name = "zrp1k2"
        Me.zrp1k2.Size = New System.Drawing.Size(16, 16)
        Me.zrp1k2.TabIndex = 3
        Me.zrp1k2.Text = "0"
        '
        'zlp1k2
        '
        Me.zlp1k2.AutoSize = True
        Me.zlp1k2.BackColor = System.Drawing.Color.Silver
        Me.zlp1k2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.zlp1k2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zlp1k2.Location = New System.Drawing.Point(10, 48)
        Me.zlp1k2.Name = "zlp1k2"
        Me.zlp1k2.Size = New System.Drawing.Size(16, 16)
        Me.zlp1k2.TabIndex = 2
        Me.zlp1k2.Text = "0"
        '
        'p1m2
        '
        Me.p1m2.BackgroundImage = My.Resources.Resources.borg1
        Me.p1m2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.p1m2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.p1m2.Location = New System.Drawing.Point(18, 17)
        Me.p1m2.Name = "p1m2"
        Me.p1m2.Size = New System.Drawing.Size(77, 80)
        Me.p1m2.TabIndex = 1
        Me.p1m2.TabStop = False
        '
        'pp1m2
        '
        Me.pp1m2.BackgroundImage = My.Resources.Resources.rpad
        Me.pp1m2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pp1m2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pp1m2.Location = New System.Drawing.Point(4, 4)
        Me.pp1m2.Name = "pp1m2"
        Me.pp1m2.Size = New System.Drawing.Size(105, 105)
        Me.pp1m2.TabIndex = 0
        Me.pp1m2.TabStop = False
        '
        'p1k1
        '
        Me.p1k1.BackColor = System.Drawing.Color.Turquoise
        Me.p1k1.Controls.Add(Me.zup1k1)
        Me.p1k1.Controls.Add(Me.zop1k1)
        Me.p1k1.Controls.Add(Me.zrp1k1)
        Me.p1k1.Controls.Add(Me.zlp1k1)
        Me.p1k1.Controls.Add(Me.p1m1)
        Me.p1k1.Controls.Add(Me.pp1m1)
        Me.p1k1.Location = New System.Drawing.Point(52, 147)
        Me.p1k1.Name = "p1k1"
        Me.p1k1.Size = New System.Drawing.Size(113, 113)
        Me.p1k1.TabIndex = 3
        '
        'zup1k1
        '
        Me.zup1k1.AutoSize = True
        Me.zup1k1.BackColor = System.Drawing.Color.Silver
        Me.zup1k1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.zup1k1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zup1k1.Location = New System.Drawing.Point(50, 88)
        Me.zup1k1.Name = "zup1k1"
        Me.zup1k1.Size = New System.Drawing.Size(16, 16)
        Me.zup1k1.TabIndex = 5
        Me.zup1k1.Text = "0"
        '
        'zop1k1
        '
        Me.zop1k1.AutoSize = True
        Me.zop1k1.BackColor = System.Drawing.Color.Silver
        Me.zop1k1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.zop1k1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zop1k1.Location = New System.Drawing.Point(50, 9)
        Me.zop1k1.Name = "zop1k1"
        Me.zop1k1.Size = New System.Drawing.Size(16, 16)
        Me.zop1k1.TabIndex = 4
        Me.zop1k1.Text = "0"
        '
        'zrp1k1
        '
        Me.zrp1k1.AutoSize = True
        Me.zrp1k1.BackColor = System.Drawing.Color.Silver
        Me.zrp1k1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.zrp1k1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zrp1k1.Location = New System.Drawing.Point(86, 48)
        Me.zrp1k1.Name = "zrp1k1"
        Me.zrp1k1.Size = New System.Drawing.Size(16, 16)
        Me.zrp1k1.TabIndex = 3
        Me.zrp1k1.Text = "0"
        '
        'zlp1k1
        '
        Me.zlp1k1.AutoSize = True
        Me.zlp1k1.BackColor = System.Drawing.Color.Silver
        Me.zlp1k1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.zlp1k1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zlp1k1.Location = New System.Drawing.Point(10, 48)
        Me.zlp1k1.Name = "zlp1k1"
        Me.zlp1k1.Size = New System.Drawing.Size(16, 16)
        Me.zlp1k1.TabIndex = 2
        Me.zlp1k1.Text = "0"
        '
        'p1m1
        '
        Me.p1m1.BackgroundImage = My.Resources.Resources.flutch1111
        Me.p1m1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.p1m1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.p1m1.Location = New System.Drawing.Point(18, 17)
        Me.p1m1.Name = "p1m1"
        Me.p1m1.Size = New System.Drawing.Size(77, 80)
        Me.p1m1.TabIndex = 1
        Me.p1m1.TabStop = False
        '
        'pp1m1
        '
        Me.pp1m1.BackgroundImage = My.Resources.Resources.rpad
        Me.pp1m1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pp1m1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pp1m1.Location = New System.Drawing.Point(4, 4)
        Me.pp1m1.Name = "pp1m1"
        Me.pp1m1.Size = New System.Drawing.Size(105, 105)
        Me.pp1m1.TabIndex = 0
        Me.pp1m1.TabStop = False
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.LightGray
        Me.Panel5.Controls.Add(Me.x2y1pp)
        Me.Panel5.Controls.Add(Me.x5y4pp)
        Me.Panel5.Controls.Add(Me.x5y3pp)
        Me.Panel5.Controls.Add(Me.x4y4pp)
        Me.Panel5.Controls.Add(Me.x5y2pp)
        Me.Panel5.Controls.Add(Me.x3y4pp)
        Me.Panel5.Controls.Add(Me.x4y3pp)
        Me.Panel5.Controls.Add(Me.x2y4pp)
        Me.Panel5.Controls.Add(Me.x4y2pp)
        Me.Panel5.Controls.Add(Me.x1y4pp)
        Me.Panel5.Controls.Add(Me.x3y3pp)
        Me.Panel5.Controls.Add(Me.x3y2pp)
        Me.Panel5.Controls.Add(Me.x2y3pp)
        Me.Panel5.Controls.Add(Me.x2y2pp)
        Me.Panel5.Controls.Add(Me.x1y3pp)
        Me.Panel5.Controls.Add(Me.x1y2pp)
        Me.Panel5.Controls.Add(Me.x5y1pp)
        Me.Panel5.Controls.Add(Me.x4y1pp)
        Me.Panel5.Controls.Add(Me.x3y1pp)
        Me.Panel5.Location = New System.Drawing.Point(386, 248)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(601, 486)
        Me.Panel5.TabIndex = 3
        '
        'x2y1pp
        '
        Me.x2y1pp.BackgroundImage = CType(resources.GetObject("x2y1pp.BackgroundImage"), System.Drawing.Image)
        Me.x2y1pp.Controls.Add(Me.x2y1pico)
        Me.x2y1pp.Controls.Add(Me.x2y1picu)
        Me.x2y1pp.Location = New System.Drawing.Point(126, 8)
        Me.x2y1pp.Name = "x2y1pp"
        Me.x2y1pp.Size = New System.Drawing.Size(113, 114)
        Me.x2y1pp.TabIndex = 4
        '
        'x2y1pico
        '
        Me.x2y1pico.BackgroundImage = My.Resources.Resources.borg1
        Me.x2y1pico.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.x2y1pico.Cursor = System.Windows.Forms.Cursors.Default
        Me.x2y1pico.Location = New System.Drawing.Point(18, 17)
        Me.x2y1pico.Name = "x2y1pico"
        Me.x2y1pico.Size = New System.Drawing.Size(77, 80)
        Me.x2y1pico.TabIndex = 13
        Me.x2y1pico.TabStop = False
        Me.x2y1pico.Visible = False
        '
        'x2y1picu
        '
        Me.x2y1picu.BackgroundImage = My.Resources.Resources.rpad
        Me.x2y1picu.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.x2y1picu.Cursor = System.Windows.Forms.Cursors.Default
        Me.x2y1picu.Location = New System.Drawing.Point(4, 4)
        Me.x2y1picu.Name = "x2y1picu"
        Me.x2y1picu.Size = New System.Drawing.Size(105, 106)
        Me.x2y1picu.TabIndex = 12
        Me.x2y1picu.TabStop = False
        Me.x2y1picu.Visible = False
        '
        'x5y4pp
        '
        Me.x5y4pp.BackgroundImage = CType(resources.GetObject("x5y4pp.BackgroundImage"), System.Drawing.Image)
        Me.x5y4pp.Controls.Add(Me.x5y4pico)
        Me.x5y4pp.Controls.Add(Me.x5y4picu)
        Me.x5y4pp.Location = New System.Drawing.Point(480, 365)
        Me.x5y4pp.Name = "x5y4pp"
        Me.x5y4pp.Size = New System.Drawing.Size(113, 114)
        Me.x5y4pp.TabIndex = 12
        '
        'x5y4pico
        '
        Me.x5y4pico.BackgroundImage = My.Resources.Resources.borg1
        Me.x5y4pico.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.x5y4pico.Cursor = System.Windows.Forms.Cursors.Default
        Me.x5y4pico.Location = New System.Drawing.Point(18, 17)
        Me.x5y4pico.Name = "x5y4pico"
        Me.x5y4pico.Size = New System.Drawing.Size(77, 80)
        Me.x5y4pico.TabIndex = 19
        Me.x5y4pico.TabStop = False
        Me.x5y4pico.Visible = False
        '
        'x5y4picu
        '
        Me.x5y4picu.BackgroundImage = My.Resources.Resources.rpad
        Me.x5y4picu.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.x5y4picu.Cursor = System.Windows.Forms.Cursors.Default
        Me.x5y4picu.Location = New System.Drawing.Point(4, 4)
        Me.x5y4picu.Name = "x5y4picu"
        Me.x5y4picu.Size = New System.Drawing.Size(105, 106)
        Me.x5y4picu.TabIndex = 18
        Me.x5y4picu.TabStop = False
        Me.x5y4picu.Visible = False
        '
        'x5y3pp
        '
        Me.x5y3pp.BackgroundImage = CType(resources.GetObject("x5y3pp.BackgroundImage"), System.Drawing.Image)
        Me.x5y3pp.Controls.Add(Me.x5y3pico)
        Me.x5y3pp.Controls.Add(Me.x5y3picu)
        Me.x5y3pp.Location = New System.Drawing.Point(480, 246)
        Me.x5y3pp.Name = "x5y3pp"
        Me.x5y3pp.Size = New System.Drawing.Size(113, 114)
        Me.x5y3pp.TabIndex = 12
        '
        'x5y3pico
        '
        Me.x5y3pico.BackgroundImage = My.Resources.Resources.borg1
        Me.x5y3pico.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.x5y3pico.Cursor = System.Windows.Forms.Cursors.Default
        Me.x5y3pico.Location = New System.Drawing.Point(18, 17)
        Me.x5y3pico.Name = "x5y3pico"
        Me.x5y3pico.Size = New System.Drawing.Size(77, 80)
        Me.x5y3pico.TabIndex = 19
        Me.x5y3pico.TabStop = False
        Me.x5y3pico.Visible = False
        '
        'x5y3picu
        '
        Me.x5y3picu.BackgroundImage = My.Resources.Resources.rpad
        Me.x5y3picu.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.x5y3picu.Cursor = System.Windows.Forms.Cursors.Default
        Me.x5y3picu.Location = New System.Drawing.Point(4, 4)
        Me.x5y3picu.Name = "x5y3picu"
        Me.x5y3picu.Size = New System.Drawing.Size(105, 106)
        Me.x5y3picu.TabIndex = 18
        Me.x5y3picu.TabStop = False
        Me.x5y3picu.Visible = False
        '
        'x4y4pp
        '
        Me.x4y4pp.BackgroundImage = CType(resources.GetObject("x4y4pp.BackgroundImage"), System.Drawing.Image)
        Me.x4y4pp.Controls.Add(Me.x4y4pico)
        Me.x4y4pp.Controls.Add(Me.x4y4picu)
        Me.x4y4pp.Location = New System.Drawing.Point(362, 365)
        Me.x4y4pp.Name = "x4y4pp"
        Me.x4y4pp.Size = New System.Drawing.Size(113, 114)
        Me.x4y4pp.TabIndex = 11
        '
        'x4y4pico
        '
        Me.x4y4pico.BackgroundImage = My.Resources.Resources.borg1
        Me.x4y4pico.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.x4y4pico.Cursor = System.Windows.Forms.Cursors.Default
        Me.x4y4pico.Location = New System.Drawing.Point(18, 17)
        Me.x4y4pico.Name = "x4y4pico"
        Me.x4y4pico.Size = New System.Drawing.Size(77, 80)
        Me.x4y4pico.TabIndex = 19
        Me.x4y4pico.TabStop = False
        Me.x4y4pico.Visible = False
        '
        'x4y4picu
        '
        Me.x4y4picu.BackgroundImage = My.Resources.Resources.rpad
        Me.x4y4picu.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.x4y4picu.Cursor = System.Windows.Forms.Cursors.Default
        Me.x4y4picu.Location = New System.Drawing.Point(4, 4)
        Me.x4y4picu.Name = "x4y4picu"
        Me.x4y4picu.Size = New System.Drawing.Size(105, 106)
        Me.x4y4picu.TabIndex = 18
        Me.x4y4picu.TabStop = False
        Me.x4y4picu.Visible = False
        '
        'x5y2pp
        '
        Me.x5y2pp.BackgroundImage = CType(resources.GetObject("x5y2pp.BackgroundImage"), System.Drawing.Image)
        Me.x5y2pp.Controls.Add(Me.x5y2pico)
        Me.x5y2pp.Controls.Add(Me.x5y2picu)
        Me.x5y2pp.Location = New System.Drawing.Point(480, 127)
        Me.x5y2pp.Name = "x5y2pp"
        Me.x5y2pp.Size = New System.Drawing.Size(113, 114)
        Me.x5y2pp.TabIndex = 12
        '
        'x5y2pico
        '
        Me.x5y2pico.BackgroundImage = My.Resources.Resources.borg1
        Me.x5y2pico.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.x5y2pico.Cursor = System.Windows.Forms.Cursors.Default
        Me.x5y2pico.Location = New System.Drawing.Point(18, 17)
        Me.x5y2pico.Name = "x5y2pico"
        Me.x5y2pico.Size = New System.Drawing.Size(77, 80)
        Me.x5y2pico.TabIndex = 19
        Me.x5y2pico.TabStop = False
        Me.x5y2pico.Visible = False
        '
        'x5y2picu
        '
        Me.x5y2picu.BackgroundImage = My.Resources.Resources.rpad
        Me.x5y2picu.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.x5y2picu.Cursor = System.Windows.Forms.Cursors.Default
        Me.x5y2picu.Location = New System.Drawing.Point(4, 4)
        Me.x5y2picu.Name = "x5y2picu"
        Me.x5y2picu.Size = New System.Drawing.Size(105, 106)
        Me.x5y2picu.TabIndex = 18
        Me.x5y2picu.TabStop = False
        Me.x5y2picu.Visible = False
        '
        'x3y4pp
        '
        Me.x3y4pp.BackgroundImage = CType(resources.GetObject("x3y4pp.BackgroundImage"), System.Drawing.Image)
        Me.x3y4pp.Controls.Add(Me.x3y4pico)
        Me.x3y4pp.Controls.Add(Me.x3y4picu)
        Me.x3y4pp.Location = New System.Drawing.Point(244, 365)
        Me.x3y4pp.Name = "x3y4pp"
        Me.x3y4pp.Size = New System.Drawing.Size(113, 114)
        Me.x3y4pp.TabIndex = 10
        '
        'x3y4pico
        '
        Me.x3y4pico.BackgroundImage = My.Resources.Resources.borg1
        Me.x3y4pico.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.x3y4pico.Cursor = System.Windows.Forms.Cursors.Default
        Me.x3y4pico.Location = New System.Drawing.Point(18, 17)
        Me.x3y4pico.Name = "x3y4pico"
        Me.x3y4pico.Size = New System.Drawing.Size(77, 80)
        Me.x3y4pico.TabIndex = 19
        Me.x3y4pico.TabStop = False
        Me.x3y4pico.Visible = False
        '
        'x3y4picu
        '
        Me.x3y4picu.BackgroundImage = My.Resources.Resources.rpad
        Me.x3y4picu.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.x3y4picu.Cursor = System.Windows.Forms.Cursors.Default
        Me.x3y4picu.Location = New System.Drawing.Point(4, 4)
        Me.x3y4picu.Name = "x3y4picu"
        Me.x3y4picu.Size = New System.Drawing.Size(105, 106)
        Me.x3y4picu.TabIndex = 18
        Me.x3y4picu.TabStop = False
        Me.x3y4picu.Visible = False
        '
        'x4y3pp
        '
        Me.x4y3pp.BackgroundImage = CType(resources.GetObject("x4y3pp.BackgroundImage"), System.Drawing.Image)
        Me.x4y3pp.Controls.Add(Me.x4y3pico)
        Me.x4y3pp.Controls.Add(Me.x4y3picu)
        Me.x4y3pp.Location = New System.Drawing.Point(362, 246)
        Me.x4y3pp.Name = "x4y3pp"
        Me.x4y3pp.Size = New System.Drawing.Size(113, 114)
        Me.x4y3pp.TabIndex = 11
        '
        'x4y3pico
        '
        Me.x4y3pico.BackgroundImage = My.Resources.Resources.borg1
        Me.x4y3pico.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.x4y3pico.Cursor = System.Windows.Forms.Cursors.Default
        Me.x4y3pico.Location = New System.Drawing.Point(18, 17)
        Me.x4y3pico.Name = "x4y3pico"
        Me.x4y3pico.Size = New System.Drawing.Size(77, 80)
        Me.x4y3pico.TabIndex = 19
        Me.x4y3pico.TabStop = False
        Me.x4y3pico.Visible = False
        '
        'x4y3picu
        '
        Me.x4y3picu.BackgroundImage = My.Resources.Resources.rpad
        Me.x4y3picu.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.x4y3picu.Cursor = System.Windows.Forms.Cursors.Default
        Me.x4y3picu.Location = New System.Drawing.Point(4, 4)
        Me.x4y3picu.Name = "x4y3picu"
        Me.x4y3picu.Size = New System.Drawing.Size(105, 106)
        Me.x4y3picu.TabIndex = 18
        Me.x4y3picu.TabStop = False
        Me.x4y3picu.Visible = False
        '
        'x2y4pp
        '
        Me.x2y4pp.BackgroundImage = CType(resources.GetObject("x2y4pp.BackgroundImage"), System.Drawing.Image)
        Me.x2y4pp.Controls.Add(Me.x2y4pico)
        Me.x2y4pp.Controls.Add(Me.x2y4picu)
        Me.x2y4pp.Location = New System.Drawing.Point(126, 365)
        Me.x2y4pp.Name = "x2y4pp"
        Me.x2y4pp.Size = New System.Drawing.Size(113, 114)
        Me.x2y4pp.TabIndex = 9
        '
        'x2y4pico
        '
        Me.x2y4pico.BackgroundImage = My.Resources.Resources.borg1
        Me.x2y4pico.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.x2y4pico.Cursor = System.Windows.Forms.Cursors.Default
        Me.x2y4pico.Location = New System.Drawing.Point(18, 17)
        Me.x2y4pico.Name = "x2y4pico"
        Me.x2y4pico.Size = New System.Drawing.Size(77, 80)
        Me.x2y4pico.TabIndex = 19
        Me.x2y4pico.TabStop = False
        Me.x2y4pico.Visible = False
        '
        'x2y4picu
        '
        Me.x2y4picu.BackgroundImage = My.Resources.Resources.rpad
        Me.x2y4picu.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.x2y4picu.Cursor = System.Windows.Forms.Cursors.Default
        Me.x2y4picu.Location = New System.Drawing.Point(4, 4)
        Me.x2y4picu.Name = "x2y4picu"
        Me.x2y4picu.Size = New System.Drawing.Size(105, 106)
        Me.x2y4picu.TabIndex = 18
        Me.x2y4picu.TabStop = False
        Me.x2y4picu.Visible = False
        '
        'x4y2pp
        '
        Me.x4y2pp.BackgroundImage = CType(resources.GetObject("x4y2pp.BackgroundImage"), System.Drawing.Image)
        Me.x4y2pp.Controls.Add(Me.x4y2pico)
        Me.x4y2pp.Controls.Add(Me.x4y2picu)
        Me.x4y2pp.Location = New System.Drawing.Point(362, 127)
        Me.x4y2pp.Name = "x4y2pp"
        Me.x4y2pp.Size = New System.Drawing.Size(113, 114)
        Me.x4y2pp.TabIndex = 11
        '
        'x4y2pico
        '
        Me.x4y2pico.BackgroundImage = My.Resources.Resources.borg1
        Me.x4y2pico.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.x4y2pico.Cursor = System.Windows.Forms.Cursors.Default
        Me.x4y2pico.Location = New System.Drawing.Point(18, 17)
        Me.x4y2pico.Name = "x4y2pico"
        Me.x4y2pico.Size = New System.Drawing.Size(77, 80)
        Me.x4y2pico.TabIndex = 19
        Me.x4y2pico.TabStop = False
        Me.x4y2pico.Visible = False
        '
        'x4y2picu
        '
        Me.x4y2picu.BackgroundImage = My.Resources.Resources.rpad
        Me.x4y2picu.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.x4y2picu.Cursor = System.Windows.Forms.Cursors.Default
        Me.x4y2picu.Location = New System.Drawing.Point(4, 4)
        Me.x4y2picu.Name = "x4y2picu"
        Me.x4y2picu.Size = New System.Drawing.Size(105, 106)
        Me.x4y2picu.TabIndex = 18
        Me.x4y2picu.TabStop = False
        Me.x4y2picu.Visible = False
        '
        'x1y4pp
        '
        Me.x1y4pp.BackgroundImage = CType(resources.GetObject("x1y4pp.BackgroundImage"), System.Drawing.Image)
        Me.x1y4pp.Controls.Add(Me.x1y4pico)
        Me.x1y4pp.Controls.Add(Me.x1y4picu)
        Me.x1y4pp.Location = New System.Drawing.Point(8, 365)
        Me.x1y4pp.Name = "x1y4pp"
        Me.x1y4pp.Size = New System.Drawing.Size(113, 114)
        Me.x1y4pp.TabIndex = 8
        '
        'x1y4pico
        '
        Me.x1y4pico.BackgroundImage = My.Resources.Resources.borg1
        Me.x1y4pico.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.x1y4pico.Cursor = System.Windows.Forms.Cursors.Default
        Me.x1y4pico.Location = New System.Drawing.Point(18, 17)
        Me.x1y4pico.Name = "x1y4pico"
        Me.x1y4pico.Size = New System.Drawing.Size(77, 80)
        Me.x1y4pico.TabIndex = 19
        Me.x1y4pico.TabStop = False
        Me.x1y4pico.Visible = False
        '
        'x1y4picu
        '
        Me.x1y4picu.BackgroundImage = My.Resources.Resources.rpad
        Me.x1y4picu.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.x1y4picu.Cursor = System.Windows.Forms.Cursors.Default
        Me.x1y4picu.Location = New System.Drawing.Point(4, 4)
        Me.x1y4picu.Name = "x1y4picu"
        Me.x1y4picu.Size = New System.Drawing.Size(105, 106)
        Me.x1y4picu.TabIndex = 18
        Me.x1y4picu.TabStop = False
        Me.x1y4picu.Visible = False
        '
        'x3y3pp
        '
        Me.x3y3pp.BackgroundImage = CType(resources.GetObject("x3y3pp.BackgroundImage"), System.Drawing.Image)
        Me.x3y3pp.Controls.Add(Me.x3y3pico)
        Me.x3y3pp.Controls.Add(Me.x3y3picu)
        Me.x3y3pp.Location = New System.Drawing.Point(244, 246)
        Me.x3y3pp.Name = "x3y3pp"
        Me.x3y3pp.Size = New System.Drawing.Size(113, 114)
        Me.x3y3pp.TabIndex = 10
        '
        'x3y3pico
        '
        Me.x3y3pico.BackgroundImage = My.Resources.Resources.borg1
        Me.x3y3pico.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.x3y3pico.Cursor = System.Windows.Forms.Cursors.Default
        Me.x3y3pico.Location = New System.Drawing.Point(18, 17)
        Me.x3y3pico.Name = "x3y3pico"
        Me.x3y3pico.Size = New System.Drawing.Size(77, 80)
        Me.x3y3pico.TabIndex = 19
        Me.x3y3pico.TabStop = False
        Me.x3y3pico.Visible = False
        '
        'x3y3picu
        '
        Me.x3y3picu.BackgroundImage = My.Resources.Resources.rpad
        Me.x3y3picu.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.x3y3picu.Cursor = System.Windows.Forms.Cursors.Default
        Me.x3y3picu.Location = New System.Drawing.Point(4, 4)
        Me.x3y3picu.Name = "x3y3picu"
        Me.x3y3picu.Size = New System.Drawing.Size(105, 106)
        Me.x3y3picu.TabIndex = 18
        Me.x3y3picu.TabStop = False
        Me.x3y3picu.Visible = False
        '
        'x3y2pp
        '
        Me.x3y2pp.BackgroundImage = CType(resources.GetObject("x3y2pp.BackgroundImage"), System.Drawing.Image)
        Me.x3y2pp.Controls.Add(Me.x3y2pico)
        Me.x3y2pp.Controls.Add(Me.x3y2picu)
        Me.x3y2pp.Location = New System.Drawing.Point(244, 127)
        Me.x3y2pp.Name = "x3y2pp"
        Me.x3y2pp.Size = New System.Drawing.Size(113, 114)
        Me.x3y2pp.TabIndex = 10
        '
        'x3y2pico
        '
        Me.x3y2pico.BackgroundImage = My.Resources.Resources.borg1
        Me.x3y2pico.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.x3y2pico.Cursor = System.Windows.Forms.Cursors.Default
        Me.x3y2pico.Location = New System.Drawing.Point(18, 17)
        Me.x3y2pico.Name = "x3y2pico"
        Me.x3y2pico.Size = New System.Drawing.Size(77, 80)
        Me.x3y2pico.TabIndex = 19
        Me.x3y2pico.TabStop = False
        Me.x3y2pico.Visible = False
        '
        'x3y2picu
        '
        Me.x3y2picu.BackgroundImage = My.Resources.Resources.rpad
        Me.x3y2picu.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.x3y2picu.Cursor = System.Windows.Forms.Cursors.Default
        Me.x3y2picu.Location = New System.Drawing.Point(4, 4)
        Me.x3y2picu.Name = "x3y2picu"
        Me.x3y2picu.Size = New System.Drawing.Size(105, 106)
        Me.x3y2picu.TabIndex = 18
        Me.x3y2picu.TabStop = False
        Me.x3y2picu.Visible = False
        '
        'x2y3pp
        '
        Me.x2y3pp.BackgroundImage = CType(resources.GetObject("x2y3pp.BackgroundImage"), System.Drawing.Image)
        Me.x2y3pp.Controls.Add(Me.x2y3pico)
        Me.x2y3pp.Controls.Add(Me.x2y3picu)
        Me.x2y3pp.Location = New System.Drawing.Point(126, 246)
        Me.x2y3pp.Name = "x2y3pp"
        Me.x2y3pp.Size = New System.Drawing.Size(113, 114)
        Me.x2y3pp.TabIndex = 9
        '
        'x2y3pico
        '
        Me.x2y3pico.BackgroundImage = My.Resources.Resources.borg1
        Me.x2y3pico.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.x2y3pico.Cursor = System.Windows.Forms.Cursors.Default
        Me.x2y3pico.Location = New System.Drawing.Point(18, 17)
        Me.x2y3pico.Name = "x2y3pico"
        Me.x2y3pico.Size = New System.Drawing.Size(77, 80)
        Me.x2y3pico.TabIndex = 19
        Me.x2y3pico.TabStop = False
        Me.x2y3pico.Visible = False
        '
        'x2y3picu
        '
        Me.x2y3picu.BackgroundImage = My.Resources.Resources.rpad
        Me.x2y3picu.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.x2y3picu.Cursor = System.Windows.Forms.Cursors.Default
        Me.x2y3picu.Location = New System.Drawing.Point(4, 4)
        Me.x2y3picu.Name = "x2y3picu"
        Me.x2y3picu.Size = New System.Drawing.Size(105, 106)
        Me.x2y3picu.TabIndex = 18
        Me.x2y3picu.TabStop = False
        Me.x2y3picu.Visible = False
        '
        'x2y2pp
        '
        Me.x2y2pp.BackgroundImage = CType(resources.GetObject("x2y2pp.BackgroundImage"), System.Drawing.Image)
        Me.x2y2pp.Controls.Add(Me.x2y2pico)
        Me.x2y2pp.Controls.Add(Me.x2y2picu)
        Me.x2y2pp.Location = New System.Drawing.Point(126, 127)
        Me.x2y2pp.Name = "x2y2pp"
        Me.x2y2pp.Size = New System.Drawing.Size(113, 114)
        Me.x2y2pp.TabIndex = 9
        '
        'x2y2pico
        '
        Me.x2y2pico.BackgroundImage = My.Resources.Resources.borg1
        Me.x2y2pico.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.x2y2pico.Cursor = System.Windows.Forms.Cursors.Default
        Me.x2y2pico.Location = New System.Drawing.Point(18, 17)
        Me.x2y2pico.Name = "x2y2pico"
        Me.x2y2pico.Size = New System.Drawing.Size(77, 80)
        Me.x2y2pico.TabIndex = 19
        Me.x2y2pico.TabStop = False
        Me.x2y2pico.Visible = False
        '
        'x2y2picu
        '
        Me.x2y2picu.BackgroundImage = My.Resources.Resources.rpad
        Me.x2y2picu.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.x2y2picu.Cursor = System.Windows.Forms.Cursors.Default
        Me.x2y2picu.Location = New System.Drawing.Point(4, 4)
        Me.x2y2picu.Name = "x2y2picu"
        Me.x2y2picu.Size = New System.Drawing.Size(105, 106)
        Me.x2y2picu.TabIndex = 18
        Me.x2y2picu.TabStop = False
        Me.x2y2picu.Visible = False
        '
        'x1y3pp
        '
        Me.x1y3pp.BackgroundImage = CType(resources.GetObject("x1y3pp.BackgroundImage"), System.Drawing.Image)
        Me.x1y3pp.Controls.Add(Me.x1y3pico)
        Me.x1y3pp.Controls.Add(Me.x1y3picu)
        Me.x1y3pp.Location = New System.Drawing.Point(8, 246)
        Me.x1y3pp.Name = "x1y3pp"
        Me.x1y3pp.Size = New System.Drawing.Size(113, 114)
        Me.x1y3pp.TabIndex = 8
        '
        'x1y3pico
        '
        Me.x1y3pico.BackgroundImage = My.Resources.Resources.borg1
        Me.x1y3pico.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.x1y3pico.Cursor = System.Windows.Forms.Cursors.Default
        Me.x1y3pico.Location = New System.Drawing.Point(18, 17)
        Me.x1y3pico.Name = "x1y3pico"
        Me.x1y3pico.Size = New System.Drawing.Size(77, 80)
        Me.x1y3pico.TabIndex = 19
        Me.x1y3pico.TabStop = False
        Me.x1y3pico.Visible = False
        '
        'x1y3picu
        '
        Me.x1y3picu.BackgroundImage = My.Resources.Resources.rpad
        Me.x1y3picu.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.x1y3picu.Cursor = System.Windows.Forms.Cursors.Default
        Me.x1y3picu.Location = New System.Drawing.Point(4, 4)
        Me.x1y3picu.Name = "x1y3picu"
        Me.x1y3picu.Size = New System.Drawing.Size(105, 106)
        Me.x1y3picu.TabIndex = 18
        Me.x1y3picu.TabStop = False
        Me.x1y3picu.Visible = False
        '
        'x1y2pp
        '
        Me.x1y2pp.BackgroundImage = CType(resources.GetObject("x1y2pp.BackgroundImage"), System.Drawing.Image)
        Me.x1y2pp.Controls.Add(Me.x1y2pico)
        Me.x1y2pp.Controls.Add(Me.x1y2picu)
        Me.x1y2pp.Location = New System.Drawing.Point(8, 127)
        Me.x1y2pp.Name = "x1y2pp"
        Me.x1y2pp.Size = New System.Drawing.Size(113, 114)
        Me.x1y2pp.TabIndex = 8
        '
        'x1y2pico
        '
        Me.x1y2pico.BackgroundImage = My.Resources.Resources.borg1
        Me.x1y2pico.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.x1y2pico.Cursor = System.Windows.Forms.Cursors.Default
        Me.x1y2pico.Location = New System.Drawing.Point(18, 17)
        Me.x1y2pico.Name = "x1y2pico"
        Me.x1y2pico.Size = New System.Drawing.Size(77, 80)
        Me.x1y2pico.TabIndex = 13
        Me.x1y2pico.TabStop = False
        Me.x1y2pico.Visible = False
        '
        'x1y2picu
        '
        Me.x1y2picu.BackgroundImage = My.Resources.Resources.rpad
        Me.x1y2picu.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.x1y2picu.Cursor = System.Windows.Forms.Cursors.Default
        Me.x1y2picu.Location = New System.Drawing.Point(4, 4)
        Me.x1y2picu.Name = "x1y2picu"
        Me.x1y2picu.Size = New System.Drawing.Size(105, 106)
        Me.x1y2picu.TabIndex = 12
        Me.x1y2picu.TabStop = False
        Me.x1y2picu.Visible = False
        '
        'x5y1pp
        '
        Me.x5y1pp.BackgroundImage = CType(resources.GetObject("x5y1pp.BackgroundImage"), System.Drawing.Image)
        Me.x5y1pp.Controls.Add(Me.x5y1pico)
        Me.x5y1pp.Controls.Add(Me.x5y1picu)
        Me.x5y1pp.Location = New System.Drawing.Point(480, 8)
        Me.x5y1pp.Name = "x5y1pp"
        Me.x5y1pp.Size = New System.Drawing.Size(113, 114)
        Me.x5y1pp.TabIndex = 7
        '
        'x5y1pico
        '
        Me.x5y1pico.BackgroundImage = My.Resources.Resources.borg1
        Me.x5y1pico.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.x5y1pico.Cursor = System.Windows.Forms.Cursors.Default
        Me.x5y1pico.Location = New System.Drawing.Point(18, 17)
        Me.x5y1pico.Name = "x5y1pico"
        Me.x5y1pico.Size = New System.Drawing.Size(77, 80)
        Me.x5y1pico.TabIndex = 19
        Me.x5y1pico.TabStop = False
        Me.x5y1pico.Visible = False
        '
        'x5y1picu
        '
        Me.x5y1picu.BackgroundImage = My.Resources.Resources.rpad
        Me.x5y1picu.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.x5y1picu.Cursor = System.Windows.Forms.Cursors.Default
        Me.x5y1picu.Location = New System.Drawing.Point(4, 4)
        Me.x5y1picu.Name = "x5y1picu"
        Me.x5y1picu.Size = New System.Drawing.Size(105, 106)
        Me.x5y1picu.TabIndex = 18
        Me.x5y1picu.TabStop = False
        Me.x5y1picu.Visible = False
        '
        'x4y1pp
        '
        Me.x4y1pp.BackgroundImage = CType(resources.GetObject("x4y1pp.BackgroundImage"), System.Drawing.Image)
        Me.x4y1pp.Controls.Add(Me.x4y1pico)
        Me.x4y1pp.Controls.Add(Me.x4y1picu)
        Me.x4y1pp.Location = New System.Drawing.Point(362, 8)
        Me.x4y1pp.Name = "x4y1pp"
        Me.x4y1pp.Size = New System.Drawing.Size(113, 114)
        Me.x4y1pp.TabIndex = 6
        '
        'x4y1pico
        '
        Me.x4y1pico.BackgroundImage = My.Resources.Resources.borg1
        Me.x4y1pico.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.x4y1pico.Cursor = System.Windows.Forms.Cursors.Default
        Me.x4y1pico.Location = New System.Drawing.Point(18, 17)
        Me.x4y1pico.Name = "x4y1pico"
        Me.x4y1pico.Size = New System.Drawing.Size(77, 80)
        Me.x4y1pico.TabIndex = 19
        Me.x4y1pico.TabStop = False
        Me.x4y1pico.Visible = False
        '
        'x4y1picu
        '
        Me.x4y1picu.BackgroundImage = My.Resources.Resources.rpad
        Me.x4y1picu.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.x4y1picu.Cursor = System.Windows.Forms.Cursors.Default
        Me.x4y1picu.Location = New System.Drawing.Point(4, 4)
        Me.x4y1picu.Name = "x4y1picu"
        Me.x4y1picu.Size = New System.Drawing.Size(105, 106)
        Me.x4y1picu.TabIndex = 18
        Me.x4y1picu.TabStop = False
        Me.x4y1picu.Visible = False
        '
        'x3y1pp
        '
        Me.x3y1pp.BackgroundImage = CType(resources.GetObject("x3y1pp.BackgroundImage"), System.Drawing.Image)
        Me.x3y1pp.Controls.Add(Me.x3y1pico)
        Me.x3y1pp.Controls.Add(Me.x3y1picu)
        Me.x3y1pp.Location = New System.Drawing.Point(244, 8)
        Me.x3y1pp.Name = "x3y1pp"
        Me.x3y1pp.Size = New System.Drawing.Size(113, 114)
        Me.x3y1pp.TabIndex = 5
        '
        'x3y1pico
        '
        Me.x3y1pico.BackgroundImage = My.Resources.Resources.borg1
        Me.x3y1pico.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.x3y1pico.Cursor = System.Windows.Forms.Cursors.Default
        Me.x3y1pico.Location = New System.Drawing.Point(18, 17)
        Me.x3y1pico.Name = "x3y1pico"
        Me.x3y1pico.Size = New System.Drawing.Size(77, 80)
        Me.x3y1pico.TabIndex = 19
        Me.x3y1pico.TabStop = False
        Me.x3y1pico.Visible = False
    End Sub

End Class
