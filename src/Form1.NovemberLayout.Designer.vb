Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'Button356
        '
        Me.Button356.TabIndex = 71
        Me.Button356.TabStop = False
        Me.Button356.Tag = "15"
        Me.Button356.UseMnemonic = False
        Me.Button356.UseVisualStyleBackColor = False
        '
        'Button357
        '
        Me.Button357.BackColor = System.Drawing.Color.Transparent
        Me.Button357.FlatAppearance.BorderSize = 0
        Me.Button357.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button357.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button357.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button357.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button357.ImageIndex = 0
        Me.Button357.ImageList = Me.img
        Me.Button357.Location = New System.Drawing.Point(453, 3)
        Me.Button357.Margin = New System.Windows.Forms.Padding(0)
        Me.Button357.Name = "Button357"
        Me.Button357.Size = New System.Drawing.Size(29, 22)
        Me.Button357.TabIndex = 70
        Me.Button357.TabStop = False
        Me.Button357.Tag = "14"
        Me.Button357.UseMnemonic = False
        Me.Button357.UseVisualStyleBackColor = False
        '
        'Button358
        '
        Me.Button358.BackColor = System.Drawing.Color.Transparent
        Me.Button358.FlatAppearance.BorderSize = 0
        Me.Button358.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button358.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button358.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button358.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button358.ImageIndex = 0
        Me.Button358.ImageList = Me.img
        Me.Button358.Location = New System.Drawing.Point(425, 3)
        Me.Button358.Margin = New System.Windows.Forms.Padding(0)
        Me.Button358.Name = "Button358"
        Me.Button358.Size = New System.Drawing.Size(29, 22)
        Me.Button358.TabIndex = 3
        Me.Button358.TabStop = False
        Me.Button358.Tag = "13"
        Me.Button358.UseMnemonic = False
        Me.Button358.UseVisualStyleBackColor = False
        '
        'Button359
        '
        Me.Button359.BackColor = System.Drawing.Color.Transparent
        Me.Button359.FlatAppearance.BorderSize = 0
        Me.Button359.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button359.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button359.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button359.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button359.ImageIndex = 0
        Me.Button359.ImageList = Me.img
        Me.Button359.Location = New System.Drawing.Point(397, 3)
        Me.Button359.Margin = New System.Windows.Forms.Padding(0)
        Me.Button359.Name = "Button359"
        Me.Button359.Size = New System.Drawing.Size(29, 22)
        Me.Button359.TabIndex = 69
        Me.Button359.TabStop = False
        Me.Button359.Tag = "12"
        Me.Button359.UseMnemonic = False
        Me.Button359.UseVisualStyleBackColor = False
        '
        'Button360
        '
        Me.Button360.BackColor = System.Drawing.Color.Transparent
        Me.Button360.FlatAppearance.BorderSize = 0
        Me.Button360.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button360.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button360.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button360.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button360.ImageIndex = 0
        Me.Button360.ImageList = Me.img
        Me.Button360.Location = New System.Drawing.Point(369, 3)
        Me.Button360.Margin = New System.Windows.Forms.Padding(0)
        Me.Button360.Name = "Button360"
        Me.Button360.Size = New System.Drawing.Size(29, 22)
        Me.Button360.TabIndex = 68
        Me.Button360.TabStop = False
        Me.Button360.Tag = "11"
        Me.Button360.UseMnemonic = False
        Me.Button360.UseVisualStyleBackColor = False
        '
        'Button361
        '
        Me.Button361.BackColor = System.Drawing.Color.Transparent
        Me.Button361.FlatAppearance.BorderSize = 0
        Me.Button361.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button361.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button361.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button361.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button361.ImageIndex = 0
        Me.Button361.ImageList = Me.img
        Me.Button361.Location = New System.Drawing.Point(341, 3)
        Me.Button361.Margin = New System.Windows.Forms.Padding(0)
        Me.Button361.Name = "Button361"
        Me.Button361.Size = New System.Drawing.Size(29, 22)
        Me.Button361.TabIndex = 9
        Me.Button361.TabStop = False
        Me.Button361.Tag = "10"
        Me.Button361.UseMnemonic = False
        Me.Button361.UseVisualStyleBackColor = False
        '
        'Button362
        '
        Me.Button362.BackColor = System.Drawing.Color.Transparent
        Me.Button362.FlatAppearance.BorderSize = 0
        Me.Button362.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button362.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button362.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button362.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button362.ImageIndex = 0
        Me.Button362.ImageList = Me.img
        Me.Button362.Location = New System.Drawing.Point(313, 3)
        Me.Button362.Margin = New System.Windows.Forms.Padding(0)
        Me.Button362.Name = "Button362"
        Me.Button362.Size = New System.Drawing.Size(29, 22)
        Me.Button362.TabIndex = 8
        Me.Button362.TabStop = False
        Me.Button362.Tag = "9"
        Me.Button362.UseMnemonic = False
        Me.Button362.UseVisualStyleBackColor = False
        '
        'Button363
        '
        Me.Button363.BackColor = System.Drawing.Color.Transparent
        Me.Button363.FlatAppearance.BorderSize = 0
        Me.Button363.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button363.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button363.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button363.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button363.ImageIndex = 0
        Me.Button363.ImageList = Me.img
        Me.Button363.Location = New System.Drawing.Point(285, 3)
        Me.Button363.Margin = New System.Windows.Forms.Padding(0)
        Me.Button363.Name = "Button363"
        Me.Button363.Size = New System.Drawing.Size(29, 22)
        Me.Button363.TabIndex = 7
        Me.Button363.TabStop = False
        Me.Button363.Tag = "8"
        Me.Button363.UseMnemonic = False
        Me.Button363.UseVisualStyleBackColor = False
        '
        'Button364
        '
        Me.Button364.BackColor = System.Drawing.Color.Transparent
        Me.Button364.FlatAppearance.BorderSize = 0
        Me.Button364.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button364.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button364.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button364.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button364.ImageIndex = 0
        Me.Button364.ImageList = Me.img
        Me.Button364.Location = New System.Drawing.Point(257, 3)
        Me.Button364.Margin = New System.Windows.Forms.Padding(0)
        Me.Button364.Name = "Button364"
        Me.Button364.Size = New System.Drawing.Size(29, 22)
        Me.Button364.TabIndex = 6
        Me.Button364.TabStop = False
        Me.Button364.Tag = "7"
        Me.Button364.UseMnemonic = False
        Me.Button364.UseVisualStyleBackColor = False
        '
        'Button365
        '
        Me.Button365.BackColor = System.Drawing.Color.Transparent
        Me.Button365.FlatAppearance.BorderSize = 0
        Me.Button365.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button365.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button365.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button365.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button365.ImageIndex = 0
        Me.Button365.ImageList = Me.img
        Me.Button365.Location = New System.Drawing.Point(229, 3)
        Me.Button365.Margin = New System.Windows.Forms.Padding(0)
        Me.Button365.Name = "Button365"
        Me.Button365.Size = New System.Drawing.Size(29, 22)
        Me.Button365.TabIndex = 5
        Me.Button365.TabStop = False
        Me.Button365.Tag = "6"
        Me.Button365.UseMnemonic = False
        Me.Button365.UseVisualStyleBackColor = False
        '
        'Button366
        '
        Me.Button366.BackColor = System.Drawing.Color.Transparent
        Me.Button366.FlatAppearance.BorderSize = 0
        Me.Button366.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button366.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button366.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button366.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button366.ImageIndex = 0
        Me.Button366.ImageList = Me.img
        Me.Button366.Location = New System.Drawing.Point(201, 3)
        Me.Button366.Margin = New System.Windows.Forms.Padding(0)
        Me.Button366.Name = "Button366"
        Me.Button366.Size = New System.Drawing.Size(29, 22)
        Me.Button366.TabIndex = 4
        Me.Button366.TabStop = False
        Me.Button366.Tag = "5"
        Me.Button366.UseMnemonic = False
        Me.Button366.UseVisualStyleBackColor = False
        '
        'Button367
        '
        Me.Button367.BackColor = System.Drawing.Color.Transparent
        Me.Button367.FlatAppearance.BorderSize = 0
        Me.Button367.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button367.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button367.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button367.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button367.ImageIndex = 0
        Me.Button367.ImageList = Me.img
        Me.Button367.Location = New System.Drawing.Point(173, 3)
        Me.Button367.Margin = New System.Windows.Forms.Padding(0)
        Me.Button367.Name = "Button367"
        Me.Button367.Size = New System.Drawing.Size(29, 22)
        Me.Button367.TabIndex = 3
        Me.Button367.TabStop = False
        Me.Button367.Tag = "4"
        Me.Button367.UseMnemonic = False
        Me.Button367.UseVisualStyleBackColor = False
        '
        'Button368
        '
        Me.Button368.BackColor = System.Drawing.Color.Transparent
        Me.Button368.FlatAppearance.BorderSize = 0
        Me.Button368.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button368.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button368.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button368.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button368.ImageIndex = 0
        Me.Button368.ImageList = Me.img
        Me.Button368.Location = New System.Drawing.Point(145, 3)
        Me.Button368.Margin = New System.Windows.Forms.Padding(0)
        Me.Button368.Name = "Button368"
        Me.Button368.Size = New System.Drawing.Size(29, 22)
        Me.Button368.TabIndex = 2
        Me.Button368.TabStop = False
        Me.Button368.Tag = "3"
        Me.Button368.UseMnemonic = False
        Me.Button368.UseVisualStyleBackColor = False
        '
        'Button369
        '
        Me.Button369.BackColor = System.Drawing.Color.Transparent
        Me.Button369.FlatAppearance.BorderSize = 0
        Me.Button369.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button369.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button369.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button369.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button369.ImageIndex = 0
        Me.Button369.ImageList = Me.img
        Me.Button369.Location = New System.Drawing.Point(117, 3)
        Me.Button369.Margin = New System.Windows.Forms.Padding(0)
        Me.Button369.Name = "Button369"
        Me.Button369.Size = New System.Drawing.Size(29, 22)
        Me.Button369.TabIndex = 1
        Me.Button369.TabStop = False
        Me.Button369.Tag = "2"
        Me.Button369.UseMnemonic = False
        Me.Button369.UseVisualStyleBackColor = False
        '
        'Button370
        '
        Me.Button370.BackColor = System.Drawing.Color.Transparent
        Me.Button370.FlatAppearance.BorderSize = 0
        Me.Button370.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button370.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button370.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button370.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button370.ImageIndex = 0
        Me.Button370.ImageList = Me.img
        Me.Button370.Location = New System.Drawing.Point(89, 3)
        Me.Button370.Margin = New System.Windows.Forms.Padding(0)
        Me.Button370.Name = "Button370"
        Me.Button370.Size = New System.Drawing.Size(29, 22)
        Me.Button370.TabIndex = 0
        Me.Button370.TabStop = False
        Me.Button370.Tag = "1"
        Me.Button370.UseMnemonic = False
        Me.Button370.UseVisualStyleBackColor = False
        '
        'lblDec
        '
        Me.lblDec.AutoSize = True
        Me.lblDec.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDec.Location = New System.Drawing.Point(12, 7)
        Me.lblDec.Name = "lblDec"
        Me.lblDec.Size = New System.Drawing.Size(66, 13)
        Me.lblDec.TabIndex = 0
        Me.lblDec.Text = "December"
        '
        'pnl11
        '
        Me.pnl11.BackColor = System.Drawing.Color.LightSteelBlue
        Me.pnl11.Controls.Add(Me.Button310)
        Me.pnl11.Controls.Add(Me.Button311)
        Me.pnl11.Controls.Add(Me.Button312)
        Me.pnl11.Controls.Add(Me.Button313)
        Me.pnl11.Controls.Add(Me.Button314)
        Me.pnl11.Controls.Add(Me.Button315)
        Me.pnl11.Controls.Add(Me.Button316)
        Me.pnl11.Controls.Add(Me.Button317)
        Me.pnl11.Controls.Add(Me.Button318)
        Me.pnl11.Controls.Add(Me.Button319)
        Me.pnl11.Controls.Add(Me.Button320)
        Me.pnl11.Controls.Add(Me.Button321)
        Me.pnl11.Controls.Add(Me.Button322)
        Me.pnl11.Controls.Add(Me.Button323)
        Me.pnl11.Controls.Add(Me.Button324)
        Me.pnl11.Controls.Add(Me.Button325)
        Me.pnl11.Controls.Add(Me.Button326)
        Me.pnl11.Controls.Add(Me.Button327)
        Me.pnl11.Controls.Add(Me.Button328)
        Me.pnl11.Controls.Add(Me.Button329)
        Me.pnl11.Controls.Add(Me.Button330)
        Me.pnl11.Controls.Add(Me.Button331)
        Me.pnl11.Controls.Add(Me.Button332)
        Me.pnl11.Controls.Add(Me.Button333)
        Me.pnl11.Controls.Add(Me.Button334)
        Me.pnl11.Controls.Add(Me.Button335)
        Me.pnl11.Controls.Add(Me.Button336)
        Me.pnl11.Controls.Add(Me.Button337)
        Me.pnl11.Controls.Add(Me.Button338)
        Me.pnl11.Controls.Add(Me.Button339)
        Me.pnl11.Controls.Add(Me.lblNov)
        Me.pnl11.Location = New System.Drawing.Point(0, 301)
        Me.pnl11.Name = "pnl11"
        Me.pnl11.Size = New System.Drawing.Size(978, 27)
        Me.pnl11.TabIndex = 76
        Me.pnl11.Tag = "11"
        '
        'Button310
        '
        Me.Button310.BackColor = System.Drawing.Color.Transparent
        Me.Button310.FlatAppearance.BorderSize = 0
        Me.Button310.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button310.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button310.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button310.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button310.ImageIndex = 0
        Me.Button310.ImageList = Me.img
        Me.Button310.Location = New System.Drawing.Point(901, 3)
        Me.Button310.Margin = New System.Windows.Forms.Padding(0)
        Me.Button310.Name = "Button310"
        Me.Button310.Size = New System.Drawing.Size(29, 22)
        Me.Button310.TabIndex = 86
        Me.Button310.TabStop = False
        Me.Button310.Tag = "30"
        Me.Button310.UseMnemonic = False
        Me.Button310.UseVisualStyleBackColor = False
        '
        'Button311
        '
        Me.Button311.BackColor = System.Drawing.Color.Transparent
        Me.Button311.FlatAppearance.BorderSize = 0
        Me.Button311.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button311.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button311.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button311.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button311.ImageIndex = 0
        Me.Button311.ImageList = Me.img
        Me.Button311.Location = New System.Drawing.Point(873, 3)
        Me.Button311.Margin = New System.Windows.Forms.Padding(0)
        Me.Button311.Name = "Button311"
        Me.Button311.Size = New System.Drawing.Size(29, 22)
        Me.Button311.TabIndex = 85
        Me.Button311.TabStop = False
        Me.Button311.Tag = "29"
        Me.Button311.UseMnemonic = False
        Me.Button311.UseVisualStyleBackColor = False
        '
        'Button312
        '
        Me.Button312.BackColor = System.Drawing.Color.Transparent
        Me.Button312.FlatAppearance.BorderSize = 0
        Me.Button312.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button312.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button312.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button312.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button312.ImageIndex = 0
        Me.Button312.ImageList = Me.img
        Me.Button312.Location = New System.Drawing.Point(845, 3)
        Me.Button312.Margin = New System.Windows.Forms.Padding(0)
        Me.Button312.Name = "Button312"
        Me.Button312.Size = New System.Drawing.Size(29, 22)
        Me.Button312.TabIndex = 84
        Me.Button312.TabStop = False
        Me.Button312.Tag = "28"
        Me.Button312.UseMnemonic = False
        Me.Button312.UseVisualStyleBackColor = False
        '
        'Button313
        '
        Me.Button313.BackColor = System.Drawing.Color.Transparent
        Me.Button313.FlatAppearance.BorderSize = 0
        Me.Button313.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button313.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button313.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button313.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button313.ImageIndex = 0
        Me.Button313.ImageList = Me.img
        Me.Button313.Location = New System.Drawing.Point(817, 3)
        Me.Button313.Margin = New System.Windows.Forms.Padding(0)
        Me.Button313.Name = "Button313"
        Me.Button313.Size = New System.Drawing.Size(29, 22)
        Me.Button313.TabIndex = 83
        Me.Button313.TabStop = False
        Me.Button313.Tag = "27"
        Me.Button313.UseMnemonic = False
        Me.Button313.UseVisualStyleBackColor = False
        '
        'Button314
        '
        Me.Button314.BackColor = System.Drawing.Color.Transparent
        Me.Button314.FlatAppearance.BorderSize = 0
        Me.Button314.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button314.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button314.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button314.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button314.ImageIndex = 0
        Me.Button314.ImageList = Me.img
        Me.Button314.Location = New System.Drawing.Point(789, 3)
        Me.Button314.Margin = New System.Windows.Forms.Padding(0)
        Me.Button314.Name = "Button314"
        Me.Button314.Size = New System.Drawing.Size(29, 22)
        Me.Button314.TabIndex = 82
        Me.Button314.TabStop = False
        Me.Button314.Tag = "26"
        Me.Button314.UseMnemonic = False
        Me.Button314.UseVisualStyleBackColor = False
        '
        'Button315
        '
        Me.Button315.BackColor = System.Drawing.Color.Transparent
        Me.Button315.FlatAppearance.BorderSize = 0
        Me.Button315.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button315.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button315.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button315.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button315.ImageIndex = 0
        Me.Button315.ImageList = Me.img
        Me.Button315.Location = New System.Drawing.Point(761, 3)
        Me.Button315.Margin = New System.Windows.Forms.Padding(0)
        Me.Button315.Name = "Button315"
        Me.Button315.Size = New System.Drawing.Size(29, 22)
        Me.Button315.TabIndex = 81
        Me.Button315.TabStop = False
        Me.Button315.Tag = "25"
        Me.Button315.UseMnemonic = False
        Me.Button315.UseVisualStyleBackColor = False
        '
        'Button316
        '
        Me.Button316.BackColor = System.Drawing.Color.Transparent
        Me.Button316.FlatAppearance.BorderSize = 0
        Me.Button316.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button316.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button316.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button316.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button316.ImageIndex = 0
        Me.Button316.ImageList = Me.img
        Me.Button316.Location = New System.Drawing.Point(733, 3)
        Me.Button316.Margin = New System.Windows.Forms.Padding(0)
        Me.Button316.Name = "Button316"
        Me.Button316.Size = New System.Drawing.Size(29, 22)
        Me.Button316.TabIndex = 80
        Me.Button316.TabStop = False
        Me.Button316.Tag = "24"
        Me.Button316.UseMnemonic = False
        Me.Button316.UseVisualStyleBackColor = False
        '
        'Button317
        '
        Me.Button317.BackColor = System.Drawing.Color.Transparent
        Me.Button317.FlatAppearance.BorderSize = 0
        Me.Button317.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button317.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button317.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button317.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button317.ImageIndex = 0
        Me.Button317.ImageList = Me.img
        Me.Button317.Location = New System.Drawing.Point(705, 3)
        Me.Button317.Margin = New System.Windows.Forms.Padding(0)
        Me.Button317.Name = "Button317"
        Me.Button317.Size = New System.Drawing.Size(29, 22)
        Me.Button317.TabIndex = 79
        Me.Button317.TabStop = False
        Me.Button317.Tag = "23"
        Me.Button317.UseMnemonic = False
        Me.Button317.UseVisualStyleBackColor = False
        '
        'Button318
        '
        Me.Button318.BackColor = System.Drawing.Color.Transparent
        Me.Button318.FlatAppearance.BorderSize = 0
        Me.Button318.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button318.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button318.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button318.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button318.ImageIndex = 0
        Me.Button318.ImageList = Me.img
        Me.Button318.Location = New System.Drawing.Point(677, 3)
        Me.Button318.Margin = New System.Windows.Forms.Padding(0)
        Me.Button318.Name = "Button318"
        Me.Button318.Size = New System.Drawing.Size(29, 22)
        Me.Button318.TabIndex = 78
        Me.Button318.TabStop = False
        Me.Button318.Tag = "22"
        Me.Button318.UseMnemonic = False
        Me.Button318.UseVisualStyleBackColor = False
        '
        'Button319
        '
        Me.Button319.BackColor = System.Drawing.Color.Transparent
        Me.Button319.FlatAppearance.BorderSize = 0
        Me.Button319.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button319.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button319.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button319.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button319.ImageIndex = 0
        Me.Button319.ImageList = Me.img
        Me.Button319.Location = New System.Drawing.Point(649, 3)
        Me.Button319.Margin = New System.Windows.Forms.Padding(0)
        Me.Button319.Name = "Button319"
        Me.Button319.Size = New System.Drawing.Size(29, 22)
        Me.Button319.TabIndex = 77
        Me.Button319.TabStop = False
        Me.Button319.Tag = "21"
        Me.Button319.UseMnemonic = False
        Me.Button319.UseVisualStyleBackColor = False
        '
        'Button320
        '
        Me.Button320.BackColor = System.Drawing.Color.Transparent
        Me.Button320.FlatAppearance.BorderSize = 0
        Me.Button320.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button320.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button320.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button320.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button320.ImageIndex = 0
        Me.Button320.ImageList = Me.img
        Me.Button320.Location = New System.Drawing.Point(621, 3)
        Me.Button320.Margin = New System.Windows.Forms.Padding(0)
        Me.Button320.Name = "Button320"
        Me.Button320.Size = New System.Drawing.Size(29, 22)
        Me.Button320.TabIndex = 76
        Me.Button320.TabStop = False
        Me.Button320.Tag = "20"
        Me.Button320.UseMnemonic = False
        Me.Button320.UseVisualStyleBackColor = False
        '
        'Button321
        '
        Me.Button321.BackColor = System.Drawing.Color.Transparent
        Me.Button321.FlatAppearance.BorderSize = 0
        Me.Button321.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button321.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button321.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button321.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button321.ImageIndex = 0
        Me.Button321.ImageList = Me.img
        Me.Button321.Location = New System.Drawing.Point(593, 3)
        Me.Button321.Margin = New System.Windows.Forms.Padding(0)
        Me.Button321.Name = "Button321"
        Me.Button321.Size = New System.Drawing.Size(29, 22)
        Me.Button321.TabIndex = 75
        Me.Button321.TabStop = False
        Me.Button321.Tag = "19"
        Me.Button321.UseMnemonic = False
        Me.Button321.UseVisualStyleBackColor = False
        '
        'Button322
        '
        Me.Button322.BackColor = System.Drawing.Color.Transparent
        Me.Button322.FlatAppearance.BorderSize = 0
        Me.Button322.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button322.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button322.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button322.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button322.ImageIndex = 0
        Me.Button322.ImageList = Me.img
        Me.Button322.Location = New System.Drawing.Point(565, 3)
        Me.Button322.Margin = New System.Windows.Forms.Padding(0)
        Me.Button322.Name = "Button322"
        Me.Button322.Size = New System.Drawing.Size(29, 22)
        Me.Button322.TabIndex = 74
        Me.Button322.TabStop = False
        Me.Button322.Tag = "18"
        Me.Button322.UseMnemonic = False
        Me.Button322.UseVisualStyleBackColor = False
        '
        'Button323
        '
        Me.Button323.BackColor = System.Drawing.Color.Transparent
        Me.Button323.FlatAppearance.BorderSize = 0
        Me.Button323.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button323.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button323.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button323.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button323.ImageIndex = 0
        Me.Button323.ImageList = Me.img
        Me.Button323.Location = New System.Drawing.Point(537, 3)
        Me.Button323.Margin = New System.Windows.Forms.Padding(0)
        Me.Button323.Name = "Button323"
        Me.Button323.Size = New System.Drawing.Size(29, 22)
        Me.Button323.TabIndex = 73
        Me.Button323.TabStop = False
        Me.Button323.Tag = "17"
        Me.Button323.UseMnemonic = False
        Me.Button323.UseVisualStyleBackColor = False
        '
        'Button324
        '
        Me.Button324.BackColor = System.Drawing.Color.Transparent
        Me.Button324.FlatAppearance.BorderSize = 0
        Me.Button324.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button324.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button324.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button324.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button324.ImageIndex = 0
        Me.Button324.ImageList = Me.img
        Me.Button324.Location = New System.Drawing.Point(509, 3)
        Me.Button324.Margin = New System.Windows.Forms.Padding(0)
        Me.Button324.Name = "Button324"
        Me.Button324.Size = New System.Drawing.Size(29, 22)
        Me.Button324.TabIndex = 72
        Me.Button324.TabStop = False
        Me.Button324.Tag = "16"
        Me.Button324.UseMnemonic = False
        Me.Button324.UseVisualStyleBackColor = False
        '
        'Button325
        '
        Me.Button325.BackColor = System.Drawing.Color.Transparent
        Me.Button325.FlatAppearance.BorderSize = 0
        Me.Button325.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button325.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button325.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button325.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button325.ImageIndex = 0
        Me.Button325.ImageList = Me.img
        Me.Button325.Location = New System.Drawing.Point(481, 3)
        Me.Button325.Margin = New System.Windows.Forms.Padding(0)
        Me.Button325.Name = "Button325"
        Me.Button325.Size = New System.Drawing.Size(29, 22)
        Me.Button325.TabIndex = 71
        Me.Button325.TabStop = False
        Me.Button325.Tag = "15"
        Me.Button325.UseMnemonic = False
        Me.Button325.UseVisualStyleBackColor = False
        '
        'Button326
        '
        Me.Button326.BackColor = System.Drawing.Color.Transparent
        Me.Button326.FlatAppearance.BorderSize = 0
        Me.Button326.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button326.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button326.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button326.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button326.ImageIndex = 0
        Me.Button326.ImageList = Me.img
        Me.Button326.Location = New System.Drawing.Point(453, 3)
        Me.Button326.Margin = New System.Windows.Forms.Padding(0)
        Me.Button326.Name = "Button326"
        Me.Button326.Size = New System.Drawing.Size(29, 22)
        Me.Button326.TabIndex = 70
        Me.Button326.TabStop = False
        Me.Button326.Tag = "14"
        Me.Button326.UseMnemonic = False
        Me.Button326.UseVisualStyleBackColor = False
        '
        'Button327
        '
        Me.Button327.BackColor = System.Drawing.Color.Transparent
        Me.Button327.FlatAppearance.BorderSize = 0
        Me.Button327.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button327.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button327.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button327.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button327.ImageIndex = 0
        Me.Button327.ImageList = Me.img
        Me.Button327.Location = New System.Drawing.Point(425, 3)
        Me.Button327.Margin = New System.Windows.Forms.Padding(0)
        Me.Button327.Name = "Button327"
        Me.Button327.Size = New System.Drawing.Size(29, 22)
        Me.Button327.TabIndex = 3
        Me.Button327.TabStop = False
        Me.Button327.Tag = "13"
        Me.Button327.UseMnemonic = False
        Me.Button327.UseVisualStyleBackColor = False
        '
        'Button328
        '
        Me.Button328.BackColor = System.Drawing.Color.Transparent
        Me.Button328.FlatAppearance.BorderSize = 0
        Me.Button328.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button328.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button328.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button328.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button328.ImageIndex = 0
        Me.Button328.ImageList = Me.img
        Me.Button328.Location = New System.Drawing.Point(397, 3)
        Me.Button328.Margin = New System.Windows.Forms.Padding(0)
        Me.Button328.Name = "Button328"
        Me.Button328.Size = New System.Drawing.Size(29, 22)
        Me.Button328.TabIndex = 69
        Me.Button328.TabStop = False
        Me.Button328.Tag = "12"
        Me.Button328.UseMnemonic = False
        Me.Button328.UseVisualStyleBackColor = False
        '
        'Button329
        '
        Me.Button329.BackColor = System.Drawing.Color.Transparent
        Me.Button329.FlatAppearance.BorderSize = 0
        Me.Button329.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button329.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button329.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button329.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button329.ImageIndex = 0
        Me.Button329.ImageList = Me.img
        Me.Button329.Location = New System.Drawing.Point(369, 3)
        Me.Button329.Margin = New System.Windows.Forms.Padding(0)
        Me.Button329.Name = "Button329"
        Me.Button329.Size = New System.Drawing.Size(29, 22)
        Me.Button329.TabIndex = 68
        Me.Button329.TabStop = False
        Me.Button329.Tag = "11"
        Me.Button329.UseMnemonic = False
        Me.Button329.UseVisualStyleBackColor = False
        '
        'Button330
        '
        Me.Button330.BackColor = System.Drawing.Color.Transparent
        Me.Button330.FlatAppearance.BorderSize = 0
        Me.Button330.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button330.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button330.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button330.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button330.ImageIndex = 0
        Me.Button330.ImageList = Me.img
        Me.Button330.Location = New System.Drawing.Point(341, 3)
        Me.Button330.Margin = New System.Windows.Forms.Padding(0)
        Me.Button330.Name = "Button330"
        Me.Button330.Size = New System.Drawing.Size(29, 22)
        Me.Button330.TabIndex = 9
        Me.Button330.TabStop = False
        Me.Button330.Tag = "10"
        Me.Button330.UseMnemonic = False
        Me.Button330.UseVisualStyleBackColor = False
        '
        'Button331
        '
        Me.Button331.BackColor = System.Drawing.Color.Transparent
        Me.Button331.FlatAppearance.BorderSize = 0
        Me.Button331.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button331.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button331.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button331.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button331.ImageIndex = 0
        Me.Button331.ImageList = Me.img
        Me.Button331.Location = New System.Drawing.Point(313, 3)
        Me.Button331.Margin = New System.Windows.Forms.Padding(0)
        Me.Button331.Name = "Button331"
        Me.Button331.Size = New System.Drawing.Size(29, 22)
        Me.Button331.TabIndex = 8
        Me.Button331.TabStop = False
        Me.Button331.Tag = "9"
        Me.Button331.UseMnemonic = False
        Me.Button331.UseVisualStyleBackColor = False
        '
        'Button332
        '
        Me.Button332.BackColor = System.Drawing.Color.Transparent
        Me.Button332.FlatAppearance.BorderSize = 0
        Me.Button332.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button332.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button332.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button332.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button332.ImageIndex = 0
        Me.Button332.ImageList = Me.img
        Me.Button332.Location = New System.Drawing.Point(285, 3)
        Me.Button332.Margin = New System.Windows.Forms.Padding(0)
        Me.Button332.Name = "Button332"
        Me.Button332.Size = New System.Drawing.Size(29, 22)
        Me.Button332.TabIndex = 7
        Me.Button332.TabStop = False
        Me.Button332.Tag = "8"
        Me.Button332.UseMnemonic = False
        Me.Button332.UseVisualStyleBackColor = False
        '
        'Button333
        '
        Me.Button333.BackColor = System.Drawing.Color.Transparent
        Me.Button333.FlatAppearance.BorderSize = 0
        Me.Button333.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button333.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button333.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button333.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button333.ImageIndex = 0
        Me.Button333.ImageList = Me.img
        Me.Button333.Location = New System.Drawing.Point(257, 3)
        Me.Button333.Margin = New System.Windows.Forms.Padding(0)
        Me.Button333.Name = "Button333"
        Me.Button333.Size = New System.Drawing.Size(29, 22)
        Me.Button333.TabIndex = 6
        Me.Button333.TabStop = False
        Me.Button333.Tag = "7"
        Me.Button333.UseMnemonic = False
        Me.Button333.UseVisualStyleBackColor = False
        '
        'Button334
        '
        Me.Button334.BackColor = System.Drawing.Color.Transparent
        Me.Button334.FlatAppearance.BorderSize = 0
        Me.Button334.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button334.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button334.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button334.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button334.ImageIndex = 0
        Me.Button334.ImageList = Me.img
        Me.Button334.Location = New System.Drawing.Point(229, 3)
        Me.Button334.Margin = New System.Windows.Forms.Padding(0)
        Me.Button334.Name = "Button334"
        Me.Button334.Size = New System.Drawing.Size(29, 22)
        Me.Button334.TabIndex = 5
        Me.Button334.TabStop = False
        Me.Button334.Tag = "6"
        Me.Button334.UseMnemonic = False
        Me.Button334.UseVisualStyleBackColor = False
        '
        'Button335
        '
        Me.Button335.BackColor = System.Drawing.Color.Transparent
        Me.Button335.FlatAppearance.BorderSize = 0
        Me.Button335.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button335.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button335.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button335.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button335.ImageIndex = 0
        Me.Button335.ImageList = Me.img
        Me.Button335.Location = New System.Drawing.Point(201, 3)
        Me.Button335.Margin = New System.Windows.Forms.Padding(0)
        Me.Button335.Name = "Button335"
        Me.Button335.Size = New System.Drawing.Size(29, 22)
        Me.Button335.TabIndex = 4
        Me.Button335.TabStop = False
        Me.Button335.Tag = "5"
        Me.Button335.UseMnemonic = False
        Me.Button335.UseVisualStyleBackColor = False
        '
        'Button336
        '
        Me.Button336.BackColor = System.Drawing.Color.Transparent
        Me.Button336.FlatAppearance.BorderSize = 0
        Me.Button336.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button336.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button336.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button336.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button336.ImageIndex = 0
        Me.Button336.ImageList = Me.img
        Me.Button336.Location = New System.Drawing.Point(173, 3)
        Me.Button336.Margin = New System.Windows.Forms.Padding(0)
        Me.Button336.Name = "Button336"
        Me.Button336.Size = New System.Drawing.Size(29, 22)
        Me.Button336.TabIndex = 3
        Me.Button336.TabStop = False
        Me.Button336.Tag = "4"
        Me.Button336.UseMnemonic = False
        Me.Button336.UseVisualStyleBackColor = False
        '
        'Button337
        '
        Me.Button337.BackColor = System.Drawing.Color.Transparent
        Me.Button337.FlatAppearance.BorderSize = 0
        Me.Button337.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button337.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button337.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button337.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button337.ImageIndex = 0
        Me.Button337.ImageList = Me.img
        Me.Button337.Location = New System.Drawing.Point(145, 3)
        Me.Button337.Margin = New System.Windows.Forms.Padding(0)
        Me.Button337.Name = "Button337"
        Me.Button337.Size = New System.Drawing.Size(29, 22)
        Me.Button337.TabIndex = 2
        Me.Button337.TabStop = False
        Me.Button337.Tag = "3"
        Me.Button337.UseMnemonic = False
        Me.Button337.UseVisualStyleBackColor = False
        '
        'Button338
        '
        Me.Button338.BackColor = System.Drawing.Color.Transparent
        Me.Button338.FlatAppearance.BorderSize = 0
        Me.Button338.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button338.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button338.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button338.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button338.ImageIndex = 0
        Me.Button338.ImageList = Me.img
        Me.Button338.Location = New System.Drawing.Point(117, 3)
        Me.Button338.Margin = New System.Windows.Forms.Padding(0)
        Me.Button338.Name = "Button338"
        Me.Button338.Size = New System.Drawing.Size(29, 22)
        Me.Button338.TabIndex = 1
        Me.Button338.TabStop = False
        Me.Button338.Tag = "2"
        Me.Button338.UseMnemonic = False
        Me.Button338.UseVisualStyleBackColor = False
        '
        'Button339
        '
        Me.Button339.BackColor = System.Drawing.Color.Transparent
        Me.Button339.FlatAppearance.BorderSize = 0
        Me.Button339.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button339.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button339.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button339.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button339.ImageIndex = 0
        Me.Button339.ImageList = Me.img
        Me.Button339.Location = New System.Drawing.Point(89, 3)
        Me.Button339.Margin = New System.Windows.Forms.Padding(0)
        Me.Button339.Name = "Button339"
        Me.Button339.Size = New System.Drawing.Size(29, 22)
        Me.Button339.TabIndex = 0
        Me.Button339.TabStop = False
        Me.Button339.Tag = "1"
        Me.Button339.UseMnemonic = False
        Me.Button339.UseVisualStyleBackColor = False
        '
        'lblNov
        '
        Me.lblNov.AutoSize = True
        Me.lblNov.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNov.Location = New System.Drawing.Point(12, 7)
        Me.lblNov.Name = "lblNov"
        Me.lblNov.Size = New System.Drawing.Size(66, 13)
        Me.lblNov.TabIndex = 0
        Me.lblNov.Text = "November"
        '
        'pnl10
        '
        Me.pnl10.BackColor = System.Drawing.Color.LemonChiffon
        Me.pnl10.Controls.Add(Me.Button278)
        Me.pnl10.Controls.Add(Me.Button279)
        Me.pnl10.Controls.Add(Me.Button280)
        Me.pnl10.Controls.Add(Me.Button281)
        Me.pnl10.Controls.Add(Me.Button282)
        Me.pnl10.Controls.Add(Me.Button283)
        Me.pnl10.Controls.Add(Me.Button284)
        Me.pnl10.Controls.Add(Me.Button285)
        Me.pnl10.Controls.Add(Me.Button286)
        Me.pnl10.Controls.Add(Me.Button287)
        Me.pnl10.Controls.Add(Me.Button288)
        Me.pnl10.Controls.Add(Me.Button289)
        Me.pnl10.Controls.Add(Me.Button290)
        Me.pnl10.Controls.Add(Me.Button291)
        Me.pnl10.Controls.Add(Me.Button292)
        Me.pnl10.Controls.Add(Me.Button293)
        Me.pnl10.Controls.Add(Me.Button294)
        Me.pnl10.Controls.Add(Me.Button295)
        Me.pnl10.Controls.Add(Me.Button296)
        Me.pnl10.Controls.Add(Me.Button297)
        Me.pnl10.Controls.Add(Me.Button298)
        Me.pnl10.Controls.Add(Me.Button299)
        Me.pnl10.Controls.Add(Me.Button300)
        Me.pnl10.Controls.Add(Me.Button301)
        Me.pnl10.Controls.Add(Me.Button302)
        Me.pnl10.Controls.Add(Me.Button303)
        Me.pnl10.Controls.Add(Me.Button304)
        Me.pnl10.Controls.Add(Me.Button305)
        Me.pnl10.Controls.Add(Me.Button306)
        Me.pnl10.Controls.Add(Me.Button307)
        Me.pnl10.Controls.Add(Me.Button308)
        Me.pnl10.Controls.Add(Me.lblOct)
        Me.pnl10.Location = New System.Drawing.Point(0, 274)
        Me.pnl10.Name = "pnl10"
        Me.pnl10.Size = New System.Drawing.Size(978, 27)
        Me.pnl10.TabIndex = 75
        Me.pnl10.Tag = "10"
        '
        'Button278
        '
        Me.Button278.BackColor = System.Drawing.Color.Transparent
        Me.Button278.FlatAppearance.BorderSize = 0
        Me.Button278.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button278.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button278.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button278.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button278.ImageIndex = 0
        Me.Button278.ImageList = Me.img
        Me.Button278.Location = New System.Drawing.Point(929, 3)
        Me.Button278.Margin = New System.Windows.Forms.Padding(0)
        Me.Button278.Name = "Button278"
        Me.Button278.Size = New System.Drawing.Size(29, 22)
        Me.Button278.TabIndex = 87
        Me.Button278.TabStop = False
        Me.Button278.Tag = "31"
        Me.Button278.UseMnemonic = False
        Me.Button278.UseVisualStyleBackColor = False
        '
        'Button279
        '
        Me.Button279.BackColor = System.Drawing.Color.Transparent
        Me.Button279.FlatAppearance.BorderSize = 0
        Me.Button279.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button279.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button279.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button279.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button279.ImageIndex = 0
        Me.Button279.ImageList = Me.img
        Me.Button279.Location = New System.Drawing.Point(901, 3)
        Me.Button279.Margin = New System.Windows.Forms.Padding(0)
        Me.Button279.Name = "Button279"
        Me.Button279.Size = New System.Drawing.Size(29, 22)
        Me.Button279.TabIndex = 86
        Me.Button279.TabStop = False
        Me.Button279.Tag = "30"
        Me.Button279.UseMnemonic = False
        Me.Button279.UseVisualStyleBackColor = False
        '
        'Button280
        '
        Me.Button280.BackColor = System.Drawing.Color.Transparent
        Me.Button280.FlatAppearance.BorderSize = 0
        Me.Button280.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button280.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button280.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button280.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button280.ImageIndex = 0
        Me.Button280.ImageList = Me.img
        Me.Button280.Location = New System.Drawing.Point(873, 3)
        Me.Button280.Margin = New System.Windows.Forms.Padding(0)
        Me.Button280.Name = "Button280"
        Me.Button280.Size = New System.Drawing.Size(29, 22)
        Me.Button280.TabIndex = 85
        Me.Button280.TabStop = False
        Me.Button280.Tag = "29"
        Me.Button280.UseMnemonic = False
        Me.Button280.UseVisualStyleBackColor = False
        '
        'Button281
        '
        Me.Button281.BackColor = System.Drawing.Color.Transparent
        Me.Button281.FlatAppearance.BorderSize = 0
        Me.Button281.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button281.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
    End Sub
End Class
