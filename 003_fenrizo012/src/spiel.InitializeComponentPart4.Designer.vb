Partial Class spiel
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        '
        'zlp2k10
        '
        Me.zlp2k10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zlp2k10.Location = New System.Drawing.Point(10, 48)
        Me.zlp2k10.Name = "zlp2k10"
        Me.zlp2k10.Size = New System.Drawing.Size(16, 16)
        Me.zlp2k10.TabIndex = 2
        Me.zlp2k10.Text = "0"
        '
        'p2m10
        '
        Me.p2m10.BackgroundImage = My.Resources.Resources.borg1
        Me.p2m10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.p2m10.Cursor = System.Windows.Forms.Cursors.Default
        Me.p2m10.Location = New System.Drawing.Point(18, 17)
        Me.p2m10.Name = "p2m10"
        Me.p2m10.Size = New System.Drawing.Size(77, 80)
        Me.p2m10.TabIndex = 1
        Me.p2m10.TabStop = False
        '
        'pp2m10
        '
        Me.pp2m10.BackgroundImage = My.Resources.Resources.rpad
        Me.pp2m10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pp2m10.Cursor = System.Windows.Forms.Cursors.Default
        Me.pp2m10.Location = New System.Drawing.Point(4, 4)
        Me.pp2m10.Name = "pp2m10"
        Me.pp2m10.Size = New System.Drawing.Size(105, 105)
        Me.pp2m10.TabIndex = 0
        Me.pp2m10.TabStop = False
        '
        'p2k9
        '
        Me.p2k9.BackColor = System.Drawing.Color.Coral
        Me.p2k9.Controls.Add(Me.zup2k9)
        Me.p2k9.Controls.Add(Me.zop2k9)
        Me.p2k9.Controls.Add(Me.zrp2k9)
        Me.p2k9.Controls.Add(Me.zlp2k9)
        Me.p2k9.Controls.Add(Me.p2m9)
        Me.p2k9.Controls.Add(Me.pp2m9)
        Me.p2k9.Location = New System.Drawing.Point(7, 483)
        Me.p2k9.Name = "p2k9"
        Me.p2k9.Size = New System.Drawing.Size(113, 113)
        Me.p2k9.TabIndex = 11
        '
        'zup2k9
        '
        Me.zup2k9.AutoSize = True
        Me.zup2k9.BackColor = System.Drawing.Color.Silver
        Me.zup2k9.Cursor = System.Windows.Forms.Cursors.Default
        Me.zup2k9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zup2k9.Location = New System.Drawing.Point(49, 88)
        Me.zup2k9.Name = "zup2k9"
        Me.zup2k9.Size = New System.Drawing.Size(16, 16)
        Me.zup2k9.TabIndex = 5
        Me.zup2k9.Text = "0"
        '
        'zop2k9
        '
        Me.zop2k9.AutoSize = True
        Me.zop2k9.BackColor = System.Drawing.Color.Silver
        Me.zop2k9.Cursor = System.Windows.Forms.Cursors.Default
        Me.zop2k9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zop2k9.Location = New System.Drawing.Point(49, 9)
        Me.zop2k9.Name = "zop2k9"
        Me.zop2k9.Size = New System.Drawing.Size(16, 16)
        Me.zop2k9.TabIndex = 4
        Me.zop2k9.Text = "0"
        '
        'zrp2k9
        '
        Me.zrp2k9.AutoSize = True
        Me.zrp2k9.BackColor = System.Drawing.Color.Silver
        Me.zrp2k9.Cursor = System.Windows.Forms.Cursors.Default
        Me.zrp2k9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zrp2k9.Location = New System.Drawing.Point(86, 48)
        Me.zrp2k9.Name = "zrp2k9"
        Me.zrp2k9.Size = New System.Drawing.Size(16, 16)
        Me.zrp2k9.TabIndex = 3
        Me.zrp2k9.Text = "0"
        '
        'zlp2k9
        '
        Me.zlp2k9.AutoSize = True
        Me.zlp2k9.BackColor = System.Drawing.Color.Silver
        Me.zlp2k9.Cursor = System.Windows.Forms.Cursors.Default
        Me.zlp2k9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zlp2k9.Location = New System.Drawing.Point(10, 48)
        Me.zlp2k9.Name = "zlp2k9"
        Me.zlp2k9.Size = New System.Drawing.Size(16, 16)
        Me.zlp2k9.TabIndex = 2
        Me.zlp2k9.Text = "0"
        '
        'p2m9
        '
        Me.p2m9.BackgroundImage = My.Resources.Resources.borg1
        Me.p2m9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.p2m9.Cursor = System.Windows.Forms.Cursors.Default
        Me.p2m9.Location = New System.Drawing.Point(18, 17)
        Me.p2m9.Name = "p2m9"
        Me.p2m9.Size = New System.Drawing.Size(77, 80)
        Me.p2m9.TabIndex = 1
        Me.p2m9.TabStop = False
        '
        'pp2m9
        '
        Me.pp2m9.BackgroundImage = My.Resources.Resources.rpad
        Me.pp2m9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pp2m9.Cursor = System.Windows.Forms.Cursors.Default
        Me.pp2m9.Location = New System.Drawing.Point(4, 4)
        Me.pp2m9.Name = "pp2m9"
        Me.pp2m9.Size = New System.Drawing.Size(105, 105)
        Me.pp2m9.TabIndex = 0
        Me.pp2m9.TabStop = False
        '
        'p2k8
        '
        Me.p2k8.BackColor = System.Drawing.Color.Coral
        Me.p2k8.Controls.Add(Me.zup2k8)
        Me.p2k8.Controls.Add(Me.zop2k8)
        Me.p2k8.Controls.Add(Me.zrp2k8)
        Me.p2k8.Controls.Add(Me.zlp2k8)
        Me.p2k8.Controls.Add(Me.p2m8)
        Me.p2k8.Controls.Add(Me.pp2m8)
        Me.p2k8.Location = New System.Drawing.Point(126, 364)
        Me.p2k8.Name = "p2k8"
        Me.p2k8.Size = New System.Drawing.Size(113, 113)
        Me.p2k8.TabIndex = 10
        '
        'zup2k8
        '
        Me.zup2k8.AutoSize = True
        Me.zup2k8.BackColor = System.Drawing.Color.Silver
        Me.zup2k8.Cursor = System.Windows.Forms.Cursors.Default
        Me.zup2k8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zup2k8.Location = New System.Drawing.Point(49, 88)
        Me.zup2k8.Name = "zup2k8"
        Me.zup2k8.Size = New System.Drawing.Size(16, 16)
        Me.zup2k8.TabIndex = 5
        Me.zup2k8.Text = "0"
        '
        'zop2k8
        '
        Me.zop2k8.AutoSize = True
        Me.zop2k8.BackColor = System.Drawing.Color.Silver
        Me.zop2k8.Cursor = System.Windows.Forms.Cursors.Default
        Me.zop2k8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zop2k8.Location = New System.Drawing.Point(49, 9)
        Me.zop2k8.Name = "zop2k8"
        Me.zop2k8.Size = New System.Drawing.Size(16, 16)
        Me.zop2k8.TabIndex = 4
        Me.zop2k8.Text = "0"
        '
        'zrp2k8
        '
        Me.zrp2k8.AutoSize = True
        Me.zrp2k8.BackColor = System.Drawing.Color.Silver
        Me.zrp2k8.Cursor = System.Windows.Forms.Cursors.Default
        Me.zrp2k8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zrp2k8.Location = New System.Drawing.Point(86, 48)
        Me.zrp2k8.Name = "zrp2k8"
        Me.zrp2k8.Size = New System.Drawing.Size(16, 16)
        Me.zrp2k8.TabIndex = 3
        Me.zrp2k8.Text = "0"
        '
        'zlp2k8
        '
        Me.zlp2k8.AutoSize = True
        Me.zlp2k8.BackColor = System.Drawing.Color.Silver
        Me.zlp2k8.Cursor = System.Windows.Forms.Cursors.Default
        Me.zlp2k8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zlp2k8.Location = New System.Drawing.Point(10, 48)
        Me.zlp2k8.Name = "zlp2k8"
        Me.zlp2k8.Size = New System.Drawing.Size(16, 16)
        Me.zlp2k8.TabIndex = 2
        Me.zlp2k8.Text = "0"
        '
        'p2m8
        '
        Me.p2m8.BackgroundImage = My.Resources.Resources.borg1
        Me.p2m8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.p2m8.Cursor = System.Windows.Forms.Cursors.Default
        Me.p2m8.Location = New System.Drawing.Point(18, 17)
        Me.p2m8.Name = "p2m8"
        Me.p2m8.Size = New System.Drawing.Size(77, 80)
        Me.p2m8.TabIndex = 1
        Me.p2m8.TabStop = False
        '
        'pp2m8
        '
        Me.pp2m8.BackgroundImage = My.Resources.Resources.rpad
        Me.pp2m8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pp2m8.Cursor = System.Windows.Forms.Cursors.Default
        Me.pp2m8.Location = New System.Drawing.Point(4, 4)
        Me.pp2m8.Name = "pp2m8"
        Me.pp2m8.Size = New System.Drawing.Size(105, 105)
        Me.pp2m8.TabIndex = 0
        Me.pp2m8.TabStop = False
        '
        'p2k7
        '
        Me.p2k7.BackColor = System.Drawing.Color.Coral
        Me.p2k7.Controls.Add(Me.zup2k7)
        Me.p2k7.Controls.Add(Me.zop2k7)
        Me.p2k7.Controls.Add(Me.zrp2k7)
        Me.p2k7.Controls.Add(Me.zlp2k7)
        Me.p2k7.Controls.Add(Me.p2m7)
        Me.p2k7.Controls.Add(Me.pp2m7)
        Me.p2k7.Location = New System.Drawing.Point(7, 364)
        Me.p2k7.Name = "p2k7"
        Me.p2k7.Size = New System.Drawing.Size(113, 113)
        Me.p2k7.TabIndex = 9
        '
        'zup2k7
        '
        Me.zup2k7.AutoSize = True
        Me.zup2k7.BackColor = System.Drawing.Color.Silver
        Me.zup2k7.Cursor = System.Windows.Forms.Cursors.Default
        Me.zup2k7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zup2k7.Location = New System.Drawing.Point(49, 88)
        Me.zup2k7.Name = "zup2k7"
        Me.zup2k7.Size = New System.Drawing.Size(16, 16)
        Me.zup2k7.TabIndex = 5
        Me.zup2k7.Text = "0"
        '
        'zop2k7
        '
        Me.zop2k7.AutoSize = True
        Me.zop2k7.BackColor = System.Drawing.Color.Silver
        Me.zop2k7.Cursor = System.Windows.Forms.Cursors.Default
        Me.zop2k7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zop2k7.Location = New System.Drawing.Point(49, 9)
        Me.zop2k7.Name = "zop2k7"
        Me.zop2k7.Size = New System.Drawing.Size(16, 16)
        Me.zop2k7.TabIndex = 4
        Me.zop2k7.Text = "0"
        '
        'zrp2k7
        '
        Me.zrp2k7.AutoSize = True
        Me.zrp2k7.BackColor = System.Drawing.Color.Silver
        Me.zrp2k7.Cursor = System.Windows.Forms.Cursors.Default
        Me.zrp2k7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zrp2k7.Location = New System.Drawing.Point(86, 48)
        Me.zrp2k7.Name = "zrp2k7"
        Me.zrp2k7.Size = New System.Drawing.Size(16, 16)
        Me.zrp2k7.TabIndex = 3
        Me.zrp2k7.Text = "0"
        '
        'zlp2k7
        '
        Me.zlp2k7.AutoSize = True
        Me.zlp2k7.BackColor = System.Drawing.Color.Silver
        Me.zlp2k7.Cursor = System.Windows.Forms.Cursors.Default
        Me.zlp2k7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zlp2k7.Location = New System.Drawing.Point(10, 48)
        Me.zlp2k7.Name = "zlp2k7"
        Me.zlp2k7.Size = New System.Drawing.Size(16, 16)
        Me.zlp2k7.TabIndex = 2
        Me.zlp2k7.Text = "0"
        '
        'p2m7
        '
        Me.p2m7.BackgroundImage = My.Resources.Resources.borg1
        Me.p2m7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.p2m7.Cursor = System.Windows.Forms.Cursors.Default
        Me.p2m7.Location = New System.Drawing.Point(18, 16)
        Me.p2m7.Name = "p2m7"
        Me.p2m7.Size = New System.Drawing.Size(77, 80)
        Me.p2m7.TabIndex = 1
        Me.p2m7.TabStop = False
        '
        'pp2m7
        '
        Me.pp2m7.BackgroundImage = My.Resources.Resources.rpad
        Me.pp2m7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pp2m7.Cursor = System.Windows.Forms.Cursors.Default
        Me.pp2m7.Location = New System.Drawing.Point(4, 4)
        Me.pp2m7.Name = "pp2m7"
        Me.pp2m7.Size = New System.Drawing.Size(105, 105)
        Me.pp2m7.TabIndex = 0
        Me.pp2m7.TabStop = False
        '
        'p2k6
        '
        Me.p2k6.BackColor = System.Drawing.Color.Coral
        Me.p2k6.Controls.Add(Me.zup2k6)
        Me.p2k6.Controls.Add(Me.zop2k6)
        Me.p2k6.Controls.Add(Me.zrp2k6)
        Me.p2k6.Controls.Add(Me.zlp2k6)
        Me.p2k6.Controls.Add(Me.p2m6)
        Me.p2k6.Controls.Add(Me.pp2m6)
        Me.p2k6.Location = New System.Drawing.Point(126, 245)
        Me.p2k6.Name = "p2k6"
        Me.p2k6.Size = New System.Drawing.Size(113, 113)
        Me.p2k6.TabIndex = 8
        '
        'zup2k6
        '
        Me.zup2k6.AutoSize = True
        Me.zup2k6.BackColor = System.Drawing.Color.Silver
        Me.zup2k6.Cursor = System.Windows.Forms.Cursors.Default
        Me.zup2k6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zup2k6.Location = New System.Drawing.Point(49, 88)
        Me.zup2k6.Name = "zup2k6"
        Me.zup2k6.Size = New System.Drawing.Size(16, 16)
        Me.zup2k6.TabIndex = 5
        Me.zup2k6.Text = "0"
        '
        'zop2k6
        '
        Me.zop2k6.AutoSize = True
        Me.zop2k6.BackColor = System.Drawing.Color.Silver
        Me.zop2k6.Cursor = System.Windows.Forms.Cursors.Default
        Me.zop2k6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zop2k6.Location = New System.Drawing.Point(49, 9)
        Me.zop2k6.Name = "zop2k6"
        Me.zop2k6.Size = New System.Drawing.Size(16, 16)
        Me.zop2k6.TabIndex = 4
        Me.zop2k6.Text = "0"
        '
        'zrp2k6
        '
        Me.zrp2k6.AutoSize = True
        Me.zrp2k6.BackColor = System.Drawing.Color.Silver
        Me.zrp2k6.Cursor = System.Windows.Forms.Cursors.Default
        Me.zrp2k6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zrp2k6.Location = New System.Drawing.Point(86, 48)
        Me.zrp2k6.Name = "zrp2k6"
        Me.zrp2k6.Size = New System.Drawing.Size(16, 16)
        Me.zrp2k6.TabIndex = 3
        Me.zrp2k6.Text = "0"
        '
        'zlp2k6
        '
        Me.zlp2k6.AutoSize = True
        Me.zlp2k6.BackColor = System.Drawing.Color.Silver
        Me.zlp2k6.Cursor = System.Windows.Forms.Cursors.Default
        Me.zlp2k6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zlp2k6.Location = New System.Drawing.Point(10, 48)
        Me.zlp2k6.Name = "zlp2k6"
        Me.zlp2k6.Size = New System.Drawing.Size(16, 16)
        Me.zlp2k6.TabIndex = 2
        Me.zlp2k6.Text = "0"
        '
        'p2m6
        '
        Me.p2m6.BackgroundImage = My.Resources.Resources.borg1
        Me.p2m6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.p2m6.Cursor = System.Windows.Forms.Cursors.Default
        Me.p2m6.Location = New System.Drawing.Point(18, 17)
        Me.p2m6.Name = "p2m6"
        Me.p2m6.Size = New System.Drawing.Size(77, 80)
        Me.p2m6.TabIndex = 1
        Me.p2m6.TabStop = False
        '
        'pp2m6
        '
        Me.pp2m6.BackgroundImage = My.Resources.Resources.rpad
        Me.pp2m6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pp2m6.Cursor = System.Windows.Forms.Cursors.Default
        Me.pp2m6.Location = New System.Drawing.Point(4, 4)
        Me.pp2m6.Name = "pp2m6"
        Me.pp2m6.Size = New System.Drawing.Size(105, 105)
        Me.pp2m6.TabIndex = 0
        Me.pp2m6.TabStop = False
        '
        'p2k4
        '
        Me.p2k4.BackColor = System.Drawing.Color.Coral
        Me.p2k4.Controls.Add(Me.zup2k4)
        Me.p2k4.Controls.Add(Me.zop2k4)
        Me.p2k4.Controls.Add(Me.zrp2k4)
        Me.p2k4.Controls.Add(Me.zlp2k4)
        Me.p2k4.Controls.Add(Me.p2m4)
        Me.p2k4.Controls.Add(Me.pp2m4)
        Me.p2k4.Location = New System.Drawing.Point(126, 126)
        Me.p2k4.Name = "p2k4"
        Me.p2k4.Size = New System.Drawing.Size(113, 113)
        Me.p2k4.TabIndex = 8
        '
        'zup2k4
        '
        Me.zup2k4.AutoSize = True
        Me.zup2k4.BackColor = System.Drawing.Color.Silver
        Me.zup2k4.Cursor = System.Windows.Forms.Cursors.Default
        Me.zup2k4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zup2k4.Location = New System.Drawing.Point(49, 88)
        Me.zup2k4.Name = "zup2k4"
        Me.zup2k4.Size = New System.Drawing.Size(16, 16)
        Me.zup2k4.TabIndex = 5
        Me.zup2k4.Text = "0"
        '
        'zop2k4
        '
        Me.zop2k4.AutoSize = True
        Me.zop2k4.BackColor = System.Drawing.Color.Silver
        Me.zop2k4.Cursor = System.Windows.Forms.Cursors.Default
        Me.zop2k4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zop2k4.Location = New System.Drawing.Point(49, 9)
        Me.zop2k4.Name = "zop2k4"
        Me.zop2k4.Size = New System.Drawing.Size(16, 16)
        Me.zop2k4.TabIndex = 4
        Me.zop2k4.Text = "0"
        '
        'zrp2k4
        '
        Me.zrp2k4.AutoSize = True
        Me.zrp2k4.BackColor = System.Drawing.Color.Silver
        Me.zrp2k4.Cursor = System.Windows.Forms.Cursors.Default
        Me.zrp2k4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zrp2k4.Location = New System.Drawing.Point(86, 48)
        Me.zrp2k4.Name = "zrp2k4"
        Me.zrp2k4.Size = New System.Drawing.Size(16, 16)
        Me.zrp2k4.TabIndex = 3
        Me.zrp2k4.Text = "0"
        '
        'zlp2k4
        '
        Me.zlp2k4.AutoSize = True
        Me.zlp2k4.BackColor = System.Drawing.Color.Silver
        Me.zlp2k4.Cursor = System.Windows.Forms.Cursors.Default
        Me.zlp2k4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zlp2k4.Location = New System.Drawing.Point(10, 48)
        Me.zlp2k4.Name = "zlp2k4"
        Me.zlp2k4.Size = New System.Drawing.Size(16, 16)
        Me.zlp2k4.TabIndex = 2
        Me.zlp2k4.Text = "0"
        '
        'p2m4
        '
        Me.p2m4.BackgroundImage = My.Resources.Resources.borg1
        Me.p2m4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.p2m4.Cursor = System.Windows.Forms.Cursors.Default
        Me.p2m4.Location = New System.Drawing.Point(18, 17)
        Me.p2m4.Name = "p2m4"
        Me.p2m4.Size = New System.Drawing.Size(77, 80)
        Me.p2m4.TabIndex = 1
        Me.p2m4.TabStop = False
        '
        'pp2m4
        '
        Me.pp2m4.BackgroundImage = My.Resources.Resources.rpad
        Me.pp2m4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pp2m4.Cursor = System.Windows.Forms.Cursors.Default
        Me.pp2m4.Location = New System.Drawing.Point(4, 4)
        Me.pp2m4.Name = "pp2m4"
        Me.pp2m4.Size = New System.Drawing.Size(105, 105)
        Me.pp2m4.TabIndex = 0
        Me.pp2m4.TabStop = False
        '
        'p2k5
        '
        Me.p2k5.BackColor = System.Drawing.Color.Coral
        Me.p2k5.Controls.Add(Me.zup2k5)
        Me.p2k5.Controls.Add(Me.zop2k5)
        Me.p2k5.Controls.Add(Me.zrp2k5)
        Me.p2k5.Controls.Add(Me.zlp2k5)
        Me.p2k5.Controls.Add(Me.p2m5)
        Me.p2k5.Controls.Add(Me.pp2m5)
        Me.p2k5.Location = New System.Drawing.Point(7, 245)
        Me.p2k5.Name = "p2k5"
        Me.p2k5.Size = New System.Drawing.Size(113, 113)
        Me.p2k5.TabIndex = 7
        '
        'zup2k5
        '
        Me.zup2k5.AutoSize = True
        Me.zup2k5.BackColor = System.Drawing.Color.Silver
        Me.zup2k5.Cursor = System.Windows.Forms.Cursors.Default
        Me.zup2k5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zup2k5.Location = New System.Drawing.Point(49, 88)
        Me.zup2k5.Name = "zup2k5"
        Me.zup2k5.Size = New System.Drawing.Size(16, 16)
        Me.zup2k5.TabIndex = 5
        Me.zup2k5.Text = "0"
        '
        'zop2k5
        '
        Me.zop2k5.AutoSize = True
        Me.zop2k5.BackColor = System.Drawing.Color.Silver
        Me.zop2k5.Cursor = System.Windows.Forms.Cursors.Default
        Me.zop2k5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zop2k5.Location = New System.Drawing.Point(49, 9)
        Me.zop2k5.Name = "zop2k5"
        Me.zop2k5.Size = New System.Drawing.Size(16, 16)
        Me.zop2k5.TabIndex = 4
        Me.zop2k5.Text = "0"
        '
        'zrp2k5
        '
        Me.zrp2k5.AutoSize = True
        Me.zrp2k5.BackColor = System.Drawing.Color.Silver
        Me.zrp2k5.Cursor = System.Windows.Forms.Cursors.Default
        Me.zrp2k5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zrp2k5.Location = New System.Drawing.Point(86, 48)
        Me.zrp2k5.Name = "zrp2k5"
        Me.zrp2k5.Size = New System.Drawing.Size(16, 16)
        Me.zrp2k5.TabIndex = 3
        Me.zrp2k5.Text = "0"
        '
        'zlp2k5
        '
        Me.zlp2k5.AutoSize = True
        Me.zlp2k5.BackColor = System.Drawing.Color.Silver
        Me.zlp2k5.Cursor = System.Windows.Forms.Cursors.Default
        Me.zlp2k5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zlp2k5.Location = New System.Drawing.Point(10, 48)
        Me.zlp2k5.Name = "zlp2k5"
        Me.zlp2k5.Size = New System.Drawing.Size(16, 16)
        Me.zlp2k5.TabIndex = 2
        Me.zlp2k5.Text = "0"
        '
        'p2m5
        '
        Me.p2m5.BackgroundImage = My.Resources.Resources.borg1
        Me.p2m5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.p2m5.Cursor = System.Windows.Forms.Cursors.Default
        Me.p2m5.Location = New System.Drawing.Point(18, 17)
        Me.p2m5.Name = "p2m5"
        Me.p2m5.Size = New System.Drawing.Size(77, 80)
        Me.p2m5.TabIndex = 1
        Me.p2m5.TabStop = False
        '
        'pp2m5
        '
        Me.pp2m5.BackgroundImage = My.Resources.Resources.rpad
        Me.pp2m5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pp2m5.Cursor = System.Windows.Forms.Cursors.Default
        Me.pp2m5.Location = New System.Drawing.Point(4, 4)
        Me.pp2m5.Name = "pp2m5"
        Me.pp2m5.Size = New System.Drawing.Size(105, 105)
        Me.pp2m5.TabIndex = 0
        Me.pp2m5.TabStop = False
        '
        'p2k3
        '
        Me.p2k3.BackColor = System.Drawing.Color.Coral
        Me.p2k3.Controls.Add(Me.zup2k3)
        Me.p2k3.Controls.Add(Me.zop2k3)
        Me.p2k3.Controls.Add(Me.zrp2k3)
        Me.p2k3.Controls.Add(Me.zlp2k3)
        Me.p2k3.Controls.Add(Me.p2m3)
        Me.p2k3.Controls.Add(Me.pp2m3)
        Me.p2k3.Location = New System.Drawing.Point(7, 126)
        Me.p2k3.Name = "p2k3"
        Me.p2k3.Size = New System.Drawing.Size(113, 113)
        Me.p2k3.TabIndex = 7
        '
        'zup2k3
        '
        Me.zup2k3.AutoSize = True
        Me.zup2k3.BackColor = System.Drawing.Color.Silver
        Me.zup2k3.Cursor = System.Windows.Forms.Cursors.Default
        Me.zup2k3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zup2k3.Location = New System.Drawing.Point(49, 88)
        Me.zup2k3.Name = "zup2k3"
        Me.zup2k3.Size = New System.Drawing.Size(16, 16)
        Me.zup2k3.TabIndex = 5
        Me.zup2k3.Text = "0"
        '
        'zop2k3
        '
        Me.zop2k3.AutoSize = True
        Me.zop2k3.BackColor = System.Drawing.Color.Silver
        Me.zop2k3.Cursor = System.Windows.Forms.Cursors.Default
        Me.zop2k3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zop2k3.Location = New System.Drawing.Point(49, 9)
        Me.zop2k3.Name = "zop2k3"
        Me.zop2k3.Size = New System.Drawing.Size(16, 16)
        Me.zop2k3.TabIndex = 4
        Me.zop2k3.Text = "0"
        '
        'zrp2k3
        '
        Me.zrp2k3.AutoSize = True
        Me.zrp2k3.BackColor = System.Drawing.Color.Silver
        Me.zrp2k3.Cursor = System.Windows.Forms.Cursors.Default
        Me.zrp2k3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zrp2k3.Location = New System.Drawing.Point(86, 48)
        Me.zrp2k3.Name = "zrp2k3"
        Me.zrp2k3.Size = New System.Drawing.Size(16, 16)
        Me.zrp2k3.TabIndex = 3
        Me.zrp2k3.Text = "0"
        '
        'zlp2k3
        '
        Me.zlp2k3.AutoSize = True
        Me.zlp2k3.BackColor = System.Drawing.Color.Silver
        Me.zlp2k3.Cursor = System.Windows.Forms.Cursors.Default
        Me.zlp2k3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zlp2k3.Location = New System.Drawing.Point(10, 48)
        Me.zlp2k3.Name = "zlp2k3"
        Me.zlp2k3.Size = New System.Drawing.Size(16, 16)
        Me.zlp2k3.TabIndex = 2
        Me.zlp2k3.Text = "0"
        '
        'p2m3
        '
        Me.p2m3.BackgroundImage = My.Resources.Resources.borg1
        Me.p2m3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.p2m3.Cursor = System.Windows.Forms.Cursors.Default
        Me.p2m3.Location = New System.Drawing.Point(18, 17)
        Me.p2m3.Name = "p2m3"
        Me.p2m3.Size = New System.Drawing.Size(77, 80)
        Me.p2m3.TabIndex = 1
        Me.p2m3.TabStop = False
        '
        'pp2m3
        '
        Me.pp2m3.BackgroundImage = My.Resources.Resources.rpad
        Me.pp2m3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pp2m3.Cursor = System.Windows.Forms.Cursors.Default
        Me.pp2m3.Location = New System.Drawing.Point(4, 4)
        Me.pp2m3.Name = "pp2m3"
        Me.pp2m3.Size = New System.Drawing.Size(105, 105)
        Me.pp2m3.TabIndex = 0
        Me.pp2m3.TabStop = False
        '
        'p2k2
        '
        Me.p2k2.BackColor = System.Drawing.Color.Coral
        Me.p2k2.Controls.Add(Me.zup2k2)
        Me.p2k2.Controls.Add(Me.zop2k2)
        Me.p2k2.Controls.Add(Me.zrp2k2)
        Me.p2k2.Controls.Add(Me.zlp2k2)
        Me.p2k2.Controls.Add(Me.p2m2)
        Me.p2k2.Controls.Add(Me.pp2m2)
        Me.p2k2.Location = New System.Drawing.Point(126, 7)
        Me.p2k2.Name = "p2k2"
        Me.p2k2.Size = New System.Drawing.Size(113, 113)
        Me.p2k2.TabIndex = 6
        '
        'zup2k2
        '
        Me.zup2k2.AutoSize = True
        Me.zup2k2.BackColor = System.Drawing.Color.Silver
        Me.zup2k2.Cursor = System.Windows.Forms.Cursors.Default
        Me.zup2k2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zup2k2.Location = New System.Drawing.Point(49, 88)
        Me.zup2k2.Name = "zup2k2"
        Me.zup2k2.Size = New System.Drawing.Size(16, 16)
        Me.zup2k2.TabIndex = 5
        Me.zup2k2.Text = "0"
        '
        'zop2k2
        '
        Me.zop2k2.AutoSize = True
        Me.zop2k2.BackColor = System.Drawing.Color.Silver
        Me.zop2k2.Cursor = System.Windows.Forms.Cursors.Default
        Me.zop2k2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zop2k2.Location = New System.Drawing.Point(49, 9)
        Me.zop2k2.Name = "zop2k2"
        Me.zop2k2.Size = New System.Drawing.Size(16, 16)
        Me.zop2k2.TabIndex = 4
        Me.zop2k2.Text = "0"
        '
        'zrp2k2
        '
        Me.zrp2k2.AutoSize = True
        Me.zrp2k2.BackColor = System.Drawing.Color.Silver
        Me.zrp2k2.Cursor = System.Windows.Forms.Cursors.Default
        Me.zrp2k2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zrp2k2.Location = New System.Drawing.Point(86, 48)
        Me.zrp2k2.Name = "zrp2k2"
        Me.zrp2k2.Size = New System.Drawing.Size(16, 16)
        Me.zrp2k2.TabIndex = 3
        Me.zrp2k2.Text = "0"
        '
        'zlp2k2
        '
        Me.zlp2k2.AutoSize = True
        Me.zlp2k2.BackColor = System.Drawing.Color.Silver
        Me.zlp2k2.Cursor = System.Windows.Forms.Cursors.Default
        Me.zlp2k2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zlp2k2.Location = New System.Drawing.Point(10, 48)
        Me.zlp2k2.Name = "zlp2k2"
        Me.zlp2k2.Size = New System.Drawing.Size(16, 16)
        Me.zlp2k2.TabIndex = 2
        Me.zlp2k2.Text = "0"
        '
        'p2m2
        '
        Me.p2m2.BackgroundImage = My.Resources.Resources.borg1
        Me.p2m2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.p2m2.Cursor = System.Windows.Forms.Cursors.Default
        Me.p2m2.Location = New System.Drawing.Point(18, 17)
        Me.p2m2.Name = "p2m2"
        Me.p2m2.Size = New System.Drawing.Size(77, 80)
        Me.p2m2.TabIndex = 1
        Me.p2m2.TabStop = False
        '
        'pp2m2
        '
        Me.pp2m2.BackgroundImage = My.Resources.Resources.rpad
        Me.pp2m2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pp2m2.Cursor = System.Windows.Forms.Cursors.Default
        Me.pp2m2.Location = New System.Drawing.Point(4, 4)
        Me.pp2m2.Name = "pp2m2"
        Me.pp2m2.Size = New System.Drawing.Size(105, 105)
        Me.pp2m2.TabIndex = 0
        Me.pp2m2.TabStop = False
        '
        'p2k1
        '
        Me.p2k1.BackColor = System.Drawing.Color.Coral
        Me.p2k1.Controls.Add(Me.zup2k1)
        Me.p2k1.Controls.Add(Me.zop2k1)
        Me.p2k1.Controls.Add(Me.zrp2k1)
        Me.p2k1.Controls.Add(Me.zlp2k1)
        Me.p2k1.Controls.Add(Me.p2m1)
        Me.p2k1.Controls.Add(Me.pp2m1)
        Me.p2k1.Location = New System.Drawing.Point(1084, 148)
        Me.p2k1.Name = "p2k1"
        Me.p2k1.Size = New System.Drawing.Size(113, 113)
        Me.p2k1.TabIndex = 3
        '
        'zup2k1
        '
        Me.zup2k1.AutoSize = True
        Me.zup2k1.BackColor = System.Drawing.Color.Silver
        Me.zup2k1.Cursor = System.Windows.Forms.Cursors.Default
        Me.zup2k1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zup2k1.Location = New System.Drawing.Point(49, 88)
        Me.zup2k1.Name = "zup2k1"
        Me.zup2k1.Size = New System.Drawing.Size(16, 16)
        Me.zup2k1.TabIndex = 5
        Me.zup2k1.Text = "0"
        '
        'zop2k1
        '
        Me.zop2k1.AutoSize = True
        Me.zop2k1.BackColor = System.Drawing.Color.Silver
        Me.zop2k1.Cursor = System.Windows.Forms.Cursors.Default
        Me.zop2k1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zop2k1.Location = New System.Drawing.Point(49, 9)
        Me.zop2k1.Name = "zop2k1"
        Me.zop2k1.Size = New System.Drawing.Size(16, 16)
        Me.zop2k1.TabIndex = 4
        Me.zop2k1.Text = "0"
        '
        'zrp2k1
        '
        Me.zrp2k1.AutoSize = True
        Me.zrp2k1.BackColor = System.Drawing.Color.Silver
        Me.zrp2k1.Cursor = System.Windows.Forms.Cursors.Default
        Me.zrp2k1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zrp2k1.Location = New System.Drawing.Point(86, 48)
        Me.zrp2k1.Name = "zrp2k1"
        Me.zrp2k1.Size = New System.Drawing.Size(16, 16)
        Me.zrp2k1.TabIndex = 3
        Me.zrp2k1.Text = "0"
        '
        'zlp2k1
        '
        Me.zlp2k1.AutoSize = True
        Me.zlp2k1.BackColor = System.Drawing.Color.Silver
        Me.zlp2k1.Cursor = System.Windows.Forms.Cursors.Default
        Me.zlp2k1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zlp2k1.Location = New System.Drawing.Point(10, 48)
        Me.zlp2k1.Name = "zlp2k1"
        Me.zlp2k1.Size = New System.Drawing.Size(16, 16)
        Me.zlp2k1.TabIndex = 2
        Me.zlp2k1.Text = "0"
        '
        'p2m1
        '
        Me.p2m1.BackgroundImage = My.Resources.Resources.borg1
        Me.p2m1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.p2m1.Cursor = System.Windows.Forms.Cursors.Default
        Me.p2m1.Location = New System.Drawing.Point(18, 17)
        Me.p2m1.Name = "p2m1"
        Me.p2m1.Size = New System.Drawing.Size(77, 80)
        Me.p2m1.TabIndex = 1
        Me.p2m1.TabStop = False
        '
        'pp2m1
        '
        Me.pp2m1.BackgroundImage = My.Resources.Resources.rpad
        Me.pp2m1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pp2m1.Cursor = System.Windows.Forms.Cursors.Default
        Me.pp2m1.Location = New System.Drawing.Point(4, 4)
        Me.pp2m1.Name = "pp2m1"
        Me.pp2m1.Size = New System.Drawing.Size(105, 105)
        Me.pp2m1.TabIndex = 0
        Me.pp2m1.TabStop = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Turquoise
        Me.Label7.Location = New System.Drawing.Point(511, 61)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(338, 42)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Player 1 ist am Zug"
        '
        'Timer1
        '
        Me.Timer1.Interval = 10
        '
        'x1y1zu
        '
        Me.x1y1zu.AutoSize = True
        Me.x1y1zu.BackColor = System.Drawing.Color.Silver
        Me.x1y1zu.Cursor = System.Windows.Forms.Cursors.Default
        Me.x1y1zu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x1y1zu.Location = New System.Drawing.Point(443, 344)
        Me.x1y1zu.Name = "x1y1zu"
        Me.x1y1zu.Size = New System.Drawing.Size(16, 16)
        Me.x1y1zu.TabIndex = 11
        Me.x1y1zu.Text = "0"
        Me.x1y1zu.Visible = False
        '
        'x1y1zo
        '
        Me.x1y1zo.AutoSize = True
        Me.x1y1zo.BackColor = System.Drawing.Color.Silver
        Me.x1y1zo.Cursor = System.Windows.Forms.Cursors.Default
        Me.x1y1zo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x1y1zo.Location = New System.Drawing.Point(443, 265)
        Me.x1y1zo.Name = "x1y1zo"
        Me.x1y1zo.Size = New System.Drawing.Size(16, 16)
        Me.x1y1zo.TabIndex = 10
        Me.x1y1zo.Text = "0"
        Me.x1y1zo.Visible = False
        '
        'x1y1zr
        '
        Me.x1y1zr.AutoSize = True
        Me.x1y1zr.BackColor = System.Drawing.Color.Silver
        Me.x1y1zr.Cursor = System.Windows.Forms.Cursors.Default
        Me.x1y1zr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x1y1zr.Location = New System.Drawing.Point(480, 303)
        Me.x1y1zr.Name = "x1y1zr"
        Me.x1y1zr.Size = New System.Drawing.Size(16, 16)
        Me.x1y1zr.TabIndex = 9
        Me.x1y1zr.Text = "0"
        Me.x1y1zr.Visible = False
        '
        'x1y1zl
        '
        Me.x1y1zl.AutoSize = True
        Me.x1y1zl.BackColor = System.Drawing.Color.Silver
        Me.x1y1zl.Cursor = System.Windows.Forms.Cursors.Default
        Me.x1y1zl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x1y1zl.Location = New System.Drawing.Point(404, 303)
        Me.x1y1zl.Name = "x1y1zl"
        Me.x1y1zl.Size = New System.Drawing.Size(16, 16)
        Me.x1y1zl.TabIndex = 8
        Me.x1y1zl.Text = "0"
        Me.x1y1zl.Visible = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Panel3.Controls.Add(Me.Panel10)
        Me.Panel3.Controls.Add(Me.Panel12)
        Me.Panel3.Controls.Add(Me.Panel13)
        Me.Panel3.Controls.Add(Me.Panel14)
        Me.Panel3.Controls.Add(Me.Panel15)
        Me.Panel3.Controls.Add(Me.Panel9)
        Me.Panel3.Controls.Add(Me.Panel8)
        Me.Panel3.Controls.Add(Me.Panel7)
        Me.Panel3.Controls.Add(Me.Panel6)
        Me.Panel3.Controls.Add(Me.Panel4)
        Me.Panel3.Controls.Add(Me.Button7)
        Me.Panel3.Location = New System.Drawing.Point(53, 31)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(26, 27)
        Me.Panel3.TabIndex = 24
        Me.Panel3.Visible = False
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel10.Controls.Add(Me.Label34)
        Me.Panel10.Controls.Add(Me.Label35)
        Me.Panel10.Controls.Add(Me.Label36)
        Me.Panel10.Controls.Add(Me.Label37)
        Me.Panel10.Controls.Add(Me.PictureBox12)
        Me.Panel10.Controls.Add(Me.Label38)
        Me.Panel10.Controls.Add(Me.PictureBox13)
        Me.Panel10.Controls.Add(Me.Label39)
        Me.Panel10.Location = New System.Drawing.Point(1013, 368)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(150, 196)
        Me.Panel10.TabIndex = 72
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Silver
        Me.Label34.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(60, 113)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(29, 16)
        Me.Label34.TabIndex = 35
        Me.Label34.Text = "3-6"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Silver
        Me.Label35.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(17, 65)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(29, 16)
        Me.Label35.TabIndex = 32
        Me.Label35.Text = "4-7"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.Silver
        Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(61, 17)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(29, 16)
        Me.Label36.TabIndex = 34
        Me.Label36.Text = "5-9"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Silver
        Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(109, 65)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(29, 16)
        Me.Label37.TabIndex = 33
        Me.Label37.Text = "5-8"
        '
        'PictureBox12
        '
        Me.PictureBox12.BackgroundImage = My.Resources.Resources.exo11
        Me.PictureBox12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox12.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox12.Location = New System.Drawing.Point(36, 34)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(77, 80)
        Me.PictureBox12.TabIndex = 31
        Me.PictureBox12.TabStop = False
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(52, 162)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(48, 20)
        Me.Label38.TabIndex = 67
        Me.Label38.Text = "1 : 41"
        '
        'PictureBox13
        '
        Me.PictureBox13.BackgroundImage = My.Resources.Resources.rpad
        Me.PictureBox13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox13.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox13.Location = New System.Drawing.Point(22, 21)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(105, 105)
        Me.PictureBox13.TabIndex = 30
        Me.PictureBox13.TabStop = False
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(56, 135)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(36, 20)
        Me.Label39.TabIndex = 66
        Me.Label39.Text = "Exo"
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel12.Controls.Add(Me.Label40)
        Me.Panel12.Controls.Add(Me.Label41)
        Me.Panel12.Controls.Add(Me.Label42)
        Me.Panel12.Controls.Add(Me.Label43)
        Me.Panel12.Controls.Add(Me.PictureBox14)
        Me.Panel12.Controls.Add(Me.Label44)
        Me.Panel12.Controls.Add(Me.PictureBox15)
        Me.Panel12.Controls.Add(Me.Label45)
        Me.Panel12.Location = New System.Drawing.Point(806, 368)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(150, 196)
        Me.Panel12.TabIndex = 73
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.Silver
        Me.Label40.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(60, 113)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(29, 16)
        Me.Label40.TabIndex = 35
        Me.Label40.Text = "5-8"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.Silver
        Me.Label41.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(17, 65)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(29, 16)
        Me.Label41.TabIndex = 32
        Me.Label41.Text = "3-5"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.Silver
        Me.Label42.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(61, 17)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(29, 16)
        Me.Label42.TabIndex = 34
        Me.Label42.Text = "3-6"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.Silver
        Me.Label43.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(109, 65)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(29, 16)
        Me.Label43.TabIndex = 33
        Me.Label43.Text = "3-5"
        '
        'PictureBox14
        '
        Me.PictureBox14.BackgroundImage = My.Resources.Resources.borg1
        Me.PictureBox14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox14.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox14.Location = New System.Drawing.Point(36, 34)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(77, 80)
        Me.PictureBox14.TabIndex = 31
        Me.PictureBox14.TabStop = False
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(52, 162)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(48, 20)
        Me.Label44.TabIndex = 67
        Me.Label44.Text = "1 : 41"
        '
        'PictureBox15
        '
        Me.PictureBox15.BackgroundImage = My.Resources.Resources.rpad
        Me.PictureBox15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox15.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox15.Location = New System.Drawing.Point(22, 21)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(105, 105)
        Me.PictureBox15.TabIndex = 30
        Me.PictureBox15.TabStop = False
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(54, 135)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(43, 20)
        Me.Label45.TabIndex = 66
        Me.Label45.Text = "Borg"
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel13.Controls.Add(Me.Label48)
        Me.Panel13.Controls.Add(Me.Label49)
        Me.Panel13.Controls.Add(Me.Label50)
        Me.Panel13.Controls.Add(Me.Label51)
        Me.Panel13.Controls.Add(Me.PictureBox16)
        Me.Panel13.Controls.Add(Me.Label52)
        Me.Panel13.Controls.Add(Me.PictureBox17)
        Me.Panel13.Controls.Add(Me.Label53)
        Me.Panel13.Location = New System.Drawing.Point(605, 368)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(150, 196)
        Me.Panel13.TabIndex = 74
        '
        'Label48
        '
        Me.Label48.AutoSize = True
    End Sub
End Class
