Option Strict On

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        Me.Button270.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button270.ImageIndex = 0
        Me.Button270.ImageList = Me.img
        Me.Button270.Location = New System.Drawing.Point(285, 3)
        Me.Button270.Margin = New System.Windows.Forms.Padding(0)
        Me.Button270.Name = "Button270"
        Me.Button270.Size = New System.Drawing.Size(29, 22)
        Me.Button270.TabIndex = 7
        Me.Button270.TabStop = False
        Me.Button270.Tag = "8"
        Me.Button270.UseMnemonic = False
        Me.Button270.UseVisualStyleBackColor = False
        '
        'Button271
        '
        Me.Button271.BackColor = System.Drawing.Color.Transparent
        Me.Button271.FlatAppearance.BorderSize = 0
        Me.Button271.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button271.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button271.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button271.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button271.ImageIndex = 0
        Me.Button271.ImageList = Me.img
        Me.Button271.Location = New System.Drawing.Point(257, 3)
        Me.Button271.Margin = New System.Windows.Forms.Padding(0)
        Me.Button271.Name = "Button271"
        Me.Button271.Size = New System.Drawing.Size(29, 22)
        Me.Button271.TabIndex = 6
        Me.Button271.TabStop = False
        Me.Button271.Tag = "7"
        Me.Button271.UseMnemonic = False
        Me.Button271.UseVisualStyleBackColor = False
        '
        'Button272
        '
        Me.Button272.BackColor = System.Drawing.Color.Transparent
        Me.Button272.FlatAppearance.BorderSize = 0
        Me.Button272.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button272.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button272.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button272.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button272.ImageIndex = 0
        Me.Button272.ImageList = Me.img
        Me.Button272.Location = New System.Drawing.Point(229, 3)
        Me.Button272.Margin = New System.Windows.Forms.Padding(0)
        Me.Button272.Name = "Button272"
        Me.Button272.Size = New System.Drawing.Size(29, 22)
        Me.Button272.TabIndex = 5
        Me.Button272.TabStop = False
        Me.Button272.Tag = "6"
        Me.Button272.UseMnemonic = False
        Me.Button272.UseVisualStyleBackColor = False
        '
        'Button273
        '
        Me.Button273.BackColor = System.Drawing.Color.Transparent
        Me.Button273.FlatAppearance.BorderSize = 0
        Me.Button273.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button273.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button273.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button273.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button273.ImageIndex = 0
        Me.Button273.ImageList = Me.img
        Me.Button273.Location = New System.Drawing.Point(201, 3)
        Me.Button273.Margin = New System.Windows.Forms.Padding(0)
        Me.Button273.Name = "Button273"
        Me.Button273.Size = New System.Drawing.Size(29, 22)
        Me.Button273.TabIndex = 4
        Me.Button273.TabStop = False
        Me.Button273.Tag = "5"
        Me.Button273.UseMnemonic = False
        Me.Button273.UseVisualStyleBackColor = False
        '
        'Button274
        '
        Me.Button274.BackColor = System.Drawing.Color.Transparent
        Me.Button274.FlatAppearance.BorderSize = 0
        Me.Button274.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button274.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button274.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button274.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button274.ImageIndex = 0
        Me.Button274.ImageList = Me.img
        Me.Button274.Location = New System.Drawing.Point(173, 3)
        Me.Button274.Margin = New System.Windows.Forms.Padding(0)
        Me.Button274.Name = "Button274"
        Me.Button274.Size = New System.Drawing.Size(29, 22)
        Me.Button274.TabIndex = 3
        Me.Button274.TabStop = False
        Me.Button274.Tag = "4"
        Me.Button274.UseMnemonic = False
        Me.Button274.UseVisualStyleBackColor = False
        '
        'Button275
        '
        Me.Button275.BackColor = System.Drawing.Color.Transparent
        Me.Button275.FlatAppearance.BorderSize = 0
        Me.Button275.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button275.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button275.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button275.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button275.ImageIndex = 0
        Me.Button275.ImageList = Me.img
        Me.Button275.Location = New System.Drawing.Point(145, 3)
        Me.Button275.Margin = New System.Windows.Forms.Padding(0)
        Me.Button275.Name = "Button275"
        Me.Button275.Size = New System.Drawing.Size(29, 22)
        Me.Button275.TabIndex = 2
        Me.Button275.TabStop = False
        Me.Button275.Tag = "3"
        Me.Button275.UseMnemonic = False
        Me.Button275.UseVisualStyleBackColor = False
        '
        'Button276
        '
        Me.Button276.BackColor = System.Drawing.Color.Transparent
        Me.Button276.FlatAppearance.BorderSize = 0
        Me.Button276.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button276.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button276.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button276.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button276.ImageIndex = 0
        Me.Button276.ImageList = Me.img
        Me.Button276.Location = New System.Drawing.Point(117, 3)
        Me.Button276.Margin = New System.Windows.Forms.Padding(0)
        Me.Button276.Name = "Button276"
        Me.Button276.Size = New System.Drawing.Size(29, 22)
        Me.Button276.TabIndex = 1
        Me.Button276.TabStop = False
        Me.Button276.Tag = "2"
        Me.Button276.UseMnemonic = False
        Me.Button276.UseVisualStyleBackColor = False
        '
        'Button277
        '
        Me.Button277.BackColor = System.Drawing.Color.Transparent
        Me.Button277.FlatAppearance.BorderSize = 0
        Me.Button277.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button277.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button277.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button277.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button277.ImageIndex = 0
        Me.Button277.ImageList = Me.img
        Me.Button277.Location = New System.Drawing.Point(89, 3)
        Me.Button277.Margin = New System.Windows.Forms.Padding(0)
        Me.Button277.Name = "Button277"
        Me.Button277.Size = New System.Drawing.Size(29, 22)
        Me.Button277.TabIndex = 0
        Me.Button277.TabStop = False
        Me.Button277.Tag = "1"
        Me.Button277.UseMnemonic = False
        Me.Button277.UseVisualStyleBackColor = False
        '
        'lblSep
        '
        Me.lblSep.AutoSize = True
        Me.lblSep.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSep.Location = New System.Drawing.Point(12, 7)
        Me.lblSep.Name = "lblSep"
        Me.lblSep.Size = New System.Drawing.Size(70, 13)
        Me.lblSep.TabIndex = 0
        Me.lblSep.Text = "September"
        '
        'pnl8
        '
        Me.pnl8.BackColor = System.Drawing.Color.LemonChiffon
        Me.pnl8.Controls.Add(Me.Button216)
        Me.pnl8.Controls.Add(Me.Button217)
        Me.pnl8.Controls.Add(Me.Button218)
        Me.pnl8.Controls.Add(Me.Button219)
        Me.pnl8.Controls.Add(Me.Button220)
        Me.pnl8.Controls.Add(Me.Button221)
        Me.pnl8.Controls.Add(Me.Button222)
        Me.pnl8.Controls.Add(Me.Button223)
        Me.pnl8.Controls.Add(Me.Button224)
        Me.pnl8.Controls.Add(Me.Button225)
        Me.pnl8.Controls.Add(Me.Button226)
        Me.pnl8.Controls.Add(Me.Button227)
        Me.pnl8.Controls.Add(Me.Button228)
        Me.pnl8.Controls.Add(Me.Button229)
        Me.pnl8.Controls.Add(Me.Button230)
        Me.pnl8.Controls.Add(Me.Button231)
        Me.pnl8.Controls.Add(Me.Button232)
        Me.pnl8.Controls.Add(Me.Button233)
        Me.pnl8.Controls.Add(Me.Button234)
        Me.pnl8.Controls.Add(Me.Button235)
        Me.pnl8.Controls.Add(Me.Button236)
        Me.pnl8.Controls.Add(Me.Button237)
        Me.pnl8.Controls.Add(Me.Button238)
        Me.pnl8.Controls.Add(Me.Button239)
        Me.pnl8.Controls.Add(Me.Button240)
        Me.pnl8.Controls.Add(Me.Button241)
        Me.pnl8.Controls.Add(Me.Button242)
        Me.pnl8.Controls.Add(Me.Button243)
        Me.pnl8.Controls.Add(Me.Button244)
        Me.pnl8.Controls.Add(Me.Button245)
        Me.pnl8.Controls.Add(Me.Button246)
        Me.pnl8.Controls.Add(Me.lblAug)
        Me.pnl8.Location = New System.Drawing.Point(0, 220)
        Me.pnl8.Name = "pnl8"
        Me.pnl8.Size = New System.Drawing.Size(978, 27)
        Me.pnl8.TabIndex = 73
        Me.pnl8.Tag = "8"
        '
        'Button216
        '
        Me.Button216.BackColor = System.Drawing.Color.Transparent
        Me.Button216.FlatAppearance.BorderSize = 0
        Me.Button216.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button216.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button216.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button216.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button216.ImageIndex = 0
        Me.Button216.ImageList = Me.img
        Me.Button216.Location = New System.Drawing.Point(929, 3)
        Me.Button216.Margin = New System.Windows.Forms.Padding(0)
        Me.Button216.Name = "Button216"
        Me.Button216.Size = New System.Drawing.Size(29, 22)
        Me.Button216.TabIndex = 87
        Me.Button216.TabStop = False
        Me.Button216.Tag = "31"
        Me.Button216.UseMnemonic = False
        Me.Button216.UseVisualStyleBackColor = False
        '
        'Button217
        '
        Me.Button217.BackColor = System.Drawing.Color.Transparent
        Me.Button217.FlatAppearance.BorderSize = 0
        Me.Button217.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button217.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button217.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button217.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button217.ImageIndex = 0
        Me.Button217.ImageList = Me.img
        Me.Button217.Location = New System.Drawing.Point(901, 3)
        Me.Button217.Margin = New System.Windows.Forms.Padding(0)
        Me.Button217.Name = "Button217"
        Me.Button217.Size = New System.Drawing.Size(29, 22)
        Me.Button217.TabIndex = 86
        Me.Button217.TabStop = False
        Me.Button217.Tag = "30"
        Me.Button217.UseMnemonic = False
        Me.Button217.UseVisualStyleBackColor = False
        '
        'Button218
        '
        Me.Button218.BackColor = System.Drawing.Color.Transparent
        Me.Button218.FlatAppearance.BorderSize = 0
        Me.Button218.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button218.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button218.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button218.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button218.ImageIndex = 0
        Me.Button218.ImageList = Me.img
        Me.Button218.Location = New System.Drawing.Point(873, 3)
        Me.Button218.Margin = New System.Windows.Forms.Padding(0)
        Me.Button218.Name = "Button218"
        Me.Button218.Size = New System.Drawing.Size(29, 22)
        Me.Button218.TabIndex = 85
        Me.Button218.TabStop = False
        Me.Button218.Tag = "29"
        Me.Button218.UseMnemonic = False
        Me.Button218.UseVisualStyleBackColor = False
        '
        'Button219
        '
        Me.Button219.BackColor = System.Drawing.Color.Transparent
        Me.Button219.FlatAppearance.BorderSize = 0
        Me.Button219.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button219.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button219.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button219.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button219.ImageIndex = 0
        Me.Button219.ImageList = Me.img
        Me.Button219.Location = New System.Drawing.Point(845, 3)
        Me.Button219.Margin = New System.Windows.Forms.Padding(0)
        Me.Button219.Name = "Button219"
        Me.Button219.Size = New System.Drawing.Size(29, 22)
        Me.Button219.TabIndex = 84
        Me.Button219.TabStop = False
        Me.Button219.Tag = "28"
        Me.Button219.UseMnemonic = False
        Me.Button219.UseVisualStyleBackColor = False
        '
        'Button220
        '
        Me.Button220.BackColor = System.Drawing.Color.Transparent
        Me.Button220.FlatAppearance.BorderSize = 0
        Me.Button220.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button220.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button220.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button220.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button220.ImageIndex = 0
        Me.Button220.ImageList = Me.img
        Me.Button220.Location = New System.Drawing.Point(817, 3)
        Me.Button220.Margin = New System.Windows.Forms.Padding(0)
        Me.Button220.Name = "Button220"
        Me.Button220.Size = New System.Drawing.Size(29, 22)
        Me.Button220.TabIndex = 83
        Me.Button220.TabStop = False
        Me.Button220.Tag = "27"
        Me.Button220.UseMnemonic = False
        Me.Button220.UseVisualStyleBackColor = False
        '
        'Button221
        '
        Me.Button221.BackColor = System.Drawing.Color.Transparent
        Me.Button221.FlatAppearance.BorderSize = 0
        Me.Button221.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button221.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button221.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button221.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button221.ImageIndex = 0
        Me.Button221.ImageList = Me.img
        Me.Button221.Location = New System.Drawing.Point(789, 3)
        Me.Button221.Margin = New System.Windows.Forms.Padding(0)
        Me.Button221.Name = "Button221"
        Me.Button221.Size = New System.Drawing.Size(29, 22)
        Me.Button221.TabIndex = 82
        Me.Button221.TabStop = False
        Me.Button221.Tag = "26"
        Me.Button221.UseMnemonic = False
        Me.Button221.UseVisualStyleBackColor = False
        '
        'Button222
        '
        Me.Button222.BackColor = System.Drawing.Color.Transparent
        Me.Button222.FlatAppearance.BorderSize = 0
        Me.Button222.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button222.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button222.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button222.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button222.ImageIndex = 0
        Me.Button222.ImageList = Me.img
        Me.Button222.Location = New System.Drawing.Point(761, 3)
        Me.Button222.Margin = New System.Windows.Forms.Padding(0)
        Me.Button222.Name = "Button222"
        Me.Button222.Size = New System.Drawing.Size(29, 22)
        Me.Button222.TabIndex = 81
        Me.Button222.TabStop = False
        Me.Button222.Tag = "25"
        Me.Button222.UseMnemonic = False
        Me.Button222.UseVisualStyleBackColor = False
        '
        'Button223
        '
        Me.Button223.BackColor = System.Drawing.Color.Transparent
        Me.Button223.FlatAppearance.BorderSize = 0
        Me.Button223.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button223.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button223.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button223.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button223.ImageIndex = 0
        Me.Button223.ImageList = Me.img
        Me.Button223.Location = New System.Drawing.Point(733, 3)
        Me.Button223.Margin = New System.Windows.Forms.Padding(0)
        Me.Button223.Name = "Button223"
        Me.Button223.Size = New System.Drawing.Size(29, 22)
        Me.Button223.TabIndex = 80
        Me.Button223.TabStop = False
        Me.Button223.Tag = "24"
        Me.Button223.UseMnemonic = False
        Me.Button223.UseVisualStyleBackColor = False
        '
        'Button224
        '
        Me.Button224.BackColor = System.Drawing.Color.Transparent
        Me.Button224.FlatAppearance.BorderSize = 0
        Me.Button224.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button224.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button224.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button224.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button224.ImageIndex = 0
        Me.Button224.ImageList = Me.img
        Me.Button224.Location = New System.Drawing.Point(705, 3)
        Me.Button224.Margin = New System.Windows.Forms.Padding(0)
        Me.Button224.Name = "Button224"
        Me.Button224.Size = New System.Drawing.Size(29, 22)
        Me.Button224.TabIndex = 79
        Me.Button224.TabStop = False
        Me.Button224.Tag = "23"
        Me.Button224.UseMnemonic = False
        Me.Button224.UseVisualStyleBackColor = False
        '
        'Button225
        '
        Me.Button225.BackColor = System.Drawing.Color.Transparent
        Me.Button225.FlatAppearance.BorderSize = 0
        Me.Button225.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button225.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button225.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button225.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button225.ImageIndex = 0
        Me.Button225.ImageList = Me.img
        Me.Button225.Location = New System.Drawing.Point(677, 3)
        Me.Button225.Margin = New System.Windows.Forms.Padding(0)
        Me.Button225.Name = "Button225"
        Me.Button225.Size = New System.Drawing.Size(29, 22)
        Me.Button225.TabIndex = 78
        Me.Button225.TabStop = False
        Me.Button225.Tag = "22"
        Me.Button225.UseMnemonic = False
        Me.Button225.UseVisualStyleBackColor = False
        '
        'Button226
        '
        Me.Button226.BackColor = System.Drawing.Color.Transparent
        Me.Button226.FlatAppearance.BorderSize = 0
        Me.Button226.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button226.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button226.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button226.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button226.ImageIndex = 0
        Me.Button226.ImageList = Me.img
        Me.Button226.Location = New System.Drawing.Point(649, 3)
        Me.Button226.Margin = New System.Windows.Forms.Padding(0)
        Me.Button226.Name = "Button226"
        Me.Button226.Size = New System.Drawing.Size(29, 22)
        Me.Button226.TabIndex = 77
        Me.Button226.TabStop = False
        Me.Button226.Tag = "21"
        Me.Button226.UseMnemonic = False
        Me.Button226.UseVisualStyleBackColor = False
        '
        'Button227
        '
        Me.Button227.BackColor = System.Drawing.Color.Transparent
        Me.Button227.FlatAppearance.BorderSize = 0
        Me.Button227.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button227.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button227.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button227.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button227.ImageIndex = 0
        Me.Button227.ImageList = Me.img
        Me.Button227.Location = New System.Drawing.Point(621, 3)
        Me.Button227.Margin = New System.Windows.Forms.Padding(0)
        Me.Button227.Name = "Button227"
        Me.Button227.Size = New System.Drawing.Size(29, 22)
        Me.Button227.TabIndex = 76
        Me.Button227.TabStop = False
        Me.Button227.Tag = "20"
        Me.Button227.UseMnemonic = False
        Me.Button227.UseVisualStyleBackColor = False
        '
        'Button228
        '
        Me.Button228.BackColor = System.Drawing.Color.Transparent
        Me.Button228.FlatAppearance.BorderSize = 0
        Me.Button228.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button228.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button228.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button228.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button228.ImageIndex = 0
        Me.Button228.ImageList = Me.img
        Me.Button228.Location = New System.Drawing.Point(593, 3)
        Me.Button228.Margin = New System.Windows.Forms.Padding(0)
        Me.Button228.Name = "Button228"
        Me.Button228.Size = New System.Drawing.Size(29, 22)
        Me.Button228.TabIndex = 75
        Me.Button228.TabStop = False
        Me.Button228.Tag = "19"
        Me.Button228.UseMnemonic = False
        Me.Button228.UseVisualStyleBackColor = False
        '
        'Button229
        '
        Me.Button229.BackColor = System.Drawing.Color.Transparent
        Me.Button229.FlatAppearance.BorderSize = 0
        Me.Button229.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button229.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button229.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button229.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button229.ImageIndex = 0
        Me.Button229.ImageList = Me.img
        Me.Button229.Location = New System.Drawing.Point(565, 3)
        Me.Button229.Margin = New System.Windows.Forms.Padding(0)
        Me.Button229.Name = "Button229"
        Me.Button229.Size = New System.Drawing.Size(29, 22)
        Me.Button229.TabIndex = 74
        Me.Button229.TabStop = False
        Me.Button229.Tag = "18"
        Me.Button229.UseMnemonic = False
        Me.Button229.UseVisualStyleBackColor = False
        '
        'Button230
        '
        Me.Button230.BackColor = System.Drawing.Color.Transparent
        Me.Button230.FlatAppearance.BorderSize = 0
        Me.Button230.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button230.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button230.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button230.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button230.ImageIndex = 0
        Me.Button230.ImageList = Me.img
        Me.Button230.Location = New System.Drawing.Point(537, 3)
        Me.Button230.Margin = New System.Windows.Forms.Padding(0)
        Me.Button230.Name = "Button230"
        Me.Button230.Size = New System.Drawing.Size(29, 22)
        Me.Button230.TabIndex = 73
        Me.Button230.TabStop = False
        Me.Button230.Tag = "17"
        Me.Button230.UseMnemonic = False
        Me.Button230.UseVisualStyleBackColor = False
        '
        'Button231
        '
        Me.Button231.BackColor = System.Drawing.Color.Transparent
        Me.Button231.FlatAppearance.BorderSize = 0
        Me.Button231.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button231.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button231.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button231.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button231.ImageIndex = 0
        Me.Button231.ImageList = Me.img
        Me.Button231.Location = New System.Drawing.Point(509, 3)
        Me.Button231.Margin = New System.Windows.Forms.Padding(0)
        Me.Button231.Name = "Button231"
        Me.Button231.Size = New System.Drawing.Size(29, 22)
        Me.Button231.TabIndex = 72
        Me.Button231.TabStop = False
        Me.Button231.Tag = "16"
        Me.Button231.UseMnemonic = False
        Me.Button231.UseVisualStyleBackColor = False
        '
        'Button232
        '
        Me.Button232.BackColor = System.Drawing.Color.Transparent
        Me.Button232.FlatAppearance.BorderSize = 0
        Me.Button232.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button232.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button232.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button232.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button232.ImageIndex = 0
        Me.Button232.ImageList = Me.img
        Me.Button232.Location = New System.Drawing.Point(481, 3)
        Me.Button232.Margin = New System.Windows.Forms.Padding(0)
        Me.Button232.Name = "Button232"
        Me.Button232.Size = New System.Drawing.Size(29, 22)
        Me.Button232.TabIndex = 71
        Me.Button232.TabStop = False
        Me.Button232.Tag = "15"
        Me.Button232.UseMnemonic = False
        Me.Button232.UseVisualStyleBackColor = False
        '
        'Button233
        '
        Me.Button233.BackColor = System.Drawing.Color.Transparent
        Me.Button233.FlatAppearance.BorderSize = 0
        Me.Button233.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button233.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button233.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button233.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button233.ImageIndex = 0
        Me.Button233.ImageList = Me.img
        Me.Button233.Location = New System.Drawing.Point(453, 3)
        Me.Button233.Margin = New System.Windows.Forms.Padding(0)
        Me.Button233.Name = "Button233"
        Me.Button233.Size = New System.Drawing.Size(29, 22)
        Me.Button233.TabIndex = 70
        Me.Button233.TabStop = False
        Me.Button233.Tag = "14"
        Me.Button233.UseMnemonic = False
        Me.Button233.UseVisualStyleBackColor = False
        '
        'Button234
        '
        Me.Button234.BackColor = System.Drawing.Color.Transparent
        Me.Button234.FlatAppearance.BorderSize = 0
        Me.Button234.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button234.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button234.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button234.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button234.ImageIndex = 0
        Me.Button234.ImageList = Me.img
        Me.Button234.Location = New System.Drawing.Point(425, 3)
        Me.Button234.Margin = New System.Windows.Forms.Padding(0)
        Me.Button234.Name = "Button234"
        Me.Button234.Size = New System.Drawing.Size(29, 22)
        Me.Button234.TabIndex = 3
        Me.Button234.TabStop = False
        Me.Button234.Tag = "13"
        Me.Button234.UseMnemonic = False
        Me.Button234.UseVisualStyleBackColor = False
        '
        'Button235
        '
        Me.Button235.BackColor = System.Drawing.Color.Transparent
        Me.Button235.FlatAppearance.BorderSize = 0
        Me.Button235.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button235.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button235.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button235.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button235.ImageIndex = 0
        Me.Button235.ImageList = Me.img
        Me.Button235.Location = New System.Drawing.Point(397, 3)
        Me.Button235.Margin = New System.Windows.Forms.Padding(0)
        Me.Button235.Name = "Button235"
        Me.Button235.Size = New System.Drawing.Size(29, 22)
        Me.Button235.TabIndex = 69
        Me.Button235.TabStop = False
        Me.Button235.Tag = "12"
        Me.Button235.UseMnemonic = False
        Me.Button235.UseVisualStyleBackColor = False
        '
        'Button236
        '
        Me.Button236.BackColor = System.Drawing.Color.Transparent
        Me.Button236.FlatAppearance.BorderSize = 0
        Me.Button236.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button236.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button236.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button236.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button236.ImageIndex = 0
        Me.Button236.ImageList = Me.img
        Me.Button236.Location = New System.Drawing.Point(369, 3)
        Me.Button236.Margin = New System.Windows.Forms.Padding(0)
        Me.Button236.Name = "Button236"
        Me.Button236.Size = New System.Drawing.Size(29, 22)
        Me.Button236.TabIndex = 68
        Me.Button236.TabStop = False
        Me.Button236.Tag = "11"
        Me.Button236.UseMnemonic = False
        Me.Button236.UseVisualStyleBackColor = False
        '
        'Button237
        '
        Me.Button237.BackColor = System.Drawing.Color.Transparent
        Me.Button237.FlatAppearance.BorderSize = 0
        Me.Button237.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button237.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button237.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button237.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button237.ImageIndex = 0
        Me.Button237.ImageList = Me.img
        Me.Button237.Location = New System.Drawing.Point(341, 3)
        Me.Button237.Margin = New System.Windows.Forms.Padding(0)
        Me.Button237.Name = "Button237"
        Me.Button237.Size = New System.Drawing.Size(29, 22)
        Me.Button237.TabIndex = 9
        Me.Button237.TabStop = False
        Me.Button237.Tag = "10"
        Me.Button237.UseMnemonic = False
        Me.Button237.UseVisualStyleBackColor = False
        '
        'Button238
        '
        Me.Button238.BackColor = System.Drawing.Color.Transparent
        Me.Button238.FlatAppearance.BorderSize = 0
        Me.Button238.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button238.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button238.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button238.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button238.ImageIndex = 0
        Me.Button238.ImageList = Me.img
        Me.Button238.Location = New System.Drawing.Point(313, 3)
        Me.Button238.Margin = New System.Windows.Forms.Padding(0)
        Me.Button238.Name = "Button238"
        Me.Button238.Size = New System.Drawing.Size(29, 22)
        Me.Button238.TabIndex = 8
        Me.Button238.TabStop = False
        Me.Button238.Tag = "9"
        Me.Button238.UseMnemonic = False
        Me.Button238.UseVisualStyleBackColor = False
        '
        'Button239
        '
        Me.Button239.BackColor = System.Drawing.Color.Transparent
        Me.Button239.FlatAppearance.BorderSize = 0
        Me.Button239.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button239.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button239.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button239.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button239.ImageIndex = 0
        Me.Button239.ImageList = Me.img
        Me.Button239.Location = New System.Drawing.Point(285, 3)
        Me.Button239.Margin = New System.Windows.Forms.Padding(0)
        Me.Button239.Name = "Button239"
        Me.Button239.Size = New System.Drawing.Size(29, 22)
        Me.Button239.TabIndex = 7
        Me.Button239.TabStop = False
        Me.Button239.Tag = "8"
        Me.Button239.UseMnemonic = False
        Me.Button239.UseVisualStyleBackColor = False
        '
        'Button240
        '
        Me.Button240.BackColor = System.Drawing.Color.Transparent
        Me.Button240.FlatAppearance.BorderSize = 0
        Me.Button240.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button240.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button240.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button240.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button240.ImageIndex = 0
        Me.Button240.ImageList = Me.img
        Me.Button240.Location = New System.Drawing.Point(257, 3)
        Me.Button240.Margin = New System.Windows.Forms.Padding(0)
        Me.Button240.Name = "Button240"
        Me.Button240.Size = New System.Drawing.Size(29, 22)
        Me.Button240.TabIndex = 6
        Me.Button240.TabStop = False
        Me.Button240.Tag = "7"
        Me.Button240.UseMnemonic = False
        Me.Button240.UseVisualStyleBackColor = False
        '
        'Button241
        '
        Me.Button241.BackColor = System.Drawing.Color.Transparent
        Me.Button241.FlatAppearance.BorderSize = 0
        Me.Button241.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button241.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button241.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button241.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button241.ImageIndex = 0
        Me.Button241.ImageList = Me.img
        Me.Button241.Location = New System.Drawing.Point(229, 3)
        Me.Button241.Margin = New System.Windows.Forms.Padding(0)
        Me.Button241.Name = "Button241"
        Me.Button241.Size = New System.Drawing.Size(29, 22)
        Me.Button241.TabIndex = 5
        Me.Button241.TabStop = False
        Me.Button241.Tag = "6"
        Me.Button241.UseMnemonic = False
        Me.Button241.UseVisualStyleBackColor = False
        '
        'Button242
        '
        Me.Button242.BackColor = System.Drawing.Color.Transparent
        Me.Button242.FlatAppearance.BorderSize = 0
        Me.Button242.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button242.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button242.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button242.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button242.ImageIndex = 0
        Me.Button242.ImageList = Me.img
        Me.Button242.Location = New System.Drawing.Point(201, 3)
        Me.Button242.Margin = New System.Windows.Forms.Padding(0)
        Me.Button242.Name = "Button242"
        Me.Button242.Size = New System.Drawing.Size(29, 22)
        Me.Button242.TabIndex = 4
        Me.Button242.TabStop = False
        Me.Button242.Tag = "5"
        Me.Button242.UseMnemonic = False
        Me.Button242.UseVisualStyleBackColor = False
        '
        'Button243
        '
        Me.Button243.BackColor = System.Drawing.Color.Transparent
        Me.Button243.FlatAppearance.BorderSize = 0
        Me.Button243.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button243.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button243.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button243.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button243.ImageIndex = 0
        Me.Button243.ImageList = Me.img
        Me.Button243.Location = New System.Drawing.Point(173, 3)
        Me.Button243.Margin = New System.Windows.Forms.Padding(0)
        Me.Button243.Name = "Button243"
        Me.Button243.Size = New System.Drawing.Size(29, 22)
        Me.Button243.TabIndex = 3
        Me.Button243.TabStop = False
        Me.Button243.Tag = "4"
        Me.Button243.UseMnemonic = False
        Me.Button243.UseVisualStyleBackColor = False
        '
        'Button244
        '
        Me.Button244.BackColor = System.Drawing.Color.Transparent
        Me.Button244.FlatAppearance.BorderSize = 0
        Me.Button244.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button244.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button244.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button244.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button244.ImageIndex = 0
        Me.Button244.ImageList = Me.img
        Me.Button244.Location = New System.Drawing.Point(145, 3)
        Me.Button244.Margin = New System.Windows.Forms.Padding(0)
        Me.Button244.Name = "Button244"
        Me.Button244.Size = New System.Drawing.Size(29, 22)
        Me.Button244.TabIndex = 2
        Me.Button244.TabStop = False
        Me.Button244.Tag = "3"
        Me.Button244.UseMnemonic = False
        Me.Button244.UseVisualStyleBackColor = False
        '
        'Button245
        '
        Me.Button245.BackColor = System.Drawing.Color.Transparent
        Me.Button245.FlatAppearance.BorderSize = 0
        Me.Button245.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button245.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button245.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button245.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button245.ImageIndex = 0
        Me.Button245.ImageList = Me.img
        Me.Button245.Location = New System.Drawing.Point(117, 3)
        Me.Button245.Margin = New System.Windows.Forms.Padding(0)
        Me.Button245.Name = "Button245"
        Me.Button245.Size = New System.Drawing.Size(29, 22)
        Me.Button245.TabIndex = 1
        Me.Button245.TabStop = False
        Me.Button245.Tag = "2"
        Me.Button245.UseMnemonic = False
        Me.Button245.UseVisualStyleBackColor = False
        '
        'Button246
        '
        Me.Button246.BackColor = System.Drawing.Color.Transparent
        Me.Button246.FlatAppearance.BorderSize = 0
        Me.Button246.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button246.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button246.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button246.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button246.ImageIndex = 0
        Me.Button246.ImageList = Me.img
        Me.Button246.Location = New System.Drawing.Point(89, 3)
        Me.Button246.Margin = New System.Windows.Forms.Padding(0)
        Me.Button246.Name = "Button246"
        Me.Button246.Size = New System.Drawing.Size(29, 22)
        Me.Button246.TabIndex = 0
        Me.Button246.TabStop = False
        Me.Button246.Tag = "1"
        Me.Button246.UseMnemonic = False
        Me.Button246.UseVisualStyleBackColor = False
        '
        'lblAug
        '
        Me.lblAug.AutoSize = True
        Me.lblAug.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAug.Location = New System.Drawing.Point(12, 7)
        Me.lblAug.Name = "lblAug"
        Me.lblAug.Size = New System.Drawing.Size(46, 13)
        Me.lblAug.TabIndex = 0
        Me.lblAug.Text = "August"
        '
        'pnl7
        '
        Me.pnl7.BackColor = System.Drawing.Color.LightSteelBlue
        Me.pnl7.Controls.Add(Me.Button185)
        Me.pnl7.Controls.Add(Me.Button186)
        Me.pnl7.Controls.Add(Me.Button187)
        Me.pnl7.Controls.Add(Me.Button188)
        Me.pnl7.Controls.Add(Me.Button189)
        Me.pnl7.Controls.Add(Me.Button190)
        Me.pnl7.Controls.Add(Me.Button191)
        Me.pnl7.Controls.Add(Me.Button192)
        Me.pnl7.Controls.Add(Me.Button193)
        Me.pnl7.Controls.Add(Me.Button194)
        Me.pnl7.Controls.Add(Me.Button195)
        Me.pnl7.Controls.Add(Me.Button196)
        Me.pnl7.Controls.Add(Me.Button197)
        Me.pnl7.Controls.Add(Me.Button198)
        Me.pnl7.Controls.Add(Me.Button199)
        Me.pnl7.Controls.Add(Me.Button200)
        Me.pnl7.Controls.Add(Me.Button201)
        Me.pnl7.Controls.Add(Me.Button202)
        Me.pnl7.Controls.Add(Me.Button203)
        Me.pnl7.Controls.Add(Me.Button204)
        Me.pnl7.Controls.Add(Me.Button205)
        Me.pnl7.Controls.Add(Me.Button206)
        Me.pnl7.Controls.Add(Me.Button207)
        Me.pnl7.Controls.Add(Me.Button208)
        Me.pnl7.Controls.Add(Me.Button209)
        Me.pnl7.Controls.Add(Me.Button210)
        Me.pnl7.Controls.Add(Me.Button211)
        Me.pnl7.Controls.Add(Me.Button212)
        Me.pnl7.Controls.Add(Me.Button213)
        Me.pnl7.Controls.Add(Me.Button214)
        Me.pnl7.Controls.Add(Me.Button215)
        Me.pnl7.Controls.Add(Me.lblJul)
        Me.pnl7.Location = New System.Drawing.Point(0, 193)
        Me.pnl7.Name = "pnl7"
        Me.pnl7.Size = New System.Drawing.Size(978, 27)
        Me.pnl7.TabIndex = 72
        Me.pnl7.Tag = "7"
        '
        'Button185
        '
        Me.Button185.BackColor = System.Drawing.Color.Transparent
        Me.Button185.FlatAppearance.BorderSize = 0
        Me.Button185.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button185.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button185.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button185.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button185.ImageIndex = 0
        Me.Button185.ImageList = Me.img
        Me.Button185.Location = New System.Drawing.Point(929, 3)
        Me.Button185.Margin = New System.Windows.Forms.Padding(0)
        Me.Button185.Name = "Button185"
        Me.Button185.Size = New System.Drawing.Size(29, 22)
        Me.Button185.TabIndex = 87
        Me.Button185.TabStop = False
        Me.Button185.Tag = "31"
        Me.Button185.UseMnemonic = False
        Me.Button185.UseVisualStyleBackColor = False
        '
        'Button186
        '
        Me.Button186.BackColor = System.Drawing.Color.Transparent
        Me.Button186.FlatAppearance.BorderSize = 0
        Me.Button186.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button186.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button186.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button186.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button186.ImageIndex = 0
        Me.Button186.ImageList = Me.img
        Me.Button186.Location = New System.Drawing.Point(901, 3)
        Me.Button186.Margin = New System.Windows.Forms.Padding(0)
        Me.Button186.Name = "Button186"
        Me.Button186.Size = New System.Drawing.Size(29, 22)
        Me.Button186.TabIndex = 86
        Me.Button186.TabStop = False
        Me.Button186.Tag = "30"
        Me.Button186.UseMnemonic = False
        Me.Button186.UseVisualStyleBackColor = False
        '
        'Button187
        '
        Me.Button187.BackColor = System.Drawing.Color.Transparent
        Me.Button187.FlatAppearance.BorderSize = 0
        Me.Button187.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button187.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button187.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button187.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button187.ImageIndex = 0
        Me.Button187.ImageList = Me.img
        Me.Button187.Location = New System.Drawing.Point(873, 3)
        Me.Button187.Margin = New System.Windows.Forms.Padding(0)
        Me.Button187.Name = "Button187"
        Me.Button187.Size = New System.Drawing.Size(29, 22)
        Me.Button187.TabIndex = 85
        Me.Button187.TabStop = False
        Me.Button187.Tag = "29"
        Me.Button187.UseMnemonic = False
        Me.Button187.UseVisualStyleBackColor = False
        '
        'Button188
        '
        Me.Button188.BackColor = System.Drawing.Color.Transparent
        Me.Button188.FlatAppearance.BorderSize = 0
        Me.Button188.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button188.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button188.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button188.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button188.ImageIndex = 0
        Me.Button188.ImageList = Me.img
        Me.Button188.Location = New System.Drawing.Point(845, 3)
        Me.Button188.Margin = New System.Windows.Forms.Padding(0)
        Me.Button188.Name = "Button188"
        Me.Button188.Size = New System.Drawing.Size(29, 22)
        Me.Button188.TabIndex = 84
        Me.Button188.TabStop = False
        Me.Button188.Tag = "28"
        Me.Button188.UseMnemonic = False
        Me.Button188.UseVisualStyleBackColor = False
        '
        'Button189
        '
        Me.Button189.BackColor = System.Drawing.Color.Transparent
        Me.Button189.FlatAppearance.BorderSize = 0
        Me.Button189.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button189.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button189.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button189.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button189.ImageIndex = 0
        Me.Button189.ImageList = Me.img
        Me.Button189.Location = New System.Drawing.Point(817, 3)
        Me.Button189.Margin = New System.Windows.Forms.Padding(0)
        Me.Button189.Name = "Button189"
        Me.Button189.Size = New System.Drawing.Size(29, 22)
        Me.Button189.TabIndex = 83
        Me.Button189.TabStop = False
        Me.Button189.Tag = "27"
        Me.Button189.UseMnemonic = False
        Me.Button189.UseVisualStyleBackColor = False
        '
        'Button190
        '
        Me.Button190.BackColor = System.Drawing.Color.Transparent
        Me.Button190.FlatAppearance.BorderSize = 0
        Me.Button190.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button190.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button190.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button190.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button190.ImageIndex = 0
        Me.Button190.ImageList = Me.img
        Me.Button190.Location = New System.Drawing.Point(789, 3)
        Me.Button190.Margin = New System.Windows.Forms.Padding(0)
        Me.Button190.Name = "Button190"
        Me.Button190.Size = New System.Drawing.Size(29, 22)
        Me.Button190.TabIndex = 82
        Me.Button190.TabStop = False
        Me.Button190.Tag = "26"
        Me.Button190.UseMnemonic = False
        Me.Button190.UseVisualStyleBackColor = False
        '
        'Button191
        '
        Me.Button191.BackColor = System.Drawing.Color.Transparent
        Me.Button191.FlatAppearance.BorderSize = 0
        Me.Button191.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button191.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button191.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button191.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button191.ImageIndex = 0
        Me.Button191.ImageList = Me.img
        Me.Button191.Location = New System.Drawing.Point(761, 3)
        Me.Button191.Margin = New System.Windows.Forms.Padding(0)
        Me.Button191.Name = "Button191"
        Me.Button191.Size = New System.Drawing.Size(29, 22)
        Me.Button191.TabIndex = 81
        Me.Button191.TabStop = False
        Me.Button191.Tag = "25"
        Me.Button191.UseMnemonic = False
        Me.Button191.UseVisualStyleBackColor = False
        '
        'Button192
        '
        Me.Button192.BackColor = System.Drawing.Color.Transparent
        Me.Button192.FlatAppearance.BorderSize = 0
        Me.Button192.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button192.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button192.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button192.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button192.ImageIndex = 0
        Me.Button192.ImageList = Me.img
        Me.Button192.Location = New System.Drawing.Point(733, 3)
        Me.Button192.Margin = New System.Windows.Forms.Padding(0)
        Me.Button192.Name = "Button192"
        Me.Button192.Size = New System.Drawing.Size(29, 22)
        Me.Button192.TabIndex = 80
        Me.Button192.TabStop = False
        Me.Button192.Tag = "24"
        Me.Button192.UseMnemonic = False
        Me.Button192.UseVisualStyleBackColor = False
        '
        'Button193
        '
        Me.Button193.BackColor = System.Drawing.Color.Transparent
        Me.Button193.FlatAppearance.BorderSize = 0
        Me.Button193.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button193.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button193.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button193.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button193.ImageIndex = 0
        Me.Button193.ImageList = Me.img
        Me.Button193.Location = New System.Drawing.Point(705, 3)
        Me.Button193.Margin = New System.Windows.Forms.Padding(0)
        Me.Button193.Name = "Button193"
    End Sub

#End Region

End Class
