Partial Class spiel
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'x3y1picu
        '
        Me.x3y1picu.BackgroundImage = My.Resources.Resources.rpad
        Me.x3y1picu.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.x3y1picu.Cursor = System.Windows.Forms.Cursors.Default
        Me.x3y1picu.Location = New System.Drawing.Point(4, 4)
        Me.x3y1picu.Name = "x3y1picu"
        Me.x3y1picu.Size = New System.Drawing.Size(105, 106)
        Me.x3y1picu.TabIndex = 18
        Me.x3y1picu.TabStop = False
        Me.x3y1picu.Visible = False
        '
        'x5y4zu
        '
        Me.x5y4zu.AutoSize = True
        Me.x5y4zu.BackColor = System.Drawing.Color.Silver
        Me.x5y4zu.Cursor = System.Windows.Forms.Cursors.Default
        Me.x5y4zu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x5y4zu.Location = New System.Drawing.Point(915, 701)
        Me.x5y4zu.Name = "x5y4zu"
        Me.x5y4zu.Size = New System.Drawing.Size(16, 16)
        Me.x5y4zu.TabIndex = 23
        Me.x5y4zu.Text = "0"
        Me.x5y4zu.Visible = False
        '
        'x5y4zo
        '
        Me.x5y4zo.AutoSize = True
        Me.x5y4zo.BackColor = System.Drawing.Color.Silver
        Me.x5y4zo.Cursor = System.Windows.Forms.Cursors.Default
        Me.x5y4zo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x5y4zo.Location = New System.Drawing.Point(915, 622)
        Me.x5y4zo.Name = "x5y4zo"
        Me.x5y4zo.Size = New System.Drawing.Size(16, 16)
        Me.x5y4zo.TabIndex = 22
        Me.x5y4zo.Text = "0"
        Me.x5y4zo.Visible = False
        '
        'x5y4zr
        '
        Me.x5y4zr.AutoSize = True
        Me.x5y4zr.BackColor = System.Drawing.Color.Silver
        Me.x5y4zr.Cursor = System.Windows.Forms.Cursors.Default
        Me.x5y4zr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x5y4zr.Location = New System.Drawing.Point(952, 660)
        Me.x5y4zr.Name = "x5y4zr"
        Me.x5y4zr.Size = New System.Drawing.Size(16, 16)
        Me.x5y4zr.TabIndex = 21
        Me.x5y4zr.Text = "0"
        Me.x5y4zr.Visible = False
        '
        'x5y4zl
        '
        Me.x5y4zl.AutoSize = True
        Me.x5y4zl.BackColor = System.Drawing.Color.Silver
        Me.x5y4zl.Cursor = System.Windows.Forms.Cursors.Default
        Me.x5y4zl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x5y4zl.Location = New System.Drawing.Point(876, 660)
        Me.x5y4zl.Name = "x5y4zl"
        Me.x5y4zl.Size = New System.Drawing.Size(16, 16)
        Me.x5y4zl.TabIndex = 20
        Me.x5y4zl.Text = "0"
        Me.x5y4zl.Visible = False
        '
        'x5y3zu
        '
        Me.x5y3zu.AutoSize = True
        Me.x5y3zu.BackColor = System.Drawing.Color.Silver
        Me.x5y3zu.Cursor = System.Windows.Forms.Cursors.Default
        Me.x5y3zu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x5y3zu.Location = New System.Drawing.Point(915, 582)
        Me.x5y3zu.Name = "x5y3zu"
        Me.x5y3zu.Size = New System.Drawing.Size(16, 16)
        Me.x5y3zu.TabIndex = 23
        Me.x5y3zu.Text = "0"
        Me.x5y3zu.Visible = False
        '
        'x5y3zo
        '
        Me.x5y3zo.AutoSize = True
        Me.x5y3zo.BackColor = System.Drawing.Color.Silver
        Me.x5y3zo.Cursor = System.Windows.Forms.Cursors.Default
        Me.x5y3zo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x5y3zo.Location = New System.Drawing.Point(915, 503)
        Me.x5y3zo.Name = "x5y3zo"
        Me.x5y3zo.Size = New System.Drawing.Size(16, 16)
        Me.x5y3zo.TabIndex = 22
        Me.x5y3zo.Text = "0"
        Me.x5y3zo.Visible = False
        '
        'x5y3zr
        '
        Me.x5y3zr.AutoSize = True
        Me.x5y3zr.BackColor = System.Drawing.Color.Silver
        Me.x5y3zr.Cursor = System.Windows.Forms.Cursors.Default
        Me.x5y3zr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x5y3zr.Location = New System.Drawing.Point(952, 541)
        Me.x5y3zr.Name = "x5y3zr"
        Me.x5y3zr.Size = New System.Drawing.Size(16, 16)
        Me.x5y3zr.TabIndex = 21
        Me.x5y3zr.Text = "0"
        Me.x5y3zr.Visible = False
        '
        'x5y3zl
        '
        Me.x5y3zl.AutoSize = True
        Me.x5y3zl.BackColor = System.Drawing.Color.Silver
        Me.x5y3zl.Cursor = System.Windows.Forms.Cursors.Default
        Me.x5y3zl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x5y3zl.Location = New System.Drawing.Point(876, 541)
        Me.x5y3zl.Name = "x5y3zl"
        Me.x5y3zl.Size = New System.Drawing.Size(16, 16)
        Me.x5y3zl.TabIndex = 20
        Me.x5y3zl.Text = "0"
        Me.x5y3zl.Visible = False
        '
        'x4y4zu
        '
        Me.x4y4zu.AutoSize = True
        Me.x4y4zu.BackColor = System.Drawing.Color.Silver
        Me.x4y4zu.Cursor = System.Windows.Forms.Cursors.Default
        Me.x4y4zu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x4y4zu.Location = New System.Drawing.Point(797, 701)
        Me.x4y4zu.Name = "x4y4zu"
        Me.x4y4zu.Size = New System.Drawing.Size(16, 16)
        Me.x4y4zu.TabIndex = 23
        Me.x4y4zu.Text = "0"
        Me.x4y4zu.Visible = False
        '
        'x4y4zo
        '
        Me.x4y4zo.AutoSize = True
        Me.x4y4zo.BackColor = System.Drawing.Color.Silver
        Me.x4y4zo.Cursor = System.Windows.Forms.Cursors.Default
        Me.x4y4zo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x4y4zo.Location = New System.Drawing.Point(797, 622)
        Me.x4y4zo.Name = "x4y4zo"
        Me.x4y4zo.Size = New System.Drawing.Size(16, 16)
        Me.x4y4zo.TabIndex = 22
        Me.x4y4zo.Text = "0"
        Me.x4y4zo.Visible = False
        '
        'x4y4zr
        '
        Me.x4y4zr.AutoSize = True
        Me.x4y4zr.BackColor = System.Drawing.Color.Silver
        Me.x4y4zr.Cursor = System.Windows.Forms.Cursors.Default
        Me.x4y4zr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x4y4zr.Location = New System.Drawing.Point(834, 660)
        Me.x4y4zr.Name = "x4y4zr"
        Me.x4y4zr.Size = New System.Drawing.Size(16, 16)
        Me.x4y4zr.TabIndex = 21
        Me.x4y4zr.Text = "0"
        Me.x4y4zr.Visible = False
        '
        'x4y4zl
        '
        Me.x4y4zl.AutoSize = True
        Me.x4y4zl.BackColor = System.Drawing.Color.Silver
        Me.x4y4zl.Cursor = System.Windows.Forms.Cursors.Default
        Me.x4y4zl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x4y4zl.Location = New System.Drawing.Point(758, 660)
        Me.x4y4zl.Name = "x4y4zl"
        Me.x4y4zl.Size = New System.Drawing.Size(16, 16)
        Me.x4y4zl.TabIndex = 20
        Me.x4y4zl.Text = "0"
        Me.x4y4zl.Visible = False
        '
        'x5y2zu
        '
        Me.x5y2zu.AutoSize = True
        Me.x5y2zu.BackColor = System.Drawing.Color.Silver
        Me.x5y2zu.Cursor = System.Windows.Forms.Cursors.Default
        Me.x5y2zu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x5y2zu.Location = New System.Drawing.Point(915, 463)
        Me.x5y2zu.Name = "x5y2zu"
        Me.x5y2zu.Size = New System.Drawing.Size(16, 16)
        Me.x5y2zu.TabIndex = 23
        Me.x5y2zu.Text = "0"
        Me.x5y2zu.Visible = False
        '
        'x5y2zo
        '
        Me.x5y2zo.AutoSize = True
        Me.x5y2zo.BackColor = System.Drawing.Color.Silver
        Me.x5y2zo.Cursor = System.Windows.Forms.Cursors.Default
        Me.x5y2zo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x5y2zo.Location = New System.Drawing.Point(915, 384)
        Me.x5y2zo.Name = "x5y2zo"
        Me.x5y2zo.Size = New System.Drawing.Size(16, 16)
        Me.x5y2zo.TabIndex = 22
        Me.x5y2zo.Text = "0"
        Me.x5y2zo.Visible = False
        '
        'x5y2zr
        '
        Me.x5y2zr.AutoSize = True
        Me.x5y2zr.BackColor = System.Drawing.Color.Silver
        Me.x5y2zr.Cursor = System.Windows.Forms.Cursors.Default
        Me.x5y2zr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x5y2zr.Location = New System.Drawing.Point(952, 422)
        Me.x5y2zr.Name = "x5y2zr"
        Me.x5y2zr.Size = New System.Drawing.Size(16, 16)
        Me.x5y2zr.TabIndex = 21
        Me.x5y2zr.Text = "0"
        Me.x5y2zr.Visible = False
        '
        'x5y2zl
        '
        Me.x5y2zl.AutoSize = True
        Me.x5y2zl.BackColor = System.Drawing.Color.Silver
        Me.x5y2zl.Cursor = System.Windows.Forms.Cursors.Default
        Me.x5y2zl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x5y2zl.Location = New System.Drawing.Point(876, 422)
        Me.x5y2zl.Name = "x5y2zl"
        Me.x5y2zl.Size = New System.Drawing.Size(16, 16)
        Me.x5y2zl.TabIndex = 20
        Me.x5y2zl.Text = "0"
        Me.x5y2zl.Visible = False
        '
        'x3y4zu
        '
        Me.x3y4zu.AutoSize = True
        Me.x3y4zu.BackColor = System.Drawing.Color.Silver
        Me.x3y4zu.Cursor = System.Windows.Forms.Cursors.Default
        Me.x3y4zu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x3y4zu.Location = New System.Drawing.Point(679, 701)
        Me.x3y4zu.Name = "x3y4zu"
        Me.x3y4zu.Size = New System.Drawing.Size(16, 16)
        Me.x3y4zu.TabIndex = 23
        Me.x3y4zu.Text = "0"
        Me.x3y4zu.Visible = False
        '
        'x3y4zo
        '
        Me.x3y4zo.AutoSize = True
        Me.x3y4zo.BackColor = System.Drawing.Color.Silver
        Me.x3y4zo.Cursor = System.Windows.Forms.Cursors.Default
        Me.x3y4zo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x3y4zo.Location = New System.Drawing.Point(679, 622)
        Me.x3y4zo.Name = "x3y4zo"
        Me.x3y4zo.Size = New System.Drawing.Size(16, 16)
        Me.x3y4zo.TabIndex = 22
        Me.x3y4zo.Text = "0"
        Me.x3y4zo.Visible = False
        '
        'x3y4zr
        '
        Me.x3y4zr.AutoSize = True
        Me.x3y4zr.BackColor = System.Drawing.Color.Silver
        Me.x3y4zr.Cursor = System.Windows.Forms.Cursors.Default
        Me.x3y4zr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x3y4zr.Location = New System.Drawing.Point(716, 660)
        Me.x3y4zr.Name = "x3y4zr"
        Me.x3y4zr.Size = New System.Drawing.Size(16, 16)
        Me.x3y4zr.TabIndex = 21
        Me.x3y4zr.Text = "0"
        Me.x3y4zr.Visible = False
        '
        'x3y4zl
        '
        Me.x3y4zl.AutoSize = True
        Me.x3y4zl.BackColor = System.Drawing.Color.Silver
        Me.x3y4zl.Cursor = System.Windows.Forms.Cursors.Default
        Me.x3y4zl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x3y4zl.Location = New System.Drawing.Point(640, 660)
        Me.x3y4zl.Name = "x3y4zl"
        Me.x3y4zl.Size = New System.Drawing.Size(16, 16)
        Me.x3y4zl.TabIndex = 20
        Me.x3y4zl.Text = "0"
        Me.x3y4zl.Visible = False
        '
        'x4y3zu
        '
        Me.x4y3zu.AutoSize = True
        Me.x4y3zu.BackColor = System.Drawing.Color.Silver
        Me.x4y3zu.Cursor = System.Windows.Forms.Cursors.Default
        Me.x4y3zu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x4y3zu.Location = New System.Drawing.Point(797, 582)
        Me.x4y3zu.Name = "x4y3zu"
        Me.x4y3zu.Size = New System.Drawing.Size(16, 16)
        Me.x4y3zu.TabIndex = 23
        Me.x4y3zu.Text = "0"
        Me.x4y3zu.Visible = False
        '
        'x4y3zo
        '
        Me.x4y3zo.AutoSize = True
        Me.x4y3zo.BackColor = System.Drawing.Color.Silver
        Me.x4y3zo.Cursor = System.Windows.Forms.Cursors.Default
        Me.x4y3zo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x4y3zo.Location = New System.Drawing.Point(797, 503)
        Me.x4y3zo.Name = "x4y3zo"
        Me.x4y3zo.Size = New System.Drawing.Size(16, 16)
        Me.x4y3zo.TabIndex = 22
        Me.x4y3zo.Text = "0"
        Me.x4y3zo.Visible = False
        '
        'x4y3zr
        '
        Me.x4y3zr.AutoSize = True
        Me.x4y3zr.BackColor = System.Drawing.Color.Silver
        Me.x4y3zr.Cursor = System.Windows.Forms.Cursors.Default
        Me.x4y3zr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x4y3zr.Location = New System.Drawing.Point(834, 541)
        Me.x4y3zr.Name = "x4y3zr"
        Me.x4y3zr.Size = New System.Drawing.Size(16, 16)
        Me.x4y3zr.TabIndex = 21
        Me.x4y3zr.Text = "0"
        Me.x4y3zr.Visible = False
        '
        'x4y3zl
        '
        Me.x4y3zl.AutoSize = True
        Me.x4y3zl.BackColor = System.Drawing.Color.Silver
        Me.x4y3zl.Cursor = System.Windows.Forms.Cursors.Default
        Me.x4y3zl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x4y3zl.Location = New System.Drawing.Point(758, 541)
        Me.x4y3zl.Name = "x4y3zl"
        Me.x4y3zl.Size = New System.Drawing.Size(16, 16)
        Me.x4y3zl.TabIndex = 20
        Me.x4y3zl.Text = "0"
        Me.x4y3zl.Visible = False
        '
        'x2y4zu
        '
        Me.x2y4zu.AutoSize = True
        Me.x2y4zu.BackColor = System.Drawing.Color.Silver
        Me.x2y4zu.Cursor = System.Windows.Forms.Cursors.Default
        Me.x2y4zu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x2y4zu.Location = New System.Drawing.Point(561, 701)
        Me.x2y4zu.Name = "x2y4zu"
        Me.x2y4zu.Size = New System.Drawing.Size(16, 16)
        Me.x2y4zu.TabIndex = 23
        Me.x2y4zu.Text = "0"
        Me.x2y4zu.Visible = False
        '
        'x2y4zo
        '
        Me.x2y4zo.AutoSize = True
        Me.x2y4zo.BackColor = System.Drawing.Color.Silver
        Me.x2y4zo.Cursor = System.Windows.Forms.Cursors.Default
        Me.x2y4zo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x2y4zo.Location = New System.Drawing.Point(561, 622)
        Me.x2y4zo.Name = "x2y4zo"
        Me.x2y4zo.Size = New System.Drawing.Size(16, 16)
        Me.x2y4zo.TabIndex = 22
        Me.x2y4zo.Text = "0"
        Me.x2y4zo.Visible = False
        '
        'x2y4zr
        '
        Me.x2y4zr.AutoSize = True
        Me.x2y4zr.BackColor = System.Drawing.Color.Silver
        Me.x2y4zr.Cursor = System.Windows.Forms.Cursors.Default
        Me.x2y4zr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x2y4zr.Location = New System.Drawing.Point(598, 660)
        Me.x2y4zr.Name = "x2y4zr"
        Me.x2y4zr.Size = New System.Drawing.Size(16, 16)
        Me.x2y4zr.TabIndex = 21
        Me.x2y4zr.Text = "0"
        Me.x2y4zr.Visible = False
        '
        'x2y4zl
        '
        Me.x2y4zl.AutoSize = True
        Me.x2y4zl.BackColor = System.Drawing.Color.Silver
        Me.x2y4zl.Cursor = System.Windows.Forms.Cursors.Default
        Me.x2y4zl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x2y4zl.Location = New System.Drawing.Point(522, 660)
        Me.x2y4zl.Name = "x2y4zl"
        Me.x2y4zl.Size = New System.Drawing.Size(16, 16)
        Me.x2y4zl.TabIndex = 20
        Me.x2y4zl.Text = "0"
        Me.x2y4zl.Visible = False
        '
        'x4y2zu
        '
        Me.x4y2zu.AutoSize = True
        Me.x4y2zu.BackColor = System.Drawing.Color.Silver
        Me.x4y2zu.Cursor = System.Windows.Forms.Cursors.Default
        Me.x4y2zu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x4y2zu.Location = New System.Drawing.Point(797, 463)
        Me.x4y2zu.Name = "x4y2zu"
        Me.x4y2zu.Size = New System.Drawing.Size(16, 16)
        Me.x4y2zu.TabIndex = 23
        Me.x4y2zu.Text = "0"
        Me.x4y2zu.Visible = False
        '
        'x4y2zo
        '
        Me.x4y2zo.AutoSize = True
        Me.x4y2zo.BackColor = System.Drawing.Color.Silver
        Me.x4y2zo.Cursor = System.Windows.Forms.Cursors.Default
        Me.x4y2zo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x4y2zo.Location = New System.Drawing.Point(797, 384)
        Me.x4y2zo.Name = "x4y2zo"
        Me.x4y2zo.Size = New System.Drawing.Size(16, 16)
        Me.x4y2zo.TabIndex = 22
        Me.x4y2zo.Text = "0"
        Me.x4y2zo.Visible = False
        '
        'x4y2zr
        '
        Me.x4y2zr.AutoSize = True
        Me.x4y2zr.BackColor = System.Drawing.Color.Silver
        Me.x4y2zr.Cursor = System.Windows.Forms.Cursors.Default
        Me.x4y2zr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x4y2zr.Location = New System.Drawing.Point(834, 422)
        Me.x4y2zr.Name = "x4y2zr"
        Me.x4y2zr.Size = New System.Drawing.Size(16, 16)
        Me.x4y2zr.TabIndex = 21
        Me.x4y2zr.Text = "0"
        Me.x4y2zr.Visible = False
        '
        'x4y2zl
        '
        Me.x4y2zl.AutoSize = True
        Me.x4y2zl.BackColor = System.Drawing.Color.Silver
        Me.x4y2zl.Cursor = System.Windows.Forms.Cursors.Default
        Me.x4y2zl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x4y2zl.Location = New System.Drawing.Point(758, 422)
        Me.x4y2zl.Name = "x4y2zl"
        Me.x4y2zl.Size = New System.Drawing.Size(16, 16)
        Me.x4y2zl.TabIndex = 20
        Me.x4y2zl.Text = "0"
        Me.x4y2zl.Visible = False
        '
        'x1y4zu
        '
        Me.x1y4zu.AutoSize = True
        Me.x1y4zu.BackColor = System.Drawing.Color.Silver
        Me.x1y4zu.Cursor = System.Windows.Forms.Cursors.Default
        Me.x1y4zu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x1y4zu.Location = New System.Drawing.Point(443, 701)
        Me.x1y4zu.Name = "x1y4zu"
        Me.x1y4zu.Size = New System.Drawing.Size(16, 16)
        Me.x1y4zu.TabIndex = 23
        Me.x1y4zu.Text = "0"
        Me.x1y4zu.Visible = False
        '
        'x1y4zo
        '
        Me.x1y4zo.AutoSize = True
        Me.x1y4zo.BackColor = System.Drawing.Color.Silver
        Me.x1y4zo.Cursor = System.Windows.Forms.Cursors.Default
        Me.x1y4zo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x1y4zo.Location = New System.Drawing.Point(443, 622)
        Me.x1y4zo.Name = "x1y4zo"
        Me.x1y4zo.Size = New System.Drawing.Size(16, 16)
        Me.x1y4zo.TabIndex = 22
        Me.x1y4zo.Text = "0"
        Me.x1y4zo.Visible = False
        '
        'x1y4zr
        '
        Me.x1y4zr.AutoSize = True
        Me.x1y4zr.BackColor = System.Drawing.Color.Silver
        Me.x1y4zr.Cursor = System.Windows.Forms.Cursors.Default
        Me.x1y4zr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x1y4zr.Location = New System.Drawing.Point(480, 660)
        Me.x1y4zr.Name = "x1y4zr"
        Me.x1y4zr.Size = New System.Drawing.Size(16, 16)
        Me.x1y4zr.TabIndex = 21
        Me.x1y4zr.Text = "0"
        Me.x1y4zr.Visible = False
        '
        'x1y4zl
        '
        Me.x1y4zl.AutoSize = True
        Me.x1y4zl.BackColor = System.Drawing.Color.Silver
        Me.x1y4zl.Cursor = System.Windows.Forms.Cursors.Default
        Me.x1y4zl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x1y4zl.Location = New System.Drawing.Point(404, 660)
        Me.x1y4zl.Name = "x1y4zl"
        Me.x1y4zl.Size = New System.Drawing.Size(16, 16)
        Me.x1y4zl.TabIndex = 20
        Me.x1y4zl.Text = "0"
        Me.x1y4zl.Visible = False
        '
        'x3y3zu
        '
        Me.x3y3zu.AutoSize = True
        Me.x3y3zu.BackColor = System.Drawing.Color.Silver
        Me.x3y3zu.Cursor = System.Windows.Forms.Cursors.Default
        Me.x3y3zu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x3y3zu.Location = New System.Drawing.Point(679, 582)
        Me.x3y3zu.Name = "x3y3zu"
        Me.x3y3zu.Size = New System.Drawing.Size(16, 16)
        Me.x3y3zu.TabIndex = 23
        Me.x3y3zu.Text = "0"
        Me.x3y3zu.Visible = False
        '
        'x3y3zo
        '
        Me.x3y3zo.AutoSize = True
        Me.x3y3zo.BackColor = System.Drawing.Color.Silver
        Me.x3y3zo.Cursor = System.Windows.Forms.Cursors.Default
        Me.x3y3zo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x3y3zo.Location = New System.Drawing.Point(679, 503)
        Me.x3y3zo.Name = "x3y3zo"
        Me.x3y3zo.Size = New System.Drawing.Size(16, 16)
        Me.x3y3zo.TabIndex = 22
        Me.x3y3zo.Text = "0"
        Me.x3y3zo.Visible = False
        '
        'x3y3zr
        '
        Me.x3y3zr.AutoSize = True
        Me.x3y3zr.BackColor = System.Drawing.Color.Silver
        Me.x3y3zr.Cursor = System.Windows.Forms.Cursors.Default
        Me.x3y3zr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x3y3zr.Location = New System.Drawing.Point(716, 541)
        Me.x3y3zr.Name = "x3y3zr"
        Me.x3y3zr.Size = New System.Drawing.Size(16, 16)
        Me.x3y3zr.TabIndex = 21
        Me.x3y3zr.Text = "0"
        Me.x3y3zr.Visible = False
        '
        'x3y3zl
        '
        Me.x3y3zl.AutoSize = True
        Me.x3y3zl.BackColor = System.Drawing.Color.Silver
        Me.x3y3zl.Cursor = System.Windows.Forms.Cursors.Default
        Me.x3y3zl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x3y3zl.Location = New System.Drawing.Point(640, 541)
        Me.x3y3zl.Name = "x3y3zl"
        Me.x3y3zl.Size = New System.Drawing.Size(16, 16)
        Me.x3y3zl.TabIndex = 20
        Me.x3y3zl.Text = "0"
        Me.x3y3zl.Visible = False
        '
        'x3y2zu
        '
        Me.x3y2zu.AutoSize = True
        Me.x3y2zu.BackColor = System.Drawing.Color.Silver
        Me.x3y2zu.Cursor = System.Windows.Forms.Cursors.Default
        Me.x3y2zu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x3y2zu.Location = New System.Drawing.Point(679, 463)
        Me.x3y2zu.Name = "x3y2zu"
        Me.x3y2zu.Size = New System.Drawing.Size(16, 16)
        Me.x3y2zu.TabIndex = 23
        Me.x3y2zu.Text = "0"
        Me.x3y2zu.Visible = False
        '
        'x3y2zo
        '
        Me.x3y2zo.AutoSize = True
        Me.x3y2zo.BackColor = System.Drawing.Color.Silver
        Me.x3y2zo.Cursor = System.Windows.Forms.Cursors.Default
        Me.x3y2zo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x3y2zo.Location = New System.Drawing.Point(679, 384)
        Me.x3y2zo.Name = "x3y2zo"
        Me.x3y2zo.Size = New System.Drawing.Size(16, 16)
        Me.x3y2zo.TabIndex = 22
        Me.x3y2zo.Text = "0"
        Me.x3y2zo.Visible = False
        '
        'x3y2zr
        '
        Me.x3y2zr.AutoSize = True
        Me.x3y2zr.BackColor = System.Drawing.Color.Silver
        Me.x3y2zr.Cursor = System.Windows.Forms.Cursors.Default
        Me.x3y2zr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x3y2zr.Location = New System.Drawing.Point(716, 422)
        Me.x3y2zr.Name = "x3y2zr"
        Me.x3y2zr.Size = New System.Drawing.Size(16, 16)
        Me.x3y2zr.TabIndex = 21
        Me.x3y2zr.Text = "0"
        Me.x3y2zr.Visible = False
        '
        'x3y2zl
        '
        Me.x3y2zl.AutoSize = True
        Me.x3y2zl.BackColor = System.Drawing.Color.Silver
        Me.x3y2zl.Cursor = System.Windows.Forms.Cursors.Default
        Me.x3y2zl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x3y2zl.Location = New System.Drawing.Point(640, 422)
        Me.x3y2zl.Name = "x3y2zl"
        Me.x3y2zl.Size = New System.Drawing.Size(16, 16)
        Me.x3y2zl.TabIndex = 20
        Me.x3y2zl.Text = "0"
        Me.x3y2zl.Visible = False
        '
        'x2y3zu
        '
        Me.x2y3zu.AutoSize = True
        Me.x2y3zu.BackColor = System.Drawing.Color.Silver
        Me.x2y3zu.Cursor = System.Windows.Forms.Cursors.Default
        Me.x2y3zu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x2y3zu.Location = New System.Drawing.Point(561, 582)
        Me.x2y3zu.Name = "x2y3zu"
        Me.x2y3zu.Size = New System.Drawing.Size(16, 16)
        Me.x2y3zu.TabIndex = 23
        Me.x2y3zu.Text = "0"
        Me.x2y3zu.Visible = False
        '
        'x2y3zo
        '
        Me.x2y3zo.AutoSize = True
        Me.x2y3zo.BackColor = System.Drawing.Color.Silver
        Me.x2y3zo.Cursor = System.Windows.Forms.Cursors.Default
        Me.x2y3zo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x2y3zo.Location = New System.Drawing.Point(561, 503)
        Me.x2y3zo.Name = "x2y3zo"
        Me.x2y3zo.Size = New System.Drawing.Size(16, 16)
        Me.x2y3zo.TabIndex = 22
        Me.x2y3zo.Text = "0"
        Me.x2y3zo.Visible = False
        '
        'x2y3zr
        '
        Me.x2y3zr.AutoSize = True
        Me.x2y3zr.BackColor = System.Drawing.Color.Silver
        Me.x2y3zr.Cursor = System.Windows.Forms.Cursors.Default
        Me.x2y3zr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x2y3zr.Location = New System.Drawing.Point(598, 541)
        Me.x2y3zr.Name = "x2y3zr"
        Me.x2y3zr.Size = New System.Drawing.Size(16, 16)
        Me.x2y3zr.TabIndex = 21
        Me.x2y3zr.Text = "0"
        Me.x2y3zr.Visible = False
        '
        'x2y3zl
        '
        Me.x2y3zl.AutoSize = True
        Me.x2y3zl.BackColor = System.Drawing.Color.Silver
        Me.x2y3zl.Cursor = System.Windows.Forms.Cursors.Default
        Me.x2y3zl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x2y3zl.Location = New System.Drawing.Point(522, 541)
        Me.x2y3zl.Name = "x2y3zl"
        Me.x2y3zl.Size = New System.Drawing.Size(16, 16)
        Me.x2y3zl.TabIndex = 20
        Me.x2y3zl.Text = "0"
        Me.x2y3zl.Visible = False
        '
        'x2y2zu
        '
        Me.x2y2zu.AutoSize = True
        Me.x2y2zu.BackColor = System.Drawing.Color.Silver
        Me.x2y2zu.Cursor = System.Windows.Forms.Cursors.Default
        Me.x2y2zu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x2y2zu.Location = New System.Drawing.Point(561, 463)
        Me.x2y2zu.Name = "x2y2zu"
        Me.x2y2zu.Size = New System.Drawing.Size(16, 16)
        Me.x2y2zu.TabIndex = 23
        Me.x2y2zu.Text = "0"
        Me.x2y2zu.Visible = False
        '
        'x2y2zo
        '
        Me.x2y2zo.AutoSize = True
        Me.x2y2zo.BackColor = System.Drawing.Color.Silver
        Me.x2y2zo.Cursor = System.Windows.Forms.Cursors.Default
        Me.x2y2zo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x2y2zo.Location = New System.Drawing.Point(561, 384)
        Me.x2y2zo.Name = "x2y2zo"
        Me.x2y2zo.Size = New System.Drawing.Size(16, 16)
        Me.x2y2zo.TabIndex = 22
        Me.x2y2zo.Text = "0"
        Me.x2y2zo.Visible = False
        '
        'x2y2zr
        '
        Me.x2y2zr.AutoSize = True
        Me.x2y2zr.BackColor = System.Drawing.Color.Silver
        Me.x2y2zr.Cursor = System.Windows.Forms.Cursors.Default
        Me.x2y2zr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x2y2zr.Location = New System.Drawing.Point(598, 422)
        Me.x2y2zr.Name = "x2y2zr"
        Me.x2y2zr.Size = New System.Drawing.Size(16, 16)
        Me.x2y2zr.TabIndex = 21
        Me.x2y2zr.Text = "0"
        Me.x2y2zr.Visible = False
        '
        'x2y2zl
        '
        Me.x2y2zl.AutoSize = True
        Me.x2y2zl.BackColor = System.Drawing.Color.Silver
        Me.x2y2zl.Cursor = System.Windows.Forms.Cursors.Default
        Me.x2y2zl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x2y2zl.Location = New System.Drawing.Point(522, 422)
        Me.x2y2zl.Name = "x2y2zl"
        Me.x2y2zl.Size = New System.Drawing.Size(16, 16)
        Me.x2y2zl.TabIndex = 20
        Me.x2y2zl.Text = "0"
        Me.x2y2zl.Visible = False
        '
        'x1y3zu
        '
        Me.x1y3zu.AutoSize = True
        Me.x1y3zu.BackColor = System.Drawing.Color.Silver
        Me.x1y3zu.Cursor = System.Windows.Forms.Cursors.Default
        Me.x1y3zu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x1y3zu.Location = New System.Drawing.Point(443, 582)
        Me.x1y3zu.Name = "x1y3zu"
        Me.x1y3zu.Size = New System.Drawing.Size(16, 16)
        Me.x1y3zu.TabIndex = 23
        Me.x1y3zu.Text = "0"
        Me.x1y3zu.Visible = False
        '
        'x1y3zo
        '
        Me.x1y3zo.AutoSize = True
        Me.x1y3zo.BackColor = System.Drawing.Color.Silver
        Me.x1y3zo.Cursor = System.Windows.Forms.Cursors.Default
        Me.x1y3zo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x1y3zo.Location = New System.Drawing.Point(443, 503)
        Me.x1y3zo.Name = "x1y3zo"
        Me.x1y3zo.Size = New System.Drawing.Size(16, 16)
        Me.x1y3zo.TabIndex = 22
        Me.x1y3zo.Text = "0"
        Me.x1y3zo.Visible = False
        '
        'x1y3zr
        '
        Me.x1y3zr.AutoSize = True
        Me.x1y3zr.BackColor = System.Drawing.Color.Silver
        Me.x1y3zr.Cursor = System.Windows.Forms.Cursors.Default
        Me.x1y3zr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x1y3zr.Location = New System.Drawing.Point(480, 541)
        Me.x1y3zr.Name = "x1y3zr"
        Me.x1y3zr.Size = New System.Drawing.Size(16, 16)
        Me.x1y3zr.TabIndex = 21
        Me.x1y3zr.Text = "0"
        Me.x1y3zr.Visible = False
        '
        'x1y3zl
        '
        Me.x1y3zl.AutoSize = True
        Me.x1y3zl.BackColor = System.Drawing.Color.Silver
        Me.x1y3zl.Cursor = System.Windows.Forms.Cursors.Default
        Me.x1y3zl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x1y3zl.Location = New System.Drawing.Point(404, 541)
        Me.x1y3zl.Name = "x1y3zl"
        Me.x1y3zl.Size = New System.Drawing.Size(16, 16)
        Me.x1y3zl.TabIndex = 20
        Me.x1y3zl.Text = "0"
        Me.x1y3zl.Visible = False
        '
        'x1y2zu
        '
        Me.x1y2zu.AutoSize = True
        Me.x1y2zu.BackColor = System.Drawing.Color.Silver
        Me.x1y2zu.Cursor = System.Windows.Forms.Cursors.Default
        Me.x1y2zu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x1y2zu.Location = New System.Drawing.Point(443, 463)
        Me.x1y2zu.Name = "x1y2zu"
        Me.x1y2zu.Size = New System.Drawing.Size(16, 16)
        Me.x1y2zu.TabIndex = 17
        Me.x1y2zu.Text = "0"
        Me.x1y2zu.Visible = False
        '
        'x1y2zo
        '
        Me.x1y2zo.AutoSize = True
        Me.x1y2zo.BackColor = System.Drawing.Color.Silver
        Me.x1y2zo.Cursor = System.Windows.Forms.Cursors.Default
        Me.x1y2zo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x1y2zo.Location = New System.Drawing.Point(443, 384)
        Me.x1y2zo.Name = "x1y2zo"
        Me.x1y2zo.Size = New System.Drawing.Size(16, 16)
        Me.x1y2zo.TabIndex = 16
        Me.x1y2zo.Text = "0"
        Me.x1y2zo.Visible = False
        '
        'x1y2zr
        '
        Me.x1y2zr.AutoSize = True
        Me.x1y2zr.BackColor = System.Drawing.Color.Silver
        Me.x1y2zr.Cursor = System.Windows.Forms.Cursors.Default
        Me.x1y2zr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x1y2zr.Location = New System.Drawing.Point(480, 422)
        Me.x1y2zr.Name = "x1y2zr"
        Me.x1y2zr.Size = New System.Drawing.Size(16, 16)
        Me.x1y2zr.TabIndex = 15
        Me.x1y2zr.Text = "0"
        Me.x1y2zr.Visible = False
        '
        'x1y2zl
        '
        Me.x1y2zl.AutoSize = True
        Me.x1y2zl.BackColor = System.Drawing.Color.Silver
        Me.x1y2zl.Cursor = System.Windows.Forms.Cursors.Default
        Me.x1y2zl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x1y2zl.Location = New System.Drawing.Point(404, 422)
        Me.x1y2zl.Name = "x1y2zl"
        Me.x1y2zl.Size = New System.Drawing.Size(16, 16)
        Me.x1y2zl.TabIndex = 14
        Me.x1y2zl.Text = "0"
        Me.x1y2zl.Visible = False
        '
        'x5y1zu
        '
        Me.x5y1zu.AutoSize = True
        Me.x5y1zu.BackColor = System.Drawing.Color.Silver
        Me.x5y1zu.Cursor = System.Windows.Forms.Cursors.Default
        Me.x5y1zu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x5y1zu.Location = New System.Drawing.Point(915, 344)
        Me.x5y1zu.Name = "x5y1zu"
        Me.x5y1zu.Size = New System.Drawing.Size(16, 16)
        Me.x5y1zu.TabIndex = 23
        Me.x5y1zu.Text = "0"
        Me.x5y1zu.Visible = False
        '
        'x5y1zo
        '
        Me.x5y1zo.AutoSize = True
        Me.x5y1zo.BackColor = System.Drawing.Color.Silver
        Me.x5y1zo.Cursor = System.Windows.Forms.Cursors.Default
        Me.x5y1zo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x5y1zo.Location = New System.Drawing.Point(915, 265)
        Me.x5y1zo.Name = "x5y1zo"
        Me.x5y1zo.Size = New System.Drawing.Size(16, 16)
        Me.x5y1zo.TabIndex = 22
        Me.x5y1zo.Text = "0"
        Me.x5y1zo.Visible = False
        '
        'x5y1zr
        '
        Me.x5y1zr.AutoSize = True
        Me.x5y1zr.BackColor = System.Drawing.Color.Silver
        Me.x5y1zr.Cursor = System.Windows.Forms.Cursors.Default
        Me.x5y1zr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x5y1zr.Location = New System.Drawing.Point(952, 303)
        Me.x5y1zr.Name = "x5y1zr"
        Me.x5y1zr.Size = New System.Drawing.Size(16, 16)
        Me.x5y1zr.TabIndex = 21
        Me.x5y1zr.Text = "0"
        Me.x5y1zr.Visible = False
        '
        'x5y1zl
        '
        Me.x5y1zl.AutoSize = True
        Me.x5y1zl.BackColor = System.Drawing.Color.Silver
        Me.x5y1zl.Cursor = System.Windows.Forms.Cursors.Default
        Me.x5y1zl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x5y1zl.Location = New System.Drawing.Point(876, 303)
        Me.x5y1zl.Name = "x5y1zl"
        Me.x5y1zl.Size = New System.Drawing.Size(16, 16)
        Me.x5y1zl.TabIndex = 20
        Me.x5y1zl.Text = "0"
        Me.x5y1zl.Visible = False
        '
        'x4y1zu
        '
        Me.x4y1zu.AutoSize = True
        Me.x4y1zu.BackColor = System.Drawing.Color.Silver
        Me.x4y1zu.Cursor = System.Windows.Forms.Cursors.Default
        Me.x4y1zu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x4y1zu.Location = New System.Drawing.Point(797, 344)
        Me.x4y1zu.Name = "x4y1zu"
        Me.x4y1zu.Size = New System.Drawing.Size(16, 16)
        Me.x4y1zu.TabIndex = 23
        Me.x4y1zu.Text = "0"
        Me.x4y1zu.Visible = False
        '
        'x4y1zo
        '
        Me.x4y1zo.AutoSize = True
        Me.x4y1zo.BackColor = System.Drawing.Color.Silver
        Me.x4y1zo.Cursor = System.Windows.Forms.Cursors.Default
        Me.x4y1zo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x4y1zo.Location = New System.Drawing.Point(797, 265)
        Me.x4y1zo.Name = "x4y1zo"
        Me.x4y1zo.Size = New System.Drawing.Size(16, 16)
        Me.x4y1zo.TabIndex = 22
        Me.x4y1zo.Text = "0"
        Me.x4y1zo.Visible = False
        '
        'x4y1zr
        '
        Me.x4y1zr.AutoSize = True
        Me.x4y1zr.BackColor = System.Drawing.Color.Silver
        Me.x4y1zr.Cursor = System.Windows.Forms.Cursors.Default
        Me.x4y1zr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x4y1zr.Location = New System.Drawing.Point(834, 303)
        Me.x4y1zr.Name = "x4y1zr"
        Me.x4y1zr.Size = New System.Drawing.Size(16, 16)
        Me.x4y1zr.TabIndex = 21
        Me.x4y1zr.Text = "0"
        Me.x4y1zr.Visible = False
        '
        'x4y1zl
        '
        Me.x4y1zl.AutoSize = True
        Me.x4y1zl.BackColor = System.Drawing.Color.Silver
        Me.x4y1zl.Cursor = System.Windows.Forms.Cursors.Default
        Me.x4y1zl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x4y1zl.Location = New System.Drawing.Point(758, 303)
        Me.x4y1zl.Name = "x4y1zl"
        Me.x4y1zl.Size = New System.Drawing.Size(16, 16)
        Me.x4y1zl.TabIndex = 20
        Me.x4y1zl.Text = "0"
        Me.x4y1zl.Visible = False
        '
        'x3y1zu
        '
        Me.x3y1zu.AutoSize = True
        Me.x3y1zu.BackColor = System.Drawing.Color.Silver
        Me.x3y1zu.Cursor = System.Windows.Forms.Cursors.Default
        Me.x3y1zu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x3y1zu.Location = New System.Drawing.Point(679, 344)
        Me.x3y1zu.Name = "x3y1zu"
        Me.x3y1zu.Size = New System.Drawing.Size(16, 16)
        Me.x3y1zu.TabIndex = 23
        Me.x3y1zu.Text = "0"
        Me.x3y1zu.Visible = False
        '
        'x3y1zo
        '
        Me.x3y1zo.AutoSize = True
        Me.x3y1zo.BackColor = System.Drawing.Color.Silver
        Me.x3y1zo.Cursor = System.Windows.Forms.Cursors.Default
        Me.x3y1zo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x3y1zo.Location = New System.Drawing.Point(679, 265)
        Me.x3y1zo.Name = "x3y1zo"
        Me.x3y1zo.Size = New System.Drawing.Size(16, 16)
        Me.x3y1zo.TabIndex = 22
        Me.x3y1zo.Text = "0"
        Me.x3y1zo.Visible = False
        '
        'x3y1zr
        '
        Me.x3y1zr.AutoSize = True
        Me.x3y1zr.BackColor = System.Drawing.Color.Silver
        Me.x3y1zr.Cursor = System.Windows.Forms.Cursors.Default
        Me.x3y1zr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x3y1zr.Location = New System.Drawing.Point(716, 303)
        Me.x3y1zr.Name = "x3y1zr"
        Me.x3y1zr.Size = New System.Drawing.Size(16, 16)
        Me.x3y1zr.TabIndex = 21
        Me.x3y1zr.Text = "0"
        Me.x3y1zr.Visible = False
        '
        'x3y1zl
        '
        Me.x3y1zl.AutoSize = True
        Me.x3y1zl.BackColor = System.Drawing.Color.Silver
        Me.x3y1zl.Cursor = System.Windows.Forms.Cursors.Default
        Me.x3y1zl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x3y1zl.Location = New System.Drawing.Point(640, 303)
        Me.x3y1zl.Name = "x3y1zl"
        Me.x3y1zl.Size = New System.Drawing.Size(16, 16)
        Me.x3y1zl.TabIndex = 20
        Me.x3y1zl.Text = "0"
        Me.x3y1zl.Visible = False
        '
        'x2y1zu
        '
        Me.x2y1zu.AutoSize = True
        Me.x2y1zu.BackColor = System.Drawing.Color.Silver
        Me.x2y1zu.Cursor = System.Windows.Forms.Cursors.Default
        Me.x2y1zu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x2y1zu.Location = New System.Drawing.Point(561, 344)
        Me.x2y1zu.Name = "x2y1zu"
        Me.x2y1zu.Size = New System.Drawing.Size(16, 16)
        Me.x2y1zu.TabIndex = 17
        Me.x2y1zu.Text = "0"
        Me.x2y1zu.Visible = False
        '
        'x2y1zo
        '
        Me.x2y1zo.AutoSize = True
        Me.x2y1zo.BackColor = System.Drawing.Color.Silver
        Me.x2y1zo.Cursor = System.Windows.Forms.Cursors.Default
        Me.x2y1zo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x2y1zo.Location = New System.Drawing.Point(561, 265)
        Me.x2y1zo.Name = "x2y1zo"
        Me.x2y1zo.Size = New System.Drawing.Size(16, 16)
        Me.x2y1zo.TabIndex = 16
        Me.x2y1zo.Text = "0"
        Me.x2y1zo.Visible = False
        '
        'x2y1zr
        '
        Me.x2y1zr.AutoSize = True
        Me.x2y1zr.BackColor = System.Drawing.Color.Silver
        Me.x2y1zr.Cursor = System.Windows.Forms.Cursors.Default
        Me.x2y1zr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x2y1zr.Location = New System.Drawing.Point(598, 303)
        Me.x2y1zr.Name = "x2y1zr"
        Me.x2y1zr.Size = New System.Drawing.Size(16, 16)
        Me.x2y1zr.TabIndex = 15
        Me.x2y1zr.Text = "0"
        Me.x2y1zr.Visible = False
        '
        'x2y1zl
        '
        Me.x2y1zl.AutoSize = True
        Me.x2y1zl.BackColor = System.Drawing.Color.Silver
        Me.x2y1zl.Cursor = System.Windows.Forms.Cursors.Default
        Me.x2y1zl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x2y1zl.Location = New System.Drawing.Point(522, 303)
        Me.x2y1zl.Name = "x2y1zl"
        Me.x2y1zl.Size = New System.Drawing.Size(16, 16)
        Me.x2y1zl.TabIndex = 14
        Me.x2y1zl.Text = "0"
        Me.x2y1zl.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Turquoise
        Me.Label2.Location = New System.Drawing.Point(48, 61)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(254, 55)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "PLAYER 1"
        '
        'cp1
        '
        Me.cp1.AutoSize = True
        Me.cp1.Font = New System.Drawing.Font("Microsoft Sans Serif", 72.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cp1.ForeColor = System.Drawing.Color.Turquoise
        Me.cp1.Location = New System.Drawing.Point(454, 122)
        Me.cp1.MinimumSize = New System.Drawing.Size(180, 0)
        Me.cp1.Name = "cp1"
        Me.cp1.Size = New System.Drawing.Size(180, 108)
        Me.cp1.TabIndex = 7
        Me.cp1.Text = "0"
        Me.cp1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cp2
        '
        Me.cp2.AutoSize = True
        Me.cp2.Font = New System.Drawing.Font("Microsoft Sans Serif", 72.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cp2.ForeColor = System.Drawing.Color.Coral
        Me.cp2.Location = New System.Drawing.Point(747, 122)
        Me.cp2.Name = "cp2"
        Me.cp2.Size = New System.Drawing.Size(98, 108)
        Me.cp2.TabIndex = 9
        Me.cp2.Text = "0"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Coral
        Me.Label5.Location = New System.Drawing.Point(1074, 61)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(254, 55)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "PLAYER 2"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 72.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(653, 115)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(72, 108)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = ":"
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.DarkGray
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.p2k10)
        Me.Panel11.Controls.Add(Me.p2k9)
        Me.Panel11.Controls.Add(Me.p2k8)
        Me.Panel11.Controls.Add(Me.p2k7)
        Me.Panel11.Controls.Add(Me.p2k6)
        Me.Panel11.Controls.Add(Me.p2k4)
        Me.Panel11.Controls.Add(Me.p2k5)
        Me.Panel11.Controls.Add(Me.p2k3)
        Me.Panel11.Controls.Add(Me.p2k2)
        Me.Panel11.Location = New System.Drawing.Point(1076, 140)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(248, 604)
        Me.Panel11.TabIndex = 11
        '
        'p2k10
        '
        Me.p2k10.BackColor = System.Drawing.Color.Coral
        Me.p2k10.Controls.Add(Me.zup2k10)
        Me.p2k10.Controls.Add(Me.zop2k10)
        Me.p2k10.Controls.Add(Me.zrp2k10)
        Me.p2k10.Controls.Add(Me.zlp2k10)
        Me.p2k10.Controls.Add(Me.p2m10)
        Me.p2k10.Controls.Add(Me.pp2m10)
        Me.p2k10.Location = New System.Drawing.Point(126, 483)
        Me.p2k10.Name = "p2k10"
        Me.p2k10.Size = New System.Drawing.Size(113, 113)
        Me.p2k10.TabIndex = 12
        '
        'zup2k10
        '
        Me.zup2k10.AutoSize = True
        Me.zup2k10.BackColor = System.Drawing.Color.Silver
        Me.zup2k10.Cursor = System.Windows.Forms.Cursors.Default
        Me.zup2k10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zup2k10.Location = New System.Drawing.Point(49, 88)
        Me.zup2k10.Name = "zup2k10"
        Me.zup2k10.Size = New System.Drawing.Size(16, 16)
        Me.zup2k10.TabIndex = 5
        Me.zup2k10.Text = "0"
        '
        'zop2k10
        '
        Me.zop2k10.AutoSize = True
        Me.zop2k10.BackColor = System.Drawing.Color.Silver
        Me.zop2k10.Cursor = System.Windows.Forms.Cursors.Default
        Me.zop2k10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zop2k10.Location = New System.Drawing.Point(49, 9)
        Me.zop2k10.Name = "zop2k10"
        Me.zop2k10.Size = New System.Drawing.Size(16, 16)
        Me.zop2k10.TabIndex = 4
        Me.zop2k10.Text = "0"
        '
        'zrp2k10
        '
        Me.zrp2k10.AutoSize = True
        Me.zrp2k10.BackColor = System.Drawing.Color.Silver
        Me.zrp2k10.Cursor = System.Windows.Forms.Cursors.Default
        Me.zrp2k10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zrp2k10.Location = New System.Drawing.Point(86, 48)
        Me.zrp2k10.Name = "zrp2k10"
        Me.zrp2k10.Size = New System.Drawing.Size(16, 16)
        Me.zrp2k10.TabIndex = 3
        Me.zrp2k10.Text = "0"
        '
        'zlp2k10
        '
        Me.zlp2k10.AutoSize = True
        Me.zlp2k10.BackColor = System.Drawing.Color.Silver
        Me.zlp2k10.Cursor = System.Windows.Forms.Cursors.Default
    End Sub
End Class
