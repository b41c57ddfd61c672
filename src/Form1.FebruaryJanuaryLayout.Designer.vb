Partial Public Class Form1
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart8()
        '
        'Button34
        '
        Me.Button34.UseMnemonic = False
        Me.Button34.UseVisualStyleBackColor = False
        '
        'Button35
        '
        Me.Button35.BackColor = System.Drawing.Color.Transparent
        Me.Button35.FlatAppearance.BorderSize = 0
        Me.Button35.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button35.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button35.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button35.ImageIndex = 0
        Me.Button35.ImageList = Me.img
        Me.Button35.Location = New System.Drawing.Point(845, 3)
        Me.Button35.Margin = New System.Windows.Forms.Padding(0)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(29, 22)
        Me.Button35.TabIndex = 84
        Me.Button35.TabStop = False
        Me.Button35.Tag = "28"
        Me.Button35.UseMnemonic = False
        Me.Button35.UseVisualStyleBackColor = False
        '
        'Button36
        '
        Me.Button36.BackColor = System.Drawing.Color.Transparent
        Me.Button36.FlatAppearance.BorderSize = 0
        Me.Button36.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button36.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button36.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button36.ImageIndex = 0
        Me.Button36.ImageList = Me.img
        Me.Button36.Location = New System.Drawing.Point(817, 3)
        Me.Button36.Margin = New System.Windows.Forms.Padding(0)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(29, 22)
        Me.Button36.TabIndex = 83
        Me.Button36.TabStop = False
        Me.Button36.Tag = "27"
        Me.Button36.UseMnemonic = False
        Me.Button36.UseVisualStyleBackColor = False
        '
        'Button37
        '
        Me.Button37.BackColor = System.Drawing.Color.Transparent
        Me.Button37.FlatAppearance.BorderSize = 0
        Me.Button37.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button37.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button37.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button37.ImageIndex = 0
        Me.Button37.ImageList = Me.img
        Me.Button37.Location = New System.Drawing.Point(789, 3)
        Me.Button37.Margin = New System.Windows.Forms.Padding(0)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(29, 22)
        Me.Button37.TabIndex = 82
        Me.Button37.TabStop = False
        Me.Button37.Tag = "26"
        Me.Button37.UseMnemonic = False
        Me.Button37.UseVisualStyleBackColor = False
        '
        'Button38
        '
        Me.Button38.BackColor = System.Drawing.Color.Transparent
        Me.Button38.FlatAppearance.BorderSize = 0
        Me.Button38.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button38.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button38.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button38.ImageIndex = 0
        Me.Button38.ImageList = Me.img
        Me.Button38.Location = New System.Drawing.Point(761, 3)
        Me.Button38.Margin = New System.Windows.Forms.Padding(0)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(29, 22)
        Me.Button38.TabIndex = 81
        Me.Button38.TabStop = False
        Me.Button38.Tag = "25"
        Me.Button38.UseMnemonic = False
        Me.Button38.UseVisualStyleBackColor = False
        '
        'Button39
        '
        Me.Button39.BackColor = System.Drawing.Color.Transparent
        Me.Button39.FlatAppearance.BorderSize = 0
        Me.Button39.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button39.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button39.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button39.ImageIndex = 0
        Me.Button39.ImageList = Me.img
        Me.Button39.Location = New System.Drawing.Point(733, 3)
        Me.Button39.Margin = New System.Windows.Forms.Padding(0)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(29, 22)
        Me.Button39.TabIndex = 80
        Me.Button39.TabStop = False
        Me.Button39.Tag = "24"
        Me.Button39.UseMnemonic = False
        Me.Button39.UseVisualStyleBackColor = False
        '
        'Button40
        '
        Me.Button40.BackColor = System.Drawing.Color.Transparent
        Me.Button40.FlatAppearance.BorderSize = 0
        Me.Button40.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button40.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button40.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button40.ImageIndex = 0
        Me.Button40.ImageList = Me.img
        Me.Button40.Location = New System.Drawing.Point(705, 3)
        Me.Button40.Margin = New System.Windows.Forms.Padding(0)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(29, 22)
        Me.Button40.TabIndex = 79
        Me.Button40.TabStop = False
        Me.Button40.Tag = "23"
        Me.Button40.UseMnemonic = False
        Me.Button40.UseVisualStyleBackColor = False
        '
        'Button41
        '
        Me.Button41.BackColor = System.Drawing.Color.Transparent
        Me.Button41.FlatAppearance.BorderSize = 0
        Me.Button41.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button41.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button41.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button41.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button41.ImageIndex = 0
        Me.Button41.ImageList = Me.img
        Me.Button41.Location = New System.Drawing.Point(677, 3)
        Me.Button41.Margin = New System.Windows.Forms.Padding(0)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(29, 22)
        Me.Button41.TabIndex = 78
        Me.Button41.TabStop = False
        Me.Button41.Tag = "22"
        Me.Button41.UseMnemonic = False
        Me.Button41.UseVisualStyleBackColor = False
        '
        'Button42
        '
        Me.Button42.BackColor = System.Drawing.Color.Transparent
        Me.Button42.FlatAppearance.BorderSize = 0
        Me.Button42.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button42.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button42.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button42.ImageIndex = 0
        Me.Button42.ImageList = Me.img
        Me.Button42.Location = New System.Drawing.Point(649, 3)
        Me.Button42.Margin = New System.Windows.Forms.Padding(0)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(29, 22)
        Me.Button42.TabIndex = 77
        Me.Button42.TabStop = False
        Me.Button42.Tag = "21"
        Me.Button42.UseMnemonic = False
        Me.Button42.UseVisualStyleBackColor = False
        '
        'Button43
        '
        Me.Button43.BackColor = System.Drawing.Color.Transparent
        Me.Button43.FlatAppearance.BorderSize = 0
        Me.Button43.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button43.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button43.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button43.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button43.ImageIndex = 0
        Me.Button43.ImageList = Me.img
        Me.Button43.Location = New System.Drawing.Point(621, 3)
        Me.Button43.Margin = New System.Windows.Forms.Padding(0)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(29, 22)
        Me.Button43.TabIndex = 76
        Me.Button43.TabStop = False
        Me.Button43.Tag = "20"
        Me.Button43.UseMnemonic = False
        Me.Button43.UseVisualStyleBackColor = False
        '
        'Button44
        '
        Me.Button44.BackColor = System.Drawing.Color.Transparent
        Me.Button44.FlatAppearance.BorderSize = 0
        Me.Button44.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button44.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button44.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button44.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button44.ImageIndex = 0
        Me.Button44.ImageList = Me.img
        Me.Button44.Location = New System.Drawing.Point(593, 3)
        Me.Button44.Margin = New System.Windows.Forms.Padding(0)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(29, 22)
        Me.Button44.TabIndex = 75
        Me.Button44.TabStop = False
        Me.Button44.Tag = "19"
        Me.Button44.UseMnemonic = False
        Me.Button44.UseVisualStyleBackColor = False
        '
        'Button45
        '
        Me.Button45.BackColor = System.Drawing.Color.Transparent
        Me.Button45.FlatAppearance.BorderSize = 0
        Me.Button45.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button45.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button45.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button45.ImageIndex = 0
        Me.Button45.ImageList = Me.img
        Me.Button45.Location = New System.Drawing.Point(565, 3)
        Me.Button45.Margin = New System.Windows.Forms.Padding(0)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(29, 22)
        Me.Button45.TabIndex = 74
        Me.Button45.TabStop = False
        Me.Button45.Tag = "18"
        Me.Button45.UseMnemonic = False
        Me.Button45.UseVisualStyleBackColor = False
        '
        'Button46
        '
        Me.Button46.BackColor = System.Drawing.Color.Transparent
        Me.Button46.FlatAppearance.BorderSize = 0
        Me.Button46.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button46.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button46.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button46.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button46.ImageIndex = 0
        Me.Button46.ImageList = Me.img
        Me.Button46.Location = New System.Drawing.Point(537, 3)
        Me.Button46.Margin = New System.Windows.Forms.Padding(0)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(29, 22)
        Me.Button46.TabIndex = 73
        Me.Button46.TabStop = False
        Me.Button46.Tag = "17"
        Me.Button46.UseMnemonic = False
        Me.Button46.UseVisualStyleBackColor = False
        '
        'Button47
        '
        Me.Button47.BackColor = System.Drawing.Color.Transparent
        Me.Button47.FlatAppearance.BorderSize = 0
        Me.Button47.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button47.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button47.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button47.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button47.ImageIndex = 0
        Me.Button47.ImageList = Me.img
        Me.Button47.Location = New System.Drawing.Point(509, 3)
        Me.Button47.Margin = New System.Windows.Forms.Padding(0)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(29, 22)
        Me.Button47.TabIndex = 72
        Me.Button47.TabStop = False
        Me.Button47.Tag = "16"
        Me.Button47.UseMnemonic = False
        Me.Button47.UseVisualStyleBackColor = False
        '
        'Button48
        '
        Me.Button48.BackColor = System.Drawing.Color.Transparent
        Me.Button48.FlatAppearance.BorderSize = 0
        Me.Button48.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button48.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button48.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button48.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button48.ImageIndex = 0
        Me.Button48.ImageList = Me.img
        Me.Button48.Location = New System.Drawing.Point(481, 3)
        Me.Button48.Margin = New System.Windows.Forms.Padding(0)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(29, 22)
        Me.Button48.TabIndex = 71
        Me.Button48.TabStop = False
        Me.Button48.Tag = "15"
        Me.Button48.UseMnemonic = False
        Me.Button48.UseVisualStyleBackColor = False
        '
        'Button49
        '
        Me.Button49.BackColor = System.Drawing.Color.Transparent
        Me.Button49.FlatAppearance.BorderSize = 0
        Me.Button49.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button49.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button49.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button49.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button49.ImageIndex = 0
        Me.Button49.ImageList = Me.img
        Me.Button49.Location = New System.Drawing.Point(453, 3)
        Me.Button49.Margin = New System.Windows.Forms.Padding(0)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(29, 22)
        Me.Button49.TabIndex = 70
        Me.Button49.TabStop = False
        Me.Button49.Tag = "14"
        Me.Button49.UseMnemonic = False
        Me.Button49.UseVisualStyleBackColor = False
        '
        'Button50
        '
        Me.Button50.BackColor = System.Drawing.Color.Transparent
        Me.Button50.FlatAppearance.BorderSize = 0
        Me.Button50.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button50.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button50.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button50.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button50.ImageIndex = 0
        Me.Button50.ImageList = Me.img
        Me.Button50.Location = New System.Drawing.Point(425, 3)
        Me.Button50.Margin = New System.Windows.Forms.Padding(0)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(29, 22)
        Me.Button50.TabIndex = 3
        Me.Button50.TabStop = False
        Me.Button50.Tag = "13"
        Me.Button50.UseMnemonic = False
        Me.Button50.UseVisualStyleBackColor = False
        '
        'Button51
        '
        Me.Button51.BackColor = System.Drawing.Color.Transparent
        Me.Button51.FlatAppearance.BorderSize = 0
        Me.Button51.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button51.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button51.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button51.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button51.ImageIndex = 0
        Me.Button51.ImageList = Me.img
        Me.Button51.Location = New System.Drawing.Point(397, 3)
        Me.Button51.Margin = New System.Windows.Forms.Padding(0)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(29, 22)
        Me.Button51.TabIndex = 69
        Me.Button51.TabStop = False
        Me.Button51.Tag = "12"
        Me.Button51.UseMnemonic = False
        Me.Button51.UseVisualStyleBackColor = False
        '
        'Button52
        '
        Me.Button52.BackColor = System.Drawing.Color.Transparent
        Me.Button52.FlatAppearance.BorderSize = 0
        Me.Button52.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button52.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button52.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button52.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button52.ImageIndex = 0
        Me.Button52.ImageList = Me.img
        Me.Button52.Location = New System.Drawing.Point(369, 3)
        Me.Button52.Margin = New System.Windows.Forms.Padding(0)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(29, 22)
        Me.Button52.TabIndex = 68
        Me.Button52.TabStop = False
        Me.Button52.Tag = "11"
        Me.Button52.UseMnemonic = False
        Me.Button52.UseVisualStyleBackColor = False
        '
        'Button53
        '
        Me.Button53.BackColor = System.Drawing.Color.Transparent
        Me.Button53.FlatAppearance.BorderSize = 0
        Me.Button53.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button53.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button53.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button53.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button53.ImageIndex = 0
        Me.Button53.ImageList = Me.img
        Me.Button53.Location = New System.Drawing.Point(341, 3)
        Me.Button53.Margin = New System.Windows.Forms.Padding(0)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(29, 22)
        Me.Button53.TabIndex = 9
        Me.Button53.TabStop = False
        Me.Button53.Tag = "10"
        Me.Button53.UseMnemonic = False
        Me.Button53.UseVisualStyleBackColor = False
        '
        'Button54
        '
        Me.Button54.BackColor = System.Drawing.Color.Transparent
        Me.Button54.FlatAppearance.BorderSize = 0
        Me.Button54.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button54.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button54.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button54.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button54.ImageIndex = 0
        Me.Button54.ImageList = Me.img
        Me.Button54.Location = New System.Drawing.Point(313, 3)
        Me.Button54.Margin = New System.Windows.Forms.Padding(0)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(29, 22)
        Me.Button54.TabIndex = 8
        Me.Button54.TabStop = False
        Me.Button54.Tag = "9"
        Me.Button54.UseMnemonic = False
        Me.Button54.UseVisualStyleBackColor = False
        '
        'Button55
        '
        Me.Button55.BackColor = System.Drawing.Color.Transparent
        Me.Button55.FlatAppearance.BorderSize = 0
        Me.Button55.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button55.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button55.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button55.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button55.ImageIndex = 0
        Me.Button55.ImageList = Me.img
        Me.Button55.Location = New System.Drawing.Point(285, 3)
        Me.Button55.Margin = New System.Windows.Forms.Padding(0)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(29, 22)
        Me.Button55.TabIndex = 7
        Me.Button55.TabStop = False
        Me.Button55.Tag = "8"
        Me.Button55.UseMnemonic = False
        Me.Button55.UseVisualStyleBackColor = False
        '
        'Button56
        '
        Me.Button56.BackColor = System.Drawing.Color.Transparent
        Me.Button56.FlatAppearance.BorderSize = 0
        Me.Button56.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button56.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button56.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button56.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button56.ImageIndex = 0
        Me.Button56.ImageList = Me.img
        Me.Button56.Location = New System.Drawing.Point(257, 3)
        Me.Button56.Margin = New System.Windows.Forms.Padding(0)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(29, 22)
        Me.Button56.TabIndex = 6
        Me.Button56.TabStop = False
        Me.Button56.Tag = "7"
        Me.Button56.UseMnemonic = False
        Me.Button56.UseVisualStyleBackColor = False
        '
        'Button57
        '
        Me.Button57.BackColor = System.Drawing.Color.Transparent
        Me.Button57.FlatAppearance.BorderSize = 0
        Me.Button57.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button57.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button57.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button57.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button57.ImageIndex = 0
        Me.Button57.ImageList = Me.img
        Me.Button57.Location = New System.Drawing.Point(229, 3)
        Me.Button57.Margin = New System.Windows.Forms.Padding(0)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(29, 22)
        Me.Button57.TabIndex = 5
        Me.Button57.TabStop = False
        Me.Button57.Tag = "6"
        Me.Button57.UseMnemonic = False
        Me.Button57.UseVisualStyleBackColor = False
        '
        'Button58
        '
        Me.Button58.BackColor = System.Drawing.Color.Transparent
        Me.Button58.FlatAppearance.BorderSize = 0
        Me.Button58.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button58.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button58.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button58.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button58.ImageIndex = 0
        Me.Button58.ImageList = Me.img
        Me.Button58.Location = New System.Drawing.Point(201, 3)
        Me.Button58.Margin = New System.Windows.Forms.Padding(0)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(29, 22)
        Me.Button58.TabIndex = 4
        Me.Button58.TabStop = False
        Me.Button58.Tag = "5"
        Me.Button58.UseMnemonic = False
        Me.Button58.UseVisualStyleBackColor = False
        '
        'Button59
        '
        Me.Button59.BackColor = System.Drawing.Color.Transparent
        Me.Button59.FlatAppearance.BorderSize = 0
        Me.Button59.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button59.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button59.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button59.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button59.ImageIndex = 0
        Me.Button59.ImageList = Me.img
        Me.Button59.Location = New System.Drawing.Point(173, 3)
        Me.Button59.Margin = New System.Windows.Forms.Padding(0)
        Me.Button59.Name = "Button59"
        Me.Button59.Size = New System.Drawing.Size(29, 22)
        Me.Button59.TabIndex = 3
        Me.Button59.TabStop = False
        Me.Button59.Tag = "4"
        Me.Button59.UseMnemonic = False
        Me.Button59.UseVisualStyleBackColor = False
        '
        'Button60
        '
        Me.Button60.BackColor = System.Drawing.Color.Transparent
        Me.Button60.FlatAppearance.BorderSize = 0
        Me.Button60.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button60.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button60.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button60.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button60.ImageIndex = 0
        Me.Button60.ImageList = Me.img
        Me.Button60.Location = New System.Drawing.Point(145, 3)
        Me.Button60.Margin = New System.Windows.Forms.Padding(0)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(29, 22)
        Me.Button60.TabIndex = 2
        Me.Button60.TabStop = False
        Me.Button60.Tag = "3"
        Me.Button60.UseMnemonic = False
        Me.Button60.UseVisualStyleBackColor = False
        '
        'Button61
        '
        Me.Button61.BackColor = System.Drawing.Color.Transparent
        Me.Button61.FlatAppearance.BorderSize = 0
        Me.Button61.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button61.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button61.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button61.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button61.ImageIndex = 0
        Me.Button61.ImageList = Me.img
        Me.Button61.Location = New System.Drawing.Point(117, 3)
        Me.Button61.Margin = New System.Windows.Forms.Padding(0)
        Me.Button61.Name = "Button61"
        Me.Button61.Size = New System.Drawing.Size(29, 22)
        Me.Button61.TabIndex = 1
        Me.Button61.TabStop = False
        Me.Button61.Tag = "2"
        Me.Button61.UseMnemonic = False
        Me.Button61.UseVisualStyleBackColor = False
        '
        'Button62
        '
        Me.Button62.BackColor = System.Drawing.Color.Transparent
        Me.Button62.FlatAppearance.BorderSize = 0
        Me.Button62.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button62.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button62.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button62.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button62.ImageIndex = 0
        Me.Button62.ImageList = Me.img
        Me.Button62.Location = New System.Drawing.Point(89, 3)
        Me.Button62.Margin = New System.Windows.Forms.Padding(0)
        Me.Button62.Name = "Button62"
        Me.Button62.Size = New System.Drawing.Size(29, 22)
        Me.Button62.TabIndex = 0
        Me.Button62.TabStop = False
        Me.Button62.Tag = "1"
        Me.Button62.UseMnemonic = False
        Me.Button62.UseVisualStyleBackColor = False
        '
        'lblFeb
        '
        Me.lblFeb.AutoSize = True
        Me.lblFeb.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFeb.Location = New System.Drawing.Point(12, 7)
        Me.lblFeb.Name = "lblFeb"
        Me.lblFeb.Size = New System.Drawing.Size(58, 13)
        Me.lblFeb.TabIndex = 0
        Me.lblFeb.Text = "February"
        '
        'pnl1
        '
        Me.pnl1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.pnl1.Controls.Add(Me.Button31)
        Me.pnl1.Controls.Add(Me.Button30)
        Me.pnl1.Controls.Add(Me.Button29)
        Me.pnl1.Controls.Add(Me.Button28)
        Me.pnl1.Controls.Add(Me.Button27)
        Me.pnl1.Controls.Add(Me.Button26)
        Me.pnl1.Controls.Add(Me.Button25)
        Me.pnl1.Controls.Add(Me.Button24)
        Me.pnl1.Controls.Add(Me.Button23)
        Me.pnl1.Controls.Add(Me.Button22)
        Me.pnl1.Controls.Add(Me.Button21)
        Me.pnl1.Controls.Add(Me.Button20)
        Me.pnl1.Controls.Add(Me.Button19)
        Me.pnl1.Controls.Add(Me.Button18)
        Me.pnl1.Controls.Add(Me.Button17)
        Me.pnl1.Controls.Add(Me.Button16)
        Me.pnl1.Controls.Add(Me.Button15)
        Me.pnl1.Controls.Add(Me.Button14)
        Me.pnl1.Controls.Add(Me.Button13)
        Me.pnl1.Controls.Add(Me.Button12)
        Me.pnl1.Controls.Add(Me.Button11)
        Me.pnl1.Controls.Add(Me.Button10)
        Me.pnl1.Controls.Add(Me.Button9)
        Me.pnl1.Controls.Add(Me.Button8)
        Me.pnl1.Controls.Add(Me.Button7)
        Me.pnl1.Controls.Add(Me.Button6)
        Me.pnl1.Controls.Add(Me.Button5)
        Me.pnl1.Controls.Add(Me.Button4)
        Me.pnl1.Controls.Add(Me.Button3)
        Me.pnl1.Controls.Add(Me.Button2)
        Me.pnl1.Controls.Add(Me.Button1)
        Me.pnl1.Controls.Add(Me.lblJan)
        Me.pnl1.Location = New System.Drawing.Point(0, 31)
        Me.pnl1.Name = "pnl1"
        Me.pnl1.Size = New System.Drawing.Size(978, 27)
        Me.pnl1.TabIndex = 65
        Me.pnl1.Tag = "1"
        '
        'Button31
        '
        Me.Button31.BackColor = System.Drawing.Color.Transparent
        Me.Button31.FlatAppearance.BorderSize = 0
        Me.Button31.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button31.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button31.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button31.ImageIndex = 0
        Me.Button31.ImageList = Me.img
        Me.Button31.Location = New System.Drawing.Point(929, 3)
        Me.Button31.Margin = New System.Windows.Forms.Padding(0)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(29, 22)
        Me.Button31.TabIndex = 87
        Me.Button31.TabStop = False
        Me.Button31.Tag = "31"
        Me.Button31.UseMnemonic = False
        Me.Button31.UseVisualStyleBackColor = False
        '
        'Button30
        '
        Me.Button30.BackColor = System.Drawing.Color.Transparent
        Me.Button30.FlatAppearance.BorderSize = 0
        Me.Button30.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button30.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button30.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button30.ImageIndex = 0
        Me.Button30.ImageList = Me.img
        Me.Button30.Location = New System.Drawing.Point(901, 3)
        Me.Button30.Margin = New System.Windows.Forms.Padding(0)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(29, 22)
        Me.Button30.TabIndex = 86
        Me.Button30.TabStop = False
        Me.Button30.Tag = "30"
        Me.Button30.UseMnemonic = False
        Me.Button30.UseVisualStyleBackColor = False
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.Transparent
        Me.Button29.FlatAppearance.BorderSize = 0
        Me.Button29.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button29.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button29.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button29.ImageIndex = 0
        Me.Button29.ImageList = Me.img
        Me.Button29.Location = New System.Drawing.Point(873, 3)
        Me.Button29.Margin = New System.Windows.Forms.Padding(0)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(29, 22)
        Me.Button29.TabIndex = 85
        Me.Button29.TabStop = False
        Me.Button29.Tag = "29"
        Me.Button29.UseMnemonic = False
        Me.Button29.UseVisualStyleBackColor = False
        '
        'Button28
        '
        Me.Button28.BackColor = System.Drawing.Color.Transparent
        Me.Button28.FlatAppearance.BorderSize = 0
        Me.Button28.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button28.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button28.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button28.ImageIndex = 0
        Me.Button28.ImageList = Me.img
        Me.Button28.Location = New System.Drawing.Point(845, 3)
        Me.Button28.Margin = New System.Windows.Forms.Padding(0)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(29, 22)
        Me.Button28.TabIndex = 84
        Me.Button28.TabStop = False
        Me.Button28.Tag = "28"
        Me.Button28.UseMnemonic = False
        Me.Button28.UseVisualStyleBackColor = False
        '
        'Button27
        '
        Me.Button27.BackColor = System.Drawing.Color.Transparent
        Me.Button27.FlatAppearance.BorderSize = 0
        Me.Button27.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button27.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button27.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button27.ImageIndex = 0
        Me.Button27.ImageList = Me.img
        Me.Button27.Location = New System.Drawing.Point(817, 3)
        Me.Button27.Margin = New System.Windows.Forms.Padding(0)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(29, 22)
        Me.Button27.TabIndex = 83
        Me.Button27.TabStop = False
        Me.Button27.Tag = "27"
        Me.Button27.UseMnemonic = False
        Me.Button27.UseVisualStyleBackColor = False
        '
        'Button26
        '
        Me.Button26.BackColor = System.Drawing.Color.Transparent
        Me.Button26.FlatAppearance.BorderSize = 0
        Me.Button26.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button26.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button26.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button26.ImageIndex = 0
        Me.Button26.ImageList = Me.img
        Me.Button26.Location = New System.Drawing.Point(789, 3)
        Me.Button26.Margin = New System.Windows.Forms.Padding(0)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(29, 22)
        Me.Button26.TabIndex = 82
        Me.Button26.TabStop = False
        Me.Button26.Tag = "26"
        Me.Button26.UseMnemonic = False
        Me.Button26.UseVisualStyleBackColor = False
        '
        'Button25
        '
        Me.Button25.BackColor = System.Drawing.Color.Transparent
        Me.Button25.FlatAppearance.BorderSize = 0
        Me.Button25.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button25.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button25.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button25.ImageIndex = 0
        Me.Button25.ImageList = Me.img
        Me.Button25.Location = New System.Drawing.Point(761, 3)
        Me.Button25.Margin = New System.Windows.Forms.Padding(0)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(29, 22)
        Me.Button25.TabIndex = 81
        Me.Button25.TabStop = False
        Me.Button25.Tag = "25"
        Me.Button25.UseMnemonic = False
        Me.Button25.UseVisualStyleBackColor = False
        '
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.Color.Transparent
        Me.Button24.FlatAppearance.BorderSize = 0
        Me.Button24.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button24.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button24.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button24.ImageIndex = 0
        Me.Button24.ImageList = Me.img
        Me.Button24.Location = New System.Drawing.Point(733, 3)
        Me.Button24.Margin = New System.Windows.Forms.Padding(0)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(29, 22)
        Me.Button24.TabIndex = 80
        Me.Button24.TabStop = False
        Me.Button24.Tag = "24"
        Me.Button24.UseMnemonic = False
        Me.Button24.UseVisualStyleBackColor = False
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.Color.Transparent
        Me.Button23.FlatAppearance.BorderSize = 0
        Me.Button23.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button23.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button23.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button23.ImageIndex = 0
        Me.Button23.ImageList = Me.img
        Me.Button23.Location = New System.Drawing.Point(705, 3)
        Me.Button23.Margin = New System.Windows.Forms.Padding(0)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(29, 22)
        Me.Button23.TabIndex = 79
        Me.Button23.TabStop = False
        Me.Button23.Tag = "23"
        Me.Button23.UseMnemonic = False
        Me.Button23.UseVisualStyleBackColor = False
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.Transparent
        Me.Button22.FlatAppearance.BorderSize = 0
        Me.Button22.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button22.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button22.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button22.ImageIndex = 0
        Me.Button22.ImageList = Me.img
        Me.Button22.Location = New System.Drawing.Point(677, 3)
        Me.Button22.Margin = New System.Windows.Forms.Padding(0)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(29, 22)
        Me.Button22.TabIndex = 78
        Me.Button22.TabStop = False
        Me.Button22.Tag = "22"
        Me.Button22.UseMnemonic = False
        Me.Button22.UseVisualStyleBackColor = False
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.Transparent
        Me.Button21.FlatAppearance.BorderSize = 0
        Me.Button21.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button21.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button21.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button21.ImageIndex = 0
        Me.Button21.ImageList = Me.img
        Me.Button21.Location = New System.Drawing.Point(649, 3)
        Me.Button21.Margin = New System.Windows.Forms.Padding(0)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(29, 22)
        Me.Button21.TabIndex = 77
        Me.Button21.TabStop = False
        Me.Button21.Tag = "21"
        Me.Button21.UseMnemonic = False
        Me.Button21.UseVisualStyleBackColor = False
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.Transparent
        Me.Button20.FlatAppearance.BorderSize = 0
        Me.Button20.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button20.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button20.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button20.ImageIndex = 0
        Me.Button20.ImageList = Me.img
        Me.Button20.Location = New System.Drawing.Point(621, 3)
        Me.Button20.Margin = New System.Windows.Forms.Padding(0)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(29, 22)
        Me.Button20.TabIndex = 76
        Me.Button20.TabStop = False
        Me.Button20.Tag = "20"
        Me.Button20.UseMnemonic = False
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.Transparent
        Me.Button19.FlatAppearance.BorderSize = 0
        Me.Button19.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button19.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button19.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button19.ImageIndex = 0
        Me.Button19.ImageList = Me.img
        Me.Button19.Location = New System.Drawing.Point(593, 3)
        Me.Button19.Margin = New System.Windows.Forms.Padding(0)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(29, 22)
        Me.Button19.TabIndex = 75
        Me.Button19.TabStop = False
        Me.Button19.Tag = "19"
        Me.Button19.UseMnemonic = False
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.Transparent
        Me.Button18.FlatAppearance.BorderSize = 0
        Me.Button18.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button18.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button18.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button18.ImageIndex = 0
        Me.Button18.ImageList = Me.img
        Me.Button18.Location = New System.Drawing.Point(565, 3)
        Me.Button18.Margin = New System.Windows.Forms.Padding(0)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(29, 22)
        Me.Button18.TabIndex = 74
        Me.Button18.TabStop = False
        Me.Button18.Tag = "18"
        Me.Button18.UseMnemonic = False
        Me.Button18.UseVisualStyleBackColor = False
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.Transparent
        Me.Button17.FlatAppearance.BorderSize = 0
        Me.Button17.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button17.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button17.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button17.ImageIndex = 0
        Me.Button17.ImageList = Me.img
        Me.Button17.Location = New System.Drawing.Point(537, 3)
        Me.Button17.Margin = New System.Windows.Forms.Padding(0)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(29, 22)
        Me.Button17.TabIndex = 73
        Me.Button17.TabStop = False
        Me.Button17.Tag = "17"
        Me.Button17.UseMnemonic = False
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.Transparent
        Me.Button16.FlatAppearance.BorderSize = 0
        Me.Button16.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button16.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button16.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button16.ImageIndex = 0
        Me.Button16.ImageList = Me.img
        Me.Button16.Location = New System.Drawing.Point(509, 3)
        Me.Button16.Margin = New System.Windows.Forms.Padding(0)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(29, 22)
        Me.Button16.TabIndex = 72
        Me.Button16.TabStop = False
        Me.Button16.Tag = "16"
        Me.Button16.UseMnemonic = False
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.Transparent
        Me.Button15.FlatAppearance.BorderSize = 0
        Me.Button15.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button15.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.ImageIndex = 0
        Me.Button15.ImageList = Me.img
        Me.Button15.Location = New System.Drawing.Point(481, 3)
        Me.Button15.Margin = New System.Windows.Forms.Padding(0)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(29, 22)
        Me.Button15.TabIndex = 71
        Me.Button15.TabStop = False
        Me.Button15.Tag = "15"
        Me.Button15.UseMnemonic = False
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.Transparent
        Me.Button14.FlatAppearance.BorderSize = 0
        Me.Button14.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button14.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.ImageIndex = 0
        Me.Button14.ImageList = Me.img
        Me.Button14.Location = New System.Drawing.Point(453, 3)
        Me.Button14.Margin = New System.Windows.Forms.Padding(0)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(29, 22)
        Me.Button14.TabIndex = 70
        Me.Button14.TabStop = False
        Me.Button14.Tag = "14"
        Me.Button14.UseMnemonic = False
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.Transparent
        Me.Button13.FlatAppearance.BorderSize = 0
        Me.Button13.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.ImageIndex = 0
        Me.Button13.ImageList = Me.img
        Me.Button13.Location = New System.Drawing.Point(425, 3)
        Me.Button13.Margin = New System.Windows.Forms.Padding(0)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(29, 22)
        Me.Button13.TabIndex = 3
        Me.Button13.TabStop = False
        Me.Button13.Tag = "13"
        Me.Button13.UseMnemonic = False
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.Transparent
        Me.Button12.FlatAppearance.BorderSize = 0
        Me.Button12.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.ImageIndex = 0
        Me.Button12.ImageList = Me.img
        Me.Button12.Location = New System.Drawing.Point(397, 3)
        Me.Button12.Margin = New System.Windows.Forms.Padding(0)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(29, 22)
        Me.Button12.TabIndex = 69
        Me.Button12.TabStop = False
        Me.Button12.Tag = "12"
        Me.Button12.UseMnemonic = False
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.Transparent
        Me.Button11.FlatAppearance.BorderSize = 0
        Me.Button11.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.ImageIndex = 0
        Me.Button11.ImageList = Me.img
        Me.Button11.Location = New System.Drawing.Point(369, 3)
        Me.Button11.Margin = New System.Windows.Forms.Padding(0)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(29, 22)
        Me.Button11.TabIndex = 68
        Me.Button11.TabStop = False
        Me.Button11.Tag = "11"
        Me.Button11.UseMnemonic = False
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.Transparent
        Me.Button10.FlatAppearance.BorderSize = 0
        Me.Button10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.ImageIndex = 0
        Me.Button10.ImageList = Me.img
        Me.Button10.Location = New System.Drawing.Point(341, 3)
        Me.Button10.Margin = New System.Windows.Forms.Padding(0)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(29, 22)
        Me.Button10.TabIndex = 9
        Me.Button10.TabStop = False
        Me.Button10.Tag = "10"
        Me.Button10.UseMnemonic = False
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.Transparent
        Me.Button9.FlatAppearance.BorderSize = 0
        Me.Button9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    End Sub

#End Region

End Class
