Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'Button182
        '
        Me.Button182.Size = New System.Drawing.Size(29, 22)
        Me.Button182.TabIndex = 2
        Me.Button182.TabStop = False
        Me.Button182.Tag = "3"
        Me.Button182.UseMnemonic = False
        Me.Button182.UseVisualStyleBackColor = False
        '
        'Button183
        '
        Me.Button183.BackColor = System.Drawing.Color.Transparent
        Me.Button183.FlatAppearance.BorderSize = 0
        Me.Button183.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button183.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button183.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button183.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button183.ImageIndex = 0
        Me.Button183.ImageList = Me.img
        Me.Button183.Location = New System.Drawing.Point(117, 3)
        Me.Button183.Margin = New System.Windows.Forms.Padding(0)
        Me.Button183.Name = "Button183"
        Me.Button183.Size = New System.Drawing.Size(29, 22)
        Me.Button183.TabIndex = 1
        Me.Button183.TabStop = False
        Me.Button183.Tag = "2"
        Me.Button183.UseMnemonic = False
        Me.Button183.UseVisualStyleBackColor = False
        '
        'Button184
        '
        Me.Button184.BackColor = System.Drawing.Color.Transparent
        Me.Button184.FlatAppearance.BorderSize = 0
        Me.Button184.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button184.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button184.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button184.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button184.ImageIndex = 0
        Me.Button184.ImageList = Me.img
        Me.Button184.Location = New System.Drawing.Point(89, 3)
        Me.Button184.Margin = New System.Windows.Forms.Padding(0)
        Me.Button184.Name = "Button184"
        Me.Button184.Size = New System.Drawing.Size(29, 22)
        Me.Button184.TabIndex = 0
        Me.Button184.TabStop = False
        Me.Button184.Tag = "1"
        Me.Button184.UseMnemonic = False
        Me.Button184.UseVisualStyleBackColor = False
        '
        'lblJun
        '
        Me.lblJun.AutoSize = True
        Me.lblJun.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJun.Location = New System.Drawing.Point(12, 7)
        Me.lblJun.Name = "lblJun"
        Me.lblJun.Size = New System.Drawing.Size(33, 13)
        Me.lblJun.TabIndex = 0
        Me.lblJun.Text = "June"
        '
        'pnl5
        '
        Me.pnl5.BackColor = System.Drawing.Color.LightSteelBlue
        Me.pnl5.Controls.Add(Me.Button123)
        Me.pnl5.Controls.Add(Me.Button124)
        Me.pnl5.Controls.Add(Me.Button125)
        Me.pnl5.Controls.Add(Me.Button126)
        Me.pnl5.Controls.Add(Me.Button127)
        Me.pnl5.Controls.Add(Me.Button128)
        Me.pnl5.Controls.Add(Me.Button129)
        Me.pnl5.Controls.Add(Me.Button130)
        Me.pnl5.Controls.Add(Me.Button131)
        Me.pnl5.Controls.Add(Me.Button132)
        Me.pnl5.Controls.Add(Me.Button133)
        Me.pnl5.Controls.Add(Me.Button134)
        Me.pnl5.Controls.Add(Me.Button135)
        Me.pnl5.Controls.Add(Me.Button136)
        Me.pnl5.Controls.Add(Me.Button137)
        Me.pnl5.Controls.Add(Me.Button138)
        Me.pnl5.Controls.Add(Me.Button139)
        Me.pnl5.Controls.Add(Me.Button140)
        Me.pnl5.Controls.Add(Me.Button141)
        Me.pnl5.Controls.Add(Me.Button142)
        Me.pnl5.Controls.Add(Me.Button143)
        Me.pnl5.Controls.Add(Me.Button144)
        Me.pnl5.Controls.Add(Me.Button145)
        Me.pnl5.Controls.Add(Me.Button146)
        Me.pnl5.Controls.Add(Me.Button147)
        Me.pnl5.Controls.Add(Me.Button148)
        Me.pnl5.Controls.Add(Me.Button149)
        Me.pnl5.Controls.Add(Me.Button150)
        Me.pnl5.Controls.Add(Me.Button151)
        Me.pnl5.Controls.Add(Me.Button152)
        Me.pnl5.Controls.Add(Me.Button153)
        Me.pnl5.Controls.Add(Me.lblMay)
        Me.pnl5.Location = New System.Drawing.Point(0, 139)
        Me.pnl5.Name = "pnl5"
        Me.pnl5.Size = New System.Drawing.Size(978, 27)
        Me.pnl5.TabIndex = 70
        Me.pnl5.Tag = "5"
        '
        'Button123
        '
        Me.Button123.BackColor = System.Drawing.Color.Transparent
        Me.Button123.FlatAppearance.BorderSize = 0
        Me.Button123.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button123.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button123.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button123.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button123.ImageIndex = 0
        Me.Button123.ImageList = Me.img
        Me.Button123.Location = New System.Drawing.Point(929, 3)
        Me.Button123.Margin = New System.Windows.Forms.Padding(0)
        Me.Button123.Name = "Button123"
        Me.Button123.Size = New System.Drawing.Size(29, 22)
        Me.Button123.TabIndex = 87
        Me.Button123.TabStop = False
        Me.Button123.Tag = "31"
        Me.Button123.UseMnemonic = False
        Me.Button123.UseVisualStyleBackColor = False
        '
        'Button124
        '
        Me.Button124.BackColor = System.Drawing.Color.Transparent
        Me.Button124.FlatAppearance.BorderSize = 0
        Me.Button124.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button124.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button124.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button124.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button124.ImageIndex = 0
        Me.Button124.ImageList = Me.img
        Me.Button124.Location = New System.Drawing.Point(901, 3)
        Me.Button124.Margin = New System.Windows.Forms.Padding(0)
        Me.Button124.Name = "Button124"
        Me.Button124.Size = New System.Drawing.Size(29, 22)
        Me.Button124.TabIndex = 86
        Me.Button124.TabStop = False
        Me.Button124.Tag = "30"
        Me.Button124.UseMnemonic = False
        Me.Button124.UseVisualStyleBackColor = False
        '
        'Button125
        '
        Me.Button125.BackColor = System.Drawing.Color.Transparent
        Me.Button125.FlatAppearance.BorderSize = 0
        Me.Button125.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button125.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button125.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button125.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button125.ImageIndex = 0
        Me.Button125.ImageList = Me.img
        Me.Button125.Location = New System.Drawing.Point(873, 3)
        Me.Button125.Margin = New System.Windows.Forms.Padding(0)
        Me.Button125.Name = "Button125"
        Me.Button125.Size = New System.Drawing.Size(29, 22)
        Me.Button125.TabIndex = 85
        Me.Button125.TabStop = False
        Me.Button125.Tag = "29"
        Me.Button125.UseMnemonic = False
        Me.Button125.UseVisualStyleBackColor = False
        '
        'Button126
        '
        Me.Button126.BackColor = System.Drawing.Color.Transparent
        Me.Button126.FlatAppearance.BorderSize = 0
        Me.Button126.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button126.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button126.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button126.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button126.ImageIndex = 0
        Me.Button126.ImageList = Me.img
        Me.Button126.Location = New System.Drawing.Point(845, 3)
        Me.Button126.Margin = New System.Windows.Forms.Padding(0)
        Me.Button126.Name = "Button126"
        Me.Button126.Size = New System.Drawing.Size(29, 22)
        Me.Button126.TabIndex = 84
        Me.Button126.TabStop = False
        Me.Button126.Tag = "28"
        Me.Button126.UseMnemonic = False
        Me.Button126.UseVisualStyleBackColor = False
        '
        'Button127
        '
        Me.Button127.BackColor = System.Drawing.Color.Transparent
        Me.Button127.FlatAppearance.BorderSize = 0
        Me.Button127.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button127.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button127.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button127.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button127.ImageIndex = 0
        Me.Button127.ImageList = Me.img
        Me.Button127.Location = New System.Drawing.Point(817, 3)
        Me.Button127.Margin = New System.Windows.Forms.Padding(0)
        Me.Button127.Name = "Button127"
        Me.Button127.Size = New System.Drawing.Size(29, 22)
        Me.Button127.TabIndex = 83
        Me.Button127.TabStop = False
        Me.Button127.Tag = "27"
        Me.Button127.UseMnemonic = False
        Me.Button127.UseVisualStyleBackColor = False
        '
        'Button128
        '
        Me.Button128.BackColor = System.Drawing.Color.Transparent
        Me.Button128.FlatAppearance.BorderSize = 0
        Me.Button128.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button128.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button128.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button128.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button128.ImageIndex = 0
        Me.Button128.ImageList = Me.img
        Me.Button128.Location = New System.Drawing.Point(789, 3)
        Me.Button128.Margin = New System.Windows.Forms.Padding(0)
        Me.Button128.Name = "Button128"
        Me.Button128.Size = New System.Drawing.Size(29, 22)
        Me.Button128.TabIndex = 82
        Me.Button128.TabStop = False
        Me.Button128.Tag = "26"
        Me.Button128.UseMnemonic = False
        Me.Button128.UseVisualStyleBackColor = False
        '
        'Button129
        '
        Me.Button129.BackColor = System.Drawing.Color.Transparent
        Me.Button129.FlatAppearance.BorderSize = 0
        Me.Button129.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button129.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button129.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button129.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button129.ImageIndex = 0
        Me.Button129.ImageList = Me.img
        Me.Button129.Location = New System.Drawing.Point(761, 3)
        Me.Button129.Margin = New System.Windows.Forms.Padding(0)
        Me.Button129.Name = "Button129"
        Me.Button129.Size = New System.Drawing.Size(29, 22)
        Me.Button129.TabIndex = 81
        Me.Button129.TabStop = False
        Me.Button129.Tag = "25"
        Me.Button129.UseMnemonic = False
        Me.Button129.UseVisualStyleBackColor = False
        '
        'Button130
        '
        Me.Button130.BackColor = System.Drawing.Color.Transparent
        Me.Button130.FlatAppearance.BorderSize = 0
        Me.Button130.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button130.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button130.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button130.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button130.ImageIndex = 0
        Me.Button130.ImageList = Me.img
        Me.Button130.Location = New System.Drawing.Point(733, 3)
        Me.Button130.Margin = New System.Windows.Forms.Padding(0)
        Me.Button130.Name = "Button130"
        Me.Button130.Size = New System.Drawing.Size(29, 22)
        Me.Button130.TabIndex = 80
        Me.Button130.TabStop = False
        Me.Button130.Tag = "24"
        Me.Button130.UseMnemonic = False
        Me.Button130.UseVisualStyleBackColor = False
        '
        'Button131
        '
        Me.Button131.BackColor = System.Drawing.Color.Transparent
        Me.Button131.FlatAppearance.BorderSize = 0
        Me.Button131.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button131.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button131.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button131.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button131.ImageIndex = 0
        Me.Button131.ImageList = Me.img
        Me.Button131.Location = New System.Drawing.Point(705, 3)
        Me.Button131.Margin = New System.Windows.Forms.Padding(0)
        Me.Button131.Name = "Button131"
        Me.Button131.Size = New System.Drawing.Size(29, 22)
        Me.Button131.TabIndex = 79
        Me.Button131.TabStop = False
        Me.Button131.Tag = "23"
        Me.Button131.UseMnemonic = False
        Me.Button131.UseVisualStyleBackColor = False
        '
        'Button132
        '
        Me.Button132.BackColor = System.Drawing.Color.Transparent
        Me.Button132.FlatAppearance.BorderSize = 0
        Me.Button132.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button132.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button132.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button132.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button132.ImageIndex = 0
        Me.Button132.ImageList = Me.img
        Me.Button132.Location = New System.Drawing.Point(677, 3)
        Me.Button132.Margin = New System.Windows.Forms.Padding(0)
        Me.Button132.Name = "Button132"
        Me.Button132.Size = New System.Drawing.Size(29, 22)
        Me.Button132.TabIndex = 78
        Me.Button132.TabStop = False
        Me.Button132.Tag = "22"
        Me.Button132.UseMnemonic = False
        Me.Button132.UseVisualStyleBackColor = False
        '
        'Button133
        '
        Me.Button133.BackColor = System.Drawing.Color.Transparent
        Me.Button133.FlatAppearance.BorderSize = 0
        Me.Button133.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button133.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button133.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button133.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button133.ImageIndex = 0
        Me.Button133.ImageList = Me.img
        Me.Button133.Location = New System.Drawing.Point(649, 3)
        Me.Button133.Margin = New System.Windows.Forms.Padding(0)
        Me.Button133.Name = "Button133"
        Me.Button133.Size = New System.Drawing.Size(29, 22)
        Me.Button133.TabIndex = 77
        Me.Button133.TabStop = False
        Me.Button133.Tag = "21"
        Me.Button133.UseMnemonic = False
        Me.Button133.UseVisualStyleBackColor = False
        '
        'Button134
        '
        Me.Button134.BackColor = System.Drawing.Color.Transparent
        Me.Button134.FlatAppearance.BorderSize = 0
        Me.Button134.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button134.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button134.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button134.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button134.ImageIndex = 0
        Me.Button134.ImageList = Me.img
        Me.Button134.Location = New System.Drawing.Point(621, 3)
        Me.Button134.Margin = New System.Windows.Forms.Padding(0)
        Me.Button134.Name = "Button134"
        Me.Button134.Size = New System.Drawing.Size(29, 22)
        Me.Button134.TabIndex = 76
        Me.Button134.TabStop = False
        Me.Button134.Tag = "20"
        Me.Button134.UseMnemonic = False
        Me.Button134.UseVisualStyleBackColor = False
        '
        'Button135
        '
        Me.Button135.BackColor = System.Drawing.Color.Transparent
        Me.Button135.FlatAppearance.BorderSize = 0
        Me.Button135.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button135.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button135.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button135.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button135.ImageIndex = 0
        Me.Button135.ImageList = Me.img
        Me.Button135.Location = New System.Drawing.Point(593, 3)
        Me.Button135.Margin = New System.Windows.Forms.Padding(0)
        Me.Button135.Name = "Button135"
        Me.Button135.Size = New System.Drawing.Size(29, 22)
        Me.Button135.TabIndex = 75
        Me.Button135.TabStop = False
        Me.Button135.Tag = "19"
        Me.Button135.UseMnemonic = False
        Me.Button135.UseVisualStyleBackColor = False
        '
        'Button136
        '
        Me.Button136.BackColor = System.Drawing.Color.Transparent
        Me.Button136.FlatAppearance.BorderSize = 0
        Me.Button136.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button136.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button136.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button136.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button136.ImageIndex = 0
        Me.Button136.ImageList = Me.img
        Me.Button136.Location = New System.Drawing.Point(565, 3)
        Me.Button136.Margin = New System.Windows.Forms.Padding(0)
        Me.Button136.Name = "Button136"
        Me.Button136.Size = New System.Drawing.Size(29, 22)
        Me.Button136.TabIndex = 74
        Me.Button136.TabStop = False
        Me.Button136.Tag = "18"
        Me.Button136.UseMnemonic = False
        Me.Button136.UseVisualStyleBackColor = False
        '
        'Button137
        '
        Me.Button137.BackColor = System.Drawing.Color.Transparent
        Me.Button137.FlatAppearance.BorderSize = 0
        Me.Button137.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button137.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button137.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button137.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button137.ImageIndex = 0
        Me.Button137.ImageList = Me.img
        Me.Button137.Location = New System.Drawing.Point(537, 3)
        Me.Button137.Margin = New System.Windows.Forms.Padding(0)
        Me.Button137.Name = "Button137"
        Me.Button137.Size = New System.Drawing.Size(29, 22)
        Me.Button137.TabIndex = 73
        Me.Button137.TabStop = False
        Me.Button137.Tag = "17"
        Me.Button137.UseMnemonic = False
        Me.Button137.UseVisualStyleBackColor = False
        '
        'Button138
        '
        Me.Button138.BackColor = System.Drawing.Color.Transparent
        Me.Button138.FlatAppearance.BorderSize = 0
        Me.Button138.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button138.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button138.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button138.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button138.ImageIndex = 0
        Me.Button138.ImageList = Me.img
        Me.Button138.Location = New System.Drawing.Point(509, 3)
        Me.Button138.Margin = New System.Windows.Forms.Padding(0)
        Me.Button138.Name = "Button138"
        Me.Button138.Size = New System.Drawing.Size(29, 22)
        Me.Button138.TabIndex = 72
        Me.Button138.TabStop = False
        Me.Button138.Tag = "16"
        Me.Button138.UseMnemonic = False
        Me.Button138.UseVisualStyleBackColor = False
        '
        'Button139
        '
        Me.Button139.BackColor = System.Drawing.Color.Transparent
        Me.Button139.FlatAppearance.BorderSize = 0
        Me.Button139.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button139.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button139.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button139.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button139.ImageIndex = 0
        Me.Button139.ImageList = Me.img
        Me.Button139.Location = New System.Drawing.Point(481, 3)
        Me.Button139.Margin = New System.Windows.Forms.Padding(0)
        Me.Button139.Name = "Button139"
        Me.Button139.Size = New System.Drawing.Size(29, 22)
        Me.Button139.TabIndex = 71
        Me.Button139.TabStop = False
        Me.Button139.Tag = "15"
        Me.Button139.UseMnemonic = False
        Me.Button139.UseVisualStyleBackColor = False
        '
        'Button140
        '
        Me.Button140.BackColor = System.Drawing.Color.Transparent
        Me.Button140.FlatAppearance.BorderSize = 0
        Me.Button140.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button140.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button140.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button140.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button140.ImageIndex = 0
        Me.Button140.ImageList = Me.img
        Me.Button140.Location = New System.Drawing.Point(453, 3)
        Me.Button140.Margin = New System.Windows.Forms.Padding(0)
        Me.Button140.Name = "Button140"
        Me.Button140.Size = New System.Drawing.Size(29, 22)
        Me.Button140.TabIndex = 70
        Me.Button140.TabStop = False
        Me.Button140.Tag = "14"
        Me.Button140.UseMnemonic = False
        Me.Button140.UseVisualStyleBackColor = False
        '
        'Button141
        '
        Me.Button141.BackColor = System.Drawing.Color.Transparent
        Me.Button141.FlatAppearance.BorderSize = 0
        Me.Button141.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button141.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button141.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button141.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button141.ImageIndex = 0
        Me.Button141.ImageList = Me.img
        Me.Button141.Location = New System.Drawing.Point(425, 3)
        Me.Button141.Margin = New System.Windows.Forms.Padding(0)
        Me.Button141.Name = "Button141"
        Me.Button141.Size = New System.Drawing.Size(29, 22)
        Me.Button141.TabIndex = 3
        Me.Button141.TabStop = False
        Me.Button141.Tag = "13"
        Me.Button141.UseMnemonic = False
        Me.Button141.UseVisualStyleBackColor = False
        '
        'Button142
        '
        Me.Button142.BackColor = System.Drawing.Color.Transparent
        Me.Button142.FlatAppearance.BorderSize = 0
        Me.Button142.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button142.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button142.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button142.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button142.ImageIndex = 0
        Me.Button142.ImageList = Me.img
        Me.Button142.Location = New System.Drawing.Point(397, 3)
        Me.Button142.Margin = New System.Windows.Forms.Padding(0)
        Me.Button142.Name = "Button142"
        Me.Button142.Size = New System.Drawing.Size(29, 22)
        Me.Button142.TabIndex = 69
        Me.Button142.TabStop = False
        Me.Button142.Tag = "12"
        Me.Button142.UseMnemonic = False
        Me.Button142.UseVisualStyleBackColor = False
        '
        'Button143
        '
        Me.Button143.BackColor = System.Drawing.Color.Transparent
        Me.Button143.FlatAppearance.BorderSize = 0
        Me.Button143.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button143.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button143.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button143.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button143.ImageIndex = 0
        Me.Button143.ImageList = Me.img
        Me.Button143.Location = New System.Drawing.Point(369, 3)
        Me.Button143.Margin = New System.Windows.Forms.Padding(0)
        Me.Button143.Name = "Button143"
        Me.Button143.Size = New System.Drawing.Size(29, 22)
        Me.Button143.TabIndex = 68
        Me.Button143.TabStop = False
        Me.Button143.Tag = "11"
        Me.Button143.UseMnemonic = False
        Me.Button143.UseVisualStyleBackColor = False
        '
        'Button144
        '
        Me.Button144.BackColor = System.Drawing.Color.Transparent
        Me.Button144.FlatAppearance.BorderSize = 0
        Me.Button144.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button144.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button144.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button144.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button144.ImageIndex = 0
        Me.Button144.ImageList = Me.img
        Me.Button144.Location = New System.Drawing.Point(341, 3)
        Me.Button144.Margin = New System.Windows.Forms.Padding(0)
        Me.Button144.Name = "Button144"
        Me.Button144.Size = New System.Drawing.Size(29, 22)
        Me.Button144.TabIndex = 9
        Me.Button144.TabStop = False
        Me.Button144.Tag = "10"
        Me.Button144.UseMnemonic = False
        Me.Button144.UseVisualStyleBackColor = False
        '
        'Button145
        '
        Me.Button145.BackColor = System.Drawing.Color.Transparent
        Me.Button145.FlatAppearance.BorderSize = 0
        Me.Button145.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button145.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button145.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button145.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button145.ImageIndex = 0
        Me.Button145.ImageList = Me.img
        Me.Button145.Location = New System.Drawing.Point(313, 3)
        Me.Button145.Margin = New System.Windows.Forms.Padding(0)
        Me.Button145.Name = "Button145"
        Me.Button145.Size = New System.Drawing.Size(29, 22)
        Me.Button145.TabIndex = 8
        Me.Button145.TabStop = False
        Me.Button145.Tag = "9"
        Me.Button145.UseMnemonic = False
        Me.Button145.UseVisualStyleBackColor = False
        '
        'Button146
        '
        Me.Button146.BackColor = System.Drawing.Color.Transparent
        Me.Button146.FlatAppearance.BorderSize = 0
        Me.Button146.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button146.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button146.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button146.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button146.ImageIndex = 0
        Me.Button146.ImageList = Me.img
        Me.Button146.Location = New System.Drawing.Point(285, 3)
        Me.Button146.Margin = New System.Windows.Forms.Padding(0)
        Me.Button146.Name = "Button146"
        Me.Button146.Size = New System.Drawing.Size(29, 22)
        Me.Button146.TabIndex = 7
        Me.Button146.TabStop = False
        Me.Button146.Tag = "8"
        Me.Button146.UseMnemonic = False
        Me.Button146.UseVisualStyleBackColor = False
        '
        'Button147
        '
        Me.Button147.BackColor = System.Drawing.Color.Transparent
        Me.Button147.FlatAppearance.BorderSize = 0
        Me.Button147.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button147.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button147.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button147.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button147.ImageIndex = 0
        Me.Button147.ImageList = Me.img
        Me.Button147.Location = New System.Drawing.Point(257, 3)
        Me.Button147.Margin = New System.Windows.Forms.Padding(0)
        Me.Button147.Name = "Button147"
        Me.Button147.Size = New System.Drawing.Size(29, 22)
        Me.Button147.TabIndex = 6
        Me.Button147.TabStop = False
        Me.Button147.Tag = "7"
        Me.Button147.UseMnemonic = False
        Me.Button147.UseVisualStyleBackColor = False
        '
        'Button148
        '
        Me.Button148.BackColor = System.Drawing.Color.Transparent
        Me.Button148.FlatAppearance.BorderSize = 0
        Me.Button148.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button148.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button148.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button148.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button148.ImageIndex = 0
        Me.Button148.ImageList = Me.img
        Me.Button148.Location = New System.Drawing.Point(229, 3)
        Me.Button148.Margin = New System.Windows.Forms.Padding(0)
        Me.Button148.Name = "Button148"
        Me.Button148.Size = New System.Drawing.Size(29, 22)
        Me.Button148.TabIndex = 5
        Me.Button148.TabStop = False
        Me.Button148.Tag = "6"
        Me.Button148.UseMnemonic = False
        Me.Button148.UseVisualStyleBackColor = False
        '
        'Button149
        '
        Me.Button149.BackColor = System.Drawing.Color.Transparent
        Me.Button149.FlatAppearance.BorderSize = 0
        Me.Button149.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button149.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button149.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button149.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button149.ImageIndex = 0
        Me.Button149.ImageList = Me.img
        Me.Button149.Location = New System.Drawing.Point(201, 3)
        Me.Button149.Margin = New System.Windows.Forms.Padding(0)
        Me.Button149.Name = "Button149"
        Me.Button149.Size = New System.Drawing.Size(29, 22)
        Me.Button149.TabIndex = 4
        Me.Button149.TabStop = False
        Me.Button149.Tag = "5"
        Me.Button149.UseMnemonic = False
        Me.Button149.UseVisualStyleBackColor = False
        '
        'Button150
        '
        Me.Button150.BackColor = System.Drawing.Color.Transparent
        Me.Button150.FlatAppearance.BorderSize = 0
        Me.Button150.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button150.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button150.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button150.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button150.ImageIndex = 0
        Me.Button150.ImageList = Me.img
        Me.Button150.Location = New System.Drawing.Point(173, 3)
        Me.Button150.Margin = New System.Windows.Forms.Padding(0)
        Me.Button150.Name = "Button150"
        Me.Button150.Size = New System.Drawing.Size(29, 22)
        Me.Button150.TabIndex = 3
        Me.Button150.TabStop = False
        Me.Button150.Tag = "4"
        Me.Button150.UseMnemonic = False
        Me.Button150.UseVisualStyleBackColor = False
        '
        'Button151
        '
        Me.Button151.BackColor = System.Drawing.Color.Transparent
        Me.Button151.FlatAppearance.BorderSize = 0
        Me.Button151.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button151.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button151.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button151.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button151.ImageIndex = 0
        Me.Button151.ImageList = Me.img
        Me.Button151.Location = New System.Drawing.Point(145, 3)
        Me.Button151.Margin = New System.Windows.Forms.Padding(0)
        Me.Button151.Name = "Button151"
        Me.Button151.Size = New System.Drawing.Size(29, 22)
        Me.Button151.TabIndex = 2
        Me.Button151.TabStop = False
        Me.Button151.Tag = "3"
        Me.Button151.UseMnemonic = False
        Me.Button151.UseVisualStyleBackColor = False
        '
        'Button152
        '
        Me.Button152.BackColor = System.Drawing.Color.Transparent
        Me.Button152.FlatAppearance.BorderSize = 0
        Me.Button152.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button152.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button152.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button152.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button152.ImageIndex = 0
        Me.Button152.ImageList = Me.img
        Me.Button152.Location = New System.Drawing.Point(117, 3)
        Me.Button152.Margin = New System.Windows.Forms.Padding(0)
        Me.Button152.Name = "Button152"
        Me.Button152.Size = New System.Drawing.Size(29, 22)
        Me.Button152.TabIndex = 1
        Me.Button152.TabStop = False
        Me.Button152.Tag = "2"
        Me.Button152.UseMnemonic = False
        Me.Button152.UseVisualStyleBackColor = False
        '
        'Button153
        '
        Me.Button153.BackColor = System.Drawing.Color.Transparent
        Me.Button153.FlatAppearance.BorderSize = 0
        Me.Button153.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button153.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button153.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button153.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button153.ImageIndex = 0
        Me.Button153.ImageList = Me.img
        Me.Button153.Location = New System.Drawing.Point(89, 3)
        Me.Button153.Margin = New System.Windows.Forms.Padding(0)
        Me.Button153.Name = "Button153"
        Me.Button153.Size = New System.Drawing.Size(29, 22)
        Me.Button153.TabIndex = 0
        Me.Button153.TabStop = False
        Me.Button153.Tag = "1"
        Me.Button153.UseMnemonic = False
        Me.Button153.UseVisualStyleBackColor = False
        '
        'lblMay
        '
        Me.lblMay.AutoSize = True
        Me.lblMay.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMay.Location = New System.Drawing.Point(12, 7)
        Me.lblMay.Name = "lblMay"
        Me.lblMay.Size = New System.Drawing.Size(30, 13)
        Me.lblMay.TabIndex = 0
        Me.lblMay.Text = "May"
        '
        'pnl4
        '
        Me.pnl4.BackColor = System.Drawing.Color.LemonChiffon
        Me.pnl4.Controls.Add(Me.Button93)
        Me.pnl4.Controls.Add(Me.Button94)
        Me.pnl4.Controls.Add(Me.Button95)
        Me.pnl4.Controls.Add(Me.Button96)
        Me.pnl4.Controls.Add(Me.Button97)
        Me.pnl4.Controls.Add(Me.Button98)
        Me.pnl4.Controls.Add(Me.Button99)
        Me.pnl4.Controls.Add(Me.Button100)
        Me.pnl4.Controls.Add(Me.Button101)
        Me.pnl4.Controls.Add(Me.Button102)
        Me.pnl4.Controls.Add(Me.Button103)
        Me.pnl4.Controls.Add(Me.Button104)
        Me.pnl4.Controls.Add(Me.Button105)
        Me.pnl4.Controls.Add(Me.Button106)
        Me.pnl4.Controls.Add(Me.Button107)
        Me.pnl4.Controls.Add(Me.Button108)
        Me.pnl4.Controls.Add(Me.Button109)
        Me.pnl4.Controls.Add(Me.Button110)
        Me.pnl4.Controls.Add(Me.Button111)
        Me.pnl4.Controls.Add(Me.Button112)
        Me.pnl4.Controls.Add(Me.Button113)
        Me.pnl4.Controls.Add(Me.Button114)
        Me.pnl4.Controls.Add(Me.Button115)
        Me.pnl4.Controls.Add(Me.Button116)
        Me.pnl4.Controls.Add(Me.Button117)
        Me.pnl4.Controls.Add(Me.Button118)
        Me.pnl4.Controls.Add(Me.Button119)
        Me.pnl4.Controls.Add(Me.Button120)
        Me.pnl4.Controls.Add(Me.Button121)
        Me.pnl4.Controls.Add(Me.Button122)
        Me.pnl4.Controls.Add(Me.lblApr)
        Me.pnl4.Location = New System.Drawing.Point(0, 112)
        Me.pnl4.Name = "pnl4"
        Me.pnl4.Size = New System.Drawing.Size(978, 27)
        Me.pnl4.TabIndex = 69
        Me.pnl4.Tag = "4"
        '
        'Button93
        '
        Me.Button93.BackColor = System.Drawing.Color.Transparent
        Me.Button93.FlatAppearance.BorderSize = 0
        Me.Button93.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button93.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button93.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button93.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button93.ImageIndex = 0
        Me.Button93.ImageList = Me.img
        Me.Button93.Location = New System.Drawing.Point(901, 3)
        Me.Button93.Margin = New System.Windows.Forms.Padding(0)
        Me.Button93.Name = "Button93"
        Me.Button93.Size = New System.Drawing.Size(29, 22)
        Me.Button93.TabIndex = 86
        Me.Button93.TabStop = False
        Me.Button93.Tag = "30"
        Me.Button93.UseMnemonic = False
        Me.Button93.UseVisualStyleBackColor = False
        '
        'Button94
        '
        Me.Button94.BackColor = System.Drawing.Color.Transparent
        Me.Button94.FlatAppearance.BorderSize = 0
        Me.Button94.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button94.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button94.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button94.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button94.ImageIndex = 0
        Me.Button94.ImageList = Me.img
        Me.Button94.Location = New System.Drawing.Point(873, 3)
        Me.Button94.Margin = New System.Windows.Forms.Padding(0)
        Me.Button94.Name = "Button94"
        Me.Button94.Size = New System.Drawing.Size(29, 22)
        Me.Button94.TabIndex = 85
        Me.Button94.TabStop = False
        Me.Button94.Tag = "29"
        Me.Button94.UseMnemonic = False
        Me.Button94.UseVisualStyleBackColor = False
        '
        'Button95
        '
        Me.Button95.BackColor = System.Drawing.Color.Transparent
        Me.Button95.FlatAppearance.BorderSize = 0
        Me.Button95.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button95.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button95.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button95.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button95.ImageIndex = 0
        Me.Button95.ImageList = Me.img
        Me.Button95.Location = New System.Drawing.Point(845, 3)
        Me.Button95.Margin = New System.Windows.Forms.Padding(0)
        Me.Button95.Name = "Button95"
        Me.Button95.Size = New System.Drawing.Size(29, 22)
        Me.Button95.TabIndex = 84
        Me.Button95.TabStop = False
        Me.Button95.Tag = "28"
        Me.Button95.UseMnemonic = False
        Me.Button95.UseVisualStyleBackColor = False
        '
        'Button96
        '
        Me.Button96.BackColor = System.Drawing.Color.Transparent
        Me.Button96.FlatAppearance.BorderSize = 0
        Me.Button96.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button96.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button96.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button96.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button96.ImageIndex = 0
        Me.Button96.ImageList = Me.img
        Me.Button96.Location = New System.Drawing.Point(817, 3)
        Me.Button96.Margin = New System.Windows.Forms.Padding(0)
        Me.Button96.Name = "Button96"
        Me.Button96.Size = New System.Drawing.Size(29, 22)
        Me.Button96.TabIndex = 83
        Me.Button96.TabStop = False
        Me.Button96.Tag = "27"
        Me.Button96.UseMnemonic = False
        Me.Button96.UseVisualStyleBackColor = False
        '
        'Button97
        '
        Me.Button97.BackColor = System.Drawing.Color.Transparent
        Me.Button97.FlatAppearance.BorderSize = 0
        Me.Button97.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button97.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button97.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button97.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button97.ImageIndex = 0
        Me.Button97.ImageList = Me.img
        Me.Button97.Location = New System.Drawing.Point(789, 3)
        Me.Button97.Margin = New System.Windows.Forms.Padding(0)
        Me.Button97.Name = "Button97"
        Me.Button97.Size = New System.Drawing.Size(29, 22)
        Me.Button97.TabIndex = 82
        Me.Button97.TabStop = False
        Me.Button97.Tag = "26"
        Me.Button97.UseMnemonic = False
        Me.Button97.UseVisualStyleBackColor = False
        '
        'Button98
        '
        Me.Button98.BackColor = System.Drawing.Color.Transparent
        Me.Button98.FlatAppearance.BorderSize = 0
        Me.Button98.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button98.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button98.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button98.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button98.ImageIndex = 0
        Me.Button98.ImageList = Me.img
        Me.Button98.Location = New System.Drawing.Point(761, 3)
        Me.Button98.Margin = New System.Windows.Forms.Padding(0)
        Me.Button98.Name = "Button98"
        Me.Button98.Size = New System.Drawing.Size(29, 22)
        Me.Button98.TabIndex = 81
        Me.Button98.TabStop = False
        Me.Button98.Tag = "25"
        Me.Button98.UseMnemonic = False
        Me.Button98.UseVisualStyleBackColor = False
        '
        'Button99
        '
        Me.Button99.BackColor = System.Drawing.Color.Transparent
        Me.Button99.FlatAppearance.BorderSize = 0
        Me.Button99.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button99.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button99.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button99.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button99.ImageIndex = 0
        Me.Button99.ImageList = Me.img
        Me.Button99.Location = New System.Drawing.Point(733, 3)
        Me.Button99.Margin = New System.Windows.Forms.Padding(0)
        Me.Button99.Name = "Button99"
        Me.Button99.Size = New System.Drawing.Size(29, 22)
        Me.Button99.TabIndex = 80
        Me.Button99.TabStop = False
        Me.Button99.Tag = "24"
        Me.Button99.UseMnemonic = False
        Me.Button99.UseVisualStyleBackColor = False
        '
        'Button100
        '
        Me.Button100.BackColor = System.Drawing.Color.Transparent
        Me.Button100.FlatAppearance.BorderSize = 0
        Me.Button100.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button100.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button100.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button100.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button100.ImageIndex = 0
        Me.Button100.ImageList = Me.img
        Me.Button100.Location = New System.Drawing.Point(705, 3)
        Me.Button100.Margin = New System.Windows.Forms.Padding(0)
        Me.Button100.Name = "Button100"
        Me.Button100.Size = New System.Drawing.Size(29, 22)
        Me.Button100.TabIndex = 79
        Me.Button100.TabStop = False
        Me.Button100.Tag = "23"
        Me.Button100.UseMnemonic = False
        Me.Button100.UseVisualStyleBackColor = False
        '
        'Button101
        '
        Me.Button101.BackColor = System.Drawing.Color.Transparent
        Me.Button101.FlatAppearance.BorderSize = 0
        Me.Button101.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button101.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button101.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button101.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button101.ImageIndex = 0
        Me.Button101.ImageList = Me.img
        Me.Button101.Location = New System.Drawing.Point(677, 3)
        Me.Button101.Margin = New System.Windows.Forms.Padding(0)
        Me.Button101.Name = "Button101"
        Me.Button101.Size = New System.Drawing.Size(29, 22)
        Me.Button101.TabIndex = 78
        Me.Button101.TabStop = False
        Me.Button101.Tag = "22"
        Me.Button101.UseMnemonic = False
        Me.Button101.UseVisualStyleBackColor = False
        '
        'Button102
        '
        Me.Button102.BackColor = System.Drawing.Color.Transparent
        Me.Button102.FlatAppearance.BorderSize = 0
        Me.Button102.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button102.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button102.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button102.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button102.ImageIndex = 0
        Me.Button102.ImageList = Me.img
        Me.Button102.Location = New System.Drawing.Point(649, 3)
        Me.Button102.Margin = New System.Windows.Forms.Padding(0)
        Me.Button102.Name = "Button102"
        Me.Button102.Size = New System.Drawing.Size(29, 22)
        Me.Button102.TabIndex = 77
        Me.Button102.TabStop = False
        Me.Button102.Tag = "21"
        Me.Button102.UseMnemonic = False
        Me.Button102.UseVisualStyleBackColor = False
        '
        'Button103
        '
        Me.Button103.BackColor = System.Drawing.Color.Transparent
        Me.Button103.FlatAppearance.BorderSize = 0
        Me.Button103.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button103.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button103.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button103.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button103.ImageIndex = 0
        Me.Button103.ImageList = Me.img
        Me.Button103.Location = New System.Drawing.Point(621, 3)
        Me.Button103.Margin = New System.Windows.Forms.Padding(0)
        Me.Button103.Name = "Button103"
        Me.Button103.Size = New System.Drawing.Size(29, 22)
        Me.Button103.TabIndex = 76
        Me.Button103.TabStop = False
        Me.Button103.Tag = "20"
        Me.Button103.UseMnemonic = False
        Me.Button103.UseVisualStyleBackColor = False
        '
        'Button104
        '
        Me.Button104.BackColor = System.Drawing.Color.Transparent
        Me.Button104.FlatAppearance.BorderSize = 0
        Me.Button104.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button104.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button104.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button104.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button104.ImageIndex = 0
        Me.Button104.ImageList = Me.img
        Me.Button104.Location = New System.Drawing.Point(593, 3)
        Me.Button104.Margin = New System.Windows.Forms.Padding(0)
        Me.Button104.Name = "Button104"
        Me.Button104.Size = New System.Drawing.Size(29, 22)
        Me.Button104.TabIndex = 75
        Me.Button104.TabStop = False
        Me.Button104.Tag = "19"
        Me.Button104.UseMnemonic = False
        Me.Button104.UseVisualStyleBackColor = False
        '
        'Button105
        '
        Me.Button105.BackColor = System.Drawing.Color.Transparent
        Me.Button105.FlatAppearance.BorderSize = 0
        Me.Button105.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button105.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button105.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button105.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button105.ImageIndex = 0
        Me.Button105.ImageList = Me.img
        Me.Button105.Location = New System.Drawing.Point(565, 3)
        Me.Button105.Margin = New System.Windows.Forms.Padding(0)
        Me.Button105.Name = "Button105"
        Me.Button105.Size = New System.Drawing.Size(29, 22)
        Me.Button105.TabIndex = 74
        Me.Button105.TabStop = False
        Me.Button105.Tag = "18"
        Me.Button105.UseMnemonic = False
        Me.Button105.UseVisualStyleBackColor = False
        '
        'Button106
        '
        Me.Button106.BackColor = System.Drawing.Color.Transparent
        Me.Button106.FlatAppearance.BorderSize = 0
        Me.Button106.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button106.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button106.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button106.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button106.ImageIndex = 0
        Me.Button106.ImageList = Me.img
        Me.Button106.Location = New System.Drawing.Point(537, 3)
        Me.Button106.Margin = New System.Windows.Forms.Padding(0)
        Me.Button106.Name = "Button106"
        Me.Button106.Size = New System.Drawing.Size(29, 22)
        Me.Button106.TabIndex = 73
        Me.Button106.TabStop = False
        Me.Button106.Tag = "17"
        Me.Button106.UseMnemonic = False
        Me.Button106.UseVisualStyleBackColor = False
        '
        'Button107
        '
        Me.Button107.BackColor = System.Drawing.Color.Transparent
        Me.Button107.FlatAppearance.BorderSize = 0
    End Sub

End Class
