Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()


        '
        'Button281
        '
        Me.Button281.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button281.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button281.ImageIndex = 0
        Me.Button281.ImageList = Me.img
        Me.Button281.Location = New System.Drawing.Point(845, 3)
        Me.Button281.Margin = New System.Windows.Forms.Padding(0)
        Me.Button281.Name = "Button281"
        Me.Button281.Size = New System.Drawing.Size(29, 22)
        Me.Button281.TabIndex = 84
        Me.Button281.TabStop = False
        Me.Button281.Tag = "28"
        Me.Button281.UseMnemonic = False
        Me.Button281.UseVisualStyleBackColor = False
        '
        'Button282
        '
        Me.Button282.BackColor = System.Drawing.Color.Transparent
        Me.Button282.FlatAppearance.BorderSize = 0
        Me.Button282.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button282.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button282.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button282.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button282.ImageIndex = 0
        Me.Button282.ImageList = Me.img
        Me.Button282.Location = New System.Drawing.Point(817, 3)
        Me.Button282.Margin = New System.Windows.Forms.Padding(0)
        Me.Button282.Name = "Button282"
        Me.Button282.Size = New System.Drawing.Size(29, 22)
        Me.Button282.TabIndex = 83
        Me.Button282.TabStop = False
        Me.Button282.Tag = "27"
        Me.Button282.UseMnemonic = False
        Me.Button282.UseVisualStyleBackColor = False
        '
        'Button283
        '
        Me.Button283.BackColor = System.Drawing.Color.Transparent
        Me.Button283.FlatAppearance.BorderSize = 0
        Me.Button283.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button283.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button283.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button283.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button283.ImageIndex = 0
        Me.Button283.ImageList = Me.img
        Me.Button283.Location = New System.Drawing.Point(789, 3)
        Me.Button283.Margin = New System.Windows.Forms.Padding(0)
        Me.Button283.Name = "Button283"
        Me.Button283.Size = New System.Drawing.Size(29, 22)
        Me.Button283.TabIndex = 82
        Me.Button283.TabStop = False
        Me.Button283.Tag = "26"
        Me.Button283.UseMnemonic = False
        Me.Button283.UseVisualStyleBackColor = False
        '
        'Button284
        '
        Me.Button284.BackColor = System.Drawing.Color.Transparent
        Me.Button284.FlatAppearance.BorderSize = 0
        Me.Button284.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button284.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button284.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button284.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button284.ImageIndex = 0
        Me.Button284.ImageList = Me.img
        Me.Button284.Location = New System.Drawing.Point(761, 3)
        Me.Button284.Margin = New System.Windows.Forms.Padding(0)
        Me.Button284.Name = "Button284"
        Me.Button284.Size = New System.Drawing.Size(29, 22)
        Me.Button284.TabIndex = 81
        Me.Button284.TabStop = False
        Me.Button284.Tag = "25"
        Me.Button284.UseMnemonic = False
        Me.Button284.UseVisualStyleBackColor = False
        '
        'Button285
        '
        Me.Button285.BackColor = System.Drawing.Color.Transparent
        Me.Button285.FlatAppearance.BorderSize = 0
        Me.Button285.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button285.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button285.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button285.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button285.ImageIndex = 0
        Me.Button285.ImageList = Me.img
        Me.Button285.Location = New System.Drawing.Point(733, 3)
        Me.Button285.Margin = New System.Windows.Forms.Padding(0)
        Me.Button285.Name = "Button285"
        Me.Button285.Size = New System.Drawing.Size(29, 22)
        Me.Button285.TabIndex = 80
        Me.Button285.TabStop = False
        Me.Button285.Tag = "24"
        Me.Button285.UseMnemonic = False
        Me.Button285.UseVisualStyleBackColor = False
        '
        'Button286
        '
        Me.Button286.BackColor = System.Drawing.Color.Transparent
        Me.Button286.FlatAppearance.BorderSize = 0
        Me.Button286.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button286.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button286.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button286.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button286.ImageIndex = 0
        Me.Button286.ImageList = Me.img
        Me.Button286.Location = New System.Drawing.Point(705, 3)
        Me.Button286.Margin = New System.Windows.Forms.Padding(0)
        Me.Button286.Name = "Button286"
        Me.Button286.Size = New System.Drawing.Size(29, 22)
        Me.Button286.TabIndex = 79
        Me.Button286.TabStop = False
        Me.Button286.Tag = "23"
        Me.Button286.UseMnemonic = False
        Me.Button286.UseVisualStyleBackColor = False
        '
        'Button287
        '
        Me.Button287.BackColor = System.Drawing.Color.Transparent
        Me.Button287.FlatAppearance.BorderSize = 0
        Me.Button287.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button287.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button287.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button287.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button287.ImageIndex = 0
        Me.Button287.ImageList = Me.img
        Me.Button287.Location = New System.Drawing.Point(677, 3)
        Me.Button287.Margin = New System.Windows.Forms.Padding(0)
        Me.Button287.Name = "Button287"
        Me.Button287.Size = New System.Drawing.Size(29, 22)
        Me.Button287.TabIndex = 78
        Me.Button287.TabStop = False
        Me.Button287.Tag = "22"
        Me.Button287.UseMnemonic = False
        Me.Button287.UseVisualStyleBackColor = False
        '
        'Button288
        '
        Me.Button288.BackColor = System.Drawing.Color.Transparent
        Me.Button288.FlatAppearance.BorderSize = 0
        Me.Button288.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button288.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button288.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button288.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button288.ImageIndex = 0
        Me.Button288.ImageList = Me.img
        Me.Button288.Location = New System.Drawing.Point(649, 3)
        Me.Button288.Margin = New System.Windows.Forms.Padding(0)
        Me.Button288.Name = "Button288"
        Me.Button288.Size = New System.Drawing.Size(29, 22)
        Me.Button288.TabIndex = 77
        Me.Button288.TabStop = False
        Me.Button288.Tag = "21"
        Me.Button288.UseMnemonic = False
        Me.Button288.UseVisualStyleBackColor = False
        '
        'Button289
        '
        Me.Button289.BackColor = System.Drawing.Color.Transparent
        Me.Button289.FlatAppearance.BorderSize = 0
        Me.Button289.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button289.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button289.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button289.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button289.ImageIndex = 0
        Me.Button289.ImageList = Me.img
        Me.Button289.Location = New System.Drawing.Point(621, 3)
        Me.Button289.Margin = New System.Windows.Forms.Padding(0)
        Me.Button289.Name = "Button289"
        Me.Button289.Size = New System.Drawing.Size(29, 22)
        Me.Button289.TabIndex = 76
        Me.Button289.TabStop = False
        Me.Button289.Tag = "20"
        Me.Button289.UseMnemonic = False
        Me.Button289.UseVisualStyleBackColor = False
        '
        'Button290
        '
        Me.Button290.BackColor = System.Drawing.Color.Transparent
        Me.Button290.FlatAppearance.BorderSize = 0
        Me.Button290.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button290.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button290.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button290.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button290.ImageIndex = 0
        Me.Button290.ImageList = Me.img
        Me.Button290.Location = New System.Drawing.Point(593, 3)
        Me.Button290.Margin = New System.Windows.Forms.Padding(0)
        Me.Button290.Name = "Button290"
        Me.Button290.Size = New System.Drawing.Size(29, 22)
        Me.Button290.TabIndex = 75
        Me.Button290.TabStop = False
        Me.Button290.Tag = "19"
        Me.Button290.UseMnemonic = False
        Me.Button290.UseVisualStyleBackColor = False
        '
        'Button291
        '
        Me.Button291.BackColor = System.Drawing.Color.Transparent
        Me.Button291.FlatAppearance.BorderSize = 0
        Me.Button291.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button291.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button291.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button291.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button291.ImageIndex = 0
        Me.Button291.ImageList = Me.img
        Me.Button291.Location = New System.Drawing.Point(565, 3)
        Me.Button291.Margin = New System.Windows.Forms.Padding(0)
        Me.Button291.Name = "Button291"
        Me.Button291.Size = New System.Drawing.Size(29, 22)
        Me.Button291.TabIndex = 74
        Me.Button291.TabStop = False
        Me.Button291.Tag = "18"
        Me.Button291.UseMnemonic = False
        Me.Button291.UseVisualStyleBackColor = False
        '
        'Button292
        '
        Me.Button292.BackColor = System.Drawing.Color.Transparent
        Me.Button292.FlatAppearance.BorderSize = 0
        Me.Button292.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button292.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button292.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button292.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button292.ImageIndex = 0
        Me.Button292.ImageList = Me.img
        Me.Button292.Location = New System.Drawing.Point(537, 3)
        Me.Button292.Margin = New System.Windows.Forms.Padding(0)
        Me.Button292.Name = "Button292"
        Me.Button292.Size = New System.Drawing.Size(29, 22)
        Me.Button292.TabIndex = 73
        Me.Button292.TabStop = False
        Me.Button292.Tag = "17"
        Me.Button292.UseMnemonic = False
        Me.Button292.UseVisualStyleBackColor = False
        '
        'Button293
        '
        Me.Button293.BackColor = System.Drawing.Color.Transparent
        Me.Button293.FlatAppearance.BorderSize = 0
        Me.Button293.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button293.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button293.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button293.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button293.ImageIndex = 0
        Me.Button293.ImageList = Me.img
        Me.Button293.Location = New System.Drawing.Point(509, 3)
        Me.Button293.Margin = New System.Windows.Forms.Padding(0)
        Me.Button293.Name = "Button293"
        Me.Button293.Size = New System.Drawing.Size(29, 22)
        Me.Button293.TabIndex = 72
        Me.Button293.TabStop = False
        Me.Button293.Tag = "16"
        Me.Button293.UseMnemonic = False
        Me.Button293.UseVisualStyleBackColor = False
        '
        'Button294
        '
        Me.Button294.BackColor = System.Drawing.Color.Transparent
        Me.Button294.FlatAppearance.BorderSize = 0
        Me.Button294.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button294.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button294.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button294.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button294.ImageIndex = 0
        Me.Button294.ImageList = Me.img
        Me.Button294.Location = New System.Drawing.Point(481, 3)
        Me.Button294.Margin = New System.Windows.Forms.Padding(0)
        Me.Button294.Name = "Button294"
        Me.Button294.Size = New System.Drawing.Size(29, 22)
        Me.Button294.TabIndex = 71
        Me.Button294.TabStop = False
        Me.Button294.Tag = "15"
        Me.Button294.UseMnemonic = False
        Me.Button294.UseVisualStyleBackColor = False
        '
        'Button295
        '
        Me.Button295.BackColor = System.Drawing.Color.Transparent
        Me.Button295.FlatAppearance.BorderSize = 0
        Me.Button295.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button295.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button295.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button295.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button295.ImageIndex = 0
        Me.Button295.ImageList = Me.img
        Me.Button295.Location = New System.Drawing.Point(453, 3)
        Me.Button295.Margin = New System.Windows.Forms.Padding(0)
        Me.Button295.Name = "Button295"
        Me.Button295.Size = New System.Drawing.Size(29, 22)
        Me.Button295.TabIndex = 70
        Me.Button295.TabStop = False
        Me.Button295.Tag = "14"
        Me.Button295.UseMnemonic = False
        Me.Button295.UseVisualStyleBackColor = False
        '
        'Button296
        '
        Me.Button296.BackColor = System.Drawing.Color.Transparent
        Me.Button296.FlatAppearance.BorderSize = 0
        Me.Button296.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button296.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button296.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button296.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button296.ImageIndex = 0
        Me.Button296.ImageList = Me.img
        Me.Button296.Location = New System.Drawing.Point(425, 3)
        Me.Button296.Margin = New System.Windows.Forms.Padding(0)
        Me.Button296.Name = "Button296"
        Me.Button296.Size = New System.Drawing.Size(29, 22)
        Me.Button296.TabIndex = 3
        Me.Button296.TabStop = False
        Me.Button296.Tag = "13"
        Me.Button296.UseMnemonic = False
        Me.Button296.UseVisualStyleBackColor = False
        '
        'Button297
        '
        Me.Button297.BackColor = System.Drawing.Color.Transparent
        Me.Button297.FlatAppearance.BorderSize = 0
        Me.Button297.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button297.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button297.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button297.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button297.ImageIndex = 0
        Me.Button297.ImageList = Me.img
        Me.Button297.Location = New System.Drawing.Point(397, 3)
        Me.Button297.Margin = New System.Windows.Forms.Padding(0)
        Me.Button297.Name = "Button297"
        Me.Button297.Size = New System.Drawing.Size(29, 22)
        Me.Button297.TabIndex = 69
        Me.Button297.TabStop = False
        Me.Button297.Tag = "12"
        Me.Button297.UseMnemonic = False
        Me.Button297.UseVisualStyleBackColor = False
        '
        'Button298
        '
        Me.Button298.BackColor = System.Drawing.Color.Transparent
        Me.Button298.FlatAppearance.BorderSize = 0
        Me.Button298.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button298.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button298.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button298.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button298.ImageIndex = 0
        Me.Button298.ImageList = Me.img
        Me.Button298.Location = New System.Drawing.Point(369, 3)
        Me.Button298.Margin = New System.Windows.Forms.Padding(0)
        Me.Button298.Name = "Button298"
        Me.Button298.Size = New System.Drawing.Size(29, 22)
        Me.Button298.TabIndex = 68
        Me.Button298.TabStop = False
        Me.Button298.Tag = "11"
        Me.Button298.UseMnemonic = False
        Me.Button298.UseVisualStyleBackColor = False
        '
        'Button299
        '
        Me.Button299.BackColor = System.Drawing.Color.Transparent
        Me.Button299.FlatAppearance.BorderSize = 0
        Me.Button299.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button299.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button299.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button299.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button299.ImageIndex = 0
        Me.Button299.ImageList = Me.img
        Me.Button299.Location = New System.Drawing.Point(341, 3)
        Me.Button299.Margin = New System.Windows.Forms.Padding(0)
        Me.Button299.Name = "Button299"
        Me.Button299.Size = New System.Drawing.Size(29, 22)
        Me.Button299.TabIndex = 9
        Me.Button299.TabStop = False
        Me.Button299.Tag = "10"
        Me.Button299.UseMnemonic = False
        Me.Button299.UseVisualStyleBackColor = False
        '
        'Button300
        '
        Me.Button300.BackColor = System.Drawing.Color.Transparent
        Me.Button300.FlatAppearance.BorderSize = 0
        Me.Button300.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button300.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button300.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button300.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button300.ImageIndex = 0
        Me.Button300.ImageList = Me.img
        Me.Button300.Location = New System.Drawing.Point(313, 3)
        Me.Button300.Margin = New System.Windows.Forms.Padding(0)
        Me.Button300.Name = "Button300"
        Me.Button300.Size = New System.Drawing.Size(29, 22)
        Me.Button300.TabIndex = 8
        Me.Button300.TabStop = False
        Me.Button300.Tag = "9"
        Me.Button300.UseMnemonic = False
        Me.Button300.UseVisualStyleBackColor = False
        '
        'Button301
        '
        Me.Button301.BackColor = System.Drawing.Color.Transparent
        Me.Button301.FlatAppearance.BorderSize = 0
        Me.Button301.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button301.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button301.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button301.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button301.ImageIndex = 0
        Me.Button301.ImageList = Me.img
        Me.Button301.Location = New System.Drawing.Point(285, 3)
        Me.Button301.Margin = New System.Windows.Forms.Padding(0)
        Me.Button301.Name = "Button301"
        Me.Button301.Size = New System.Drawing.Size(29, 22)
        Me.Button301.TabIndex = 7
        Me.Button301.TabStop = False
        Me.Button301.Tag = "8"
        Me.Button301.UseMnemonic = False
        Me.Button301.UseVisualStyleBackColor = False
        '
        'Button302
        '
        Me.Button302.BackColor = System.Drawing.Color.Transparent
        Me.Button302.FlatAppearance.BorderSize = 0
        Me.Button302.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button302.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button302.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button302.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button302.ImageIndex = 0
        Me.Button302.ImageList = Me.img
        Me.Button302.Location = New System.Drawing.Point(257, 3)
        Me.Button302.Margin = New System.Windows.Forms.Padding(0)
        Me.Button302.Name = "Button302"
        Me.Button302.Size = New System.Drawing.Size(29, 22)
        Me.Button302.TabIndex = 6
        Me.Button302.TabStop = False
        Me.Button302.Tag = "7"
        Me.Button302.UseMnemonic = False
        Me.Button302.UseVisualStyleBackColor = False
        '
        'Button303
        '
        Me.Button303.BackColor = System.Drawing.Color.Transparent
        Me.Button303.FlatAppearance.BorderSize = 0
        Me.Button303.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button303.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button303.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button303.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button303.ImageIndex = 0
        Me.Button303.ImageList = Me.img
        Me.Button303.Location = New System.Drawing.Point(229, 3)
        Me.Button303.Margin = New System.Windows.Forms.Padding(0)
        Me.Button303.Name = "Button303"
        Me.Button303.Size = New System.Drawing.Size(29, 22)
        Me.Button303.TabIndex = 5
        Me.Button303.TabStop = False
        Me.Button303.Tag = "6"
        Me.Button303.UseMnemonic = False
        Me.Button303.UseVisualStyleBackColor = False
        '
        'Button304
        '
        Me.Button304.BackColor = System.Drawing.Color.Transparent
        Me.Button304.FlatAppearance.BorderSize = 0
        Me.Button304.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button304.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button304.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button304.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button304.ImageIndex = 0
        Me.Button304.ImageList = Me.img
        Me.Button304.Location = New System.Drawing.Point(201, 3)
        Me.Button304.Margin = New System.Windows.Forms.Padding(0)
        Me.Button304.Name = "Button304"
        Me.Button304.Size = New System.Drawing.Size(29, 22)
        Me.Button304.TabIndex = 4
        Me.Button304.TabStop = False
        Me.Button304.Tag = "5"
        Me.Button304.UseMnemonic = False
        Me.Button304.UseVisualStyleBackColor = False
        '
        'Button305
        '
        Me.Button305.BackColor = System.Drawing.Color.Transparent
        Me.Button305.FlatAppearance.BorderSize = 0
        Me.Button305.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button305.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button305.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button305.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button305.ImageIndex = 0
        Me.Button305.ImageList = Me.img
        Me.Button305.Location = New System.Drawing.Point(173, 3)
        Me.Button305.Margin = New System.Windows.Forms.Padding(0)
        Me.Button305.Name = "Button305"
        Me.Button305.Size = New System.Drawing.Size(29, 22)
        Me.Button305.TabIndex = 3
        Me.Button305.TabStop = False
        Me.Button305.Tag = "4"
        Me.Button305.UseMnemonic = False
        Me.Button305.UseVisualStyleBackColor = False
        '
        'Button306
        '
        Me.Button306.BackColor = System.Drawing.Color.Transparent
        Me.Button306.FlatAppearance.BorderSize = 0
        Me.Button306.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button306.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button306.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button306.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button306.ImageIndex = 0
        Me.Button306.ImageList = Me.img
        Me.Button306.Location = New System.Drawing.Point(145, 3)
        Me.Button306.Margin = New System.Windows.Forms.Padding(0)
        Me.Button306.Name = "Button306"
        Me.Button306.Size = New System.Drawing.Size(29, 22)
        Me.Button306.TabIndex = 2
        Me.Button306.TabStop = False
        Me.Button306.Tag = "3"
        Me.Button306.UseMnemonic = False
        Me.Button306.UseVisualStyleBackColor = False
        '
        'Button307
        '
        Me.Button307.BackColor = System.Drawing.Color.Transparent
        Me.Button307.FlatAppearance.BorderSize = 0
        Me.Button307.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button307.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button307.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button307.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button307.ImageIndex = 0
        Me.Button307.ImageList = Me.img
        Me.Button307.Location = New System.Drawing.Point(117, 3)
        Me.Button307.Margin = New System.Windows.Forms.Padding(0)
        Me.Button307.Name = "Button307"
        Me.Button307.Size = New System.Drawing.Size(29, 22)
        Me.Button307.TabIndex = 1
        Me.Button307.TabStop = False
        Me.Button307.Tag = "2"
        Me.Button307.UseMnemonic = False
        Me.Button307.UseVisualStyleBackColor = False
        '
        'Button308
        '
        Me.Button308.BackColor = System.Drawing.Color.Transparent
        Me.Button308.FlatAppearance.BorderSize = 0
        Me.Button308.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button308.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button308.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button308.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button308.ImageIndex = 0
        Me.Button308.ImageList = Me.img
        Me.Button308.Location = New System.Drawing.Point(89, 3)
        Me.Button308.Margin = New System.Windows.Forms.Padding(0)
        Me.Button308.Name = "Button308"
        Me.Button308.Size = New System.Drawing.Size(29, 22)
        Me.Button308.TabIndex = 0
        Me.Button308.TabStop = False
        Me.Button308.Tag = "1"
        Me.Button308.UseMnemonic = False
        Me.Button308.UseVisualStyleBackColor = False
        '
        'lblOct
        '
        Me.lblOct.AutoSize = True
        Me.lblOct.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOct.Location = New System.Drawing.Point(12, 7)
        Me.lblOct.Name = "lblOct"
        Me.lblOct.Size = New System.Drawing.Size(52, 13)
        Me.lblOct.TabIndex = 0
        Me.lblOct.Text = "October"
        '
        'pnl9
        '
        Me.pnl9.BackColor = System.Drawing.Color.LightSteelBlue
        Me.pnl9.Controls.Add(Me.Button248)
        Me.pnl9.Controls.Add(Me.Button249)
        Me.pnl9.Controls.Add(Me.Button250)
        Me.pnl9.Controls.Add(Me.Button251)
        Me.pnl9.Controls.Add(Me.Button252)
        Me.pnl9.Controls.Add(Me.Button253)
        Me.pnl9.Controls.Add(Me.Button254)
        Me.pnl9.Controls.Add(Me.Button255)
        Me.pnl9.Controls.Add(Me.Button256)
        Me.pnl9.Controls.Add(Me.Button257)
        Me.pnl9.Controls.Add(Me.Button258)
        Me.pnl9.Controls.Add(Me.Button259)
        Me.pnl9.Controls.Add(Me.Button260)
        Me.pnl9.Controls.Add(Me.Button261)
        Me.pnl9.Controls.Add(Me.Button262)
        Me.pnl9.Controls.Add(Me.Button263)
        Me.pnl9.Controls.Add(Me.Button264)
        Me.pnl9.Controls.Add(Me.Button265)
        Me.pnl9.Controls.Add(Me.Button266)
        Me.pnl9.Controls.Add(Me.Button267)
        Me.pnl9.Controls.Add(Me.Button268)
        Me.pnl9.Controls.Add(Me.Button269)
        Me.pnl9.Controls.Add(Me.Button270)
        Me.pnl9.Controls.Add(Me.Button271)
        Me.pnl9.Controls.Add(Me.Button272)
        Me.pnl9.Controls.Add(Me.Button273)
        Me.pnl9.Controls.Add(Me.Button274)
        Me.pnl9.Controls.Add(Me.Button275)
        Me.pnl9.Controls.Add(Me.Button276)
        Me.pnl9.Controls.Add(Me.Button277)
        Me.pnl9.Controls.Add(Me.lblSep)
        Me.pnl9.Location = New System.Drawing.Point(0, 247)
        Me.pnl9.Name = "pnl9"
        Me.pnl9.Size = New System.Drawing.Size(978, 27)
        Me.pnl9.TabIndex = 74
        Me.pnl9.Tag = "9"
        '
        'Button248
        '
        Me.Button248.BackColor = System.Drawing.Color.Transparent
        Me.Button248.FlatAppearance.BorderSize = 0
        Me.Button248.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button248.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button248.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button248.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button248.ImageIndex = 0
        Me.Button248.ImageList = Me.img
        Me.Button248.Location = New System.Drawing.Point(901, 3)
        Me.Button248.Margin = New System.Windows.Forms.Padding(0)
        Me.Button248.Name = "Button248"
        Me.Button248.Size = New System.Drawing.Size(29, 22)
        Me.Button248.TabIndex = 86
        Me.Button248.TabStop = False
        Me.Button248.Tag = "30"
        Me.Button248.UseMnemonic = False
        Me.Button248.UseVisualStyleBackColor = False
        '
        'Button249
        '
        Me.Button249.BackColor = System.Drawing.Color.Transparent
        Me.Button249.FlatAppearance.BorderSize = 0
        Me.Button249.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button249.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button249.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button249.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button249.ImageIndex = 0
        Me.Button249.ImageList = Me.img
        Me.Button249.Location = New System.Drawing.Point(873, 3)
        Me.Button249.Margin = New System.Windows.Forms.Padding(0)
        Me.Button249.Name = "Button249"
        Me.Button249.Size = New System.Drawing.Size(29, 22)
        Me.Button249.TabIndex = 85
        Me.Button249.TabStop = False
        Me.Button249.Tag = "29"
        Me.Button249.UseMnemonic = False
        Me.Button249.UseVisualStyleBackColor = False
        '
        'Button250
        '
        Me.Button250.BackColor = System.Drawing.Color.Transparent
        Me.Button250.FlatAppearance.BorderSize = 0
        Me.Button250.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button250.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button250.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button250.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button250.ImageIndex = 0
        Me.Button250.ImageList = Me.img
        Me.Button250.Location = New System.Drawing.Point(845, 3)
        Me.Button250.Margin = New System.Windows.Forms.Padding(0)
        Me.Button250.Name = "Button250"
        Me.Button250.Size = New System.Drawing.Size(29, 22)
        Me.Button250.TabIndex = 84
        Me.Button250.TabStop = False
        Me.Button250.Tag = "28"
        Me.Button250.UseMnemonic = False
        Me.Button250.UseVisualStyleBackColor = False
        '
        'Button251
        '
        Me.Button251.BackColor = System.Drawing.Color.Transparent
        Me.Button251.FlatAppearance.BorderSize = 0
        Me.Button251.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button251.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button251.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button251.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button251.ImageIndex = 0
        Me.Button251.ImageList = Me.img
        Me.Button251.Location = New System.Drawing.Point(817, 3)
        Me.Button251.Margin = New System.Windows.Forms.Padding(0)
        Me.Button251.Name = "Button251"
        Me.Button251.Size = New System.Drawing.Size(29, 22)
        Me.Button251.TabIndex = 83
        Me.Button251.TabStop = False
        Me.Button251.Tag = "27"
        Me.Button251.UseMnemonic = False
        Me.Button251.UseVisualStyleBackColor = False
        '
        'Button252
        '
        Me.Button252.BackColor = System.Drawing.Color.Transparent
        Me.Button252.FlatAppearance.BorderSize = 0
        Me.Button252.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button252.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button252.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button252.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button252.ImageIndex = 0
        Me.Button252.ImageList = Me.img
        Me.Button252.Location = New System.Drawing.Point(789, 3)
        Me.Button252.Margin = New System.Windows.Forms.Padding(0)
        Me.Button252.Name = "Button252"
        Me.Button252.Size = New System.Drawing.Size(29, 22)
        Me.Button252.TabIndex = 82
        Me.Button252.TabStop = False
        Me.Button252.Tag = "26"
        Me.Button252.UseMnemonic = False
        Me.Button252.UseVisualStyleBackColor = False
        '
        'Button253
        '
        Me.Button253.BackColor = System.Drawing.Color.Transparent
        Me.Button253.FlatAppearance.BorderSize = 0
        Me.Button253.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button253.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button253.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button253.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button253.ImageIndex = 0
        Me.Button253.ImageList = Me.img
        Me.Button253.Location = New System.Drawing.Point(761, 3)
        Me.Button253.Margin = New System.Windows.Forms.Padding(0)
        Me.Button253.Name = "Button253"
        Me.Button253.Size = New System.Drawing.Size(29, 22)
        Me.Button253.TabIndex = 81
        Me.Button253.TabStop = False
        Me.Button253.Tag = "25"
        Me.Button253.UseMnemonic = False
        Me.Button253.UseVisualStyleBackColor = False
        '
        'Button254
        '
        Me.Button254.BackColor = System.Drawing.Color.Transparent
        Me.Button254.FlatAppearance.BorderSize = 0
        Me.Button254.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button254.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button254.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button254.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button254.ImageIndex = 0
        Me.Button254.ImageList = Me.img
        Me.Button254.Location = New System.Drawing.Point(733, 3)
        Me.Button254.Margin = New System.Windows.Forms.Padding(0)
        Me.Button254.Name = "Button254"
        Me.Button254.Size = New System.Drawing.Size(29, 22)
        Me.Button254.TabIndex = 80
        Me.Button254.TabStop = False
        Me.Button254.Tag = "24"
        Me.Button254.UseMnemonic = False
        Me.Button254.UseVisualStyleBackColor = False
        '
        'Button255
        '
        Me.Button255.BackColor = System.Drawing.Color.Transparent
        Me.Button255.FlatAppearance.BorderSize = 0
        Me.Button255.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button255.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button255.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button255.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button255.ImageIndex = 0
        Me.Button255.ImageList = Me.img
        Me.Button255.Location = New System.Drawing.Point(705, 3)
        Me.Button255.Margin = New System.Windows.Forms.Padding(0)
        Me.Button255.Name = "Button255"
        Me.Button255.Size = New System.Drawing.Size(29, 22)
        Me.Button255.TabIndex = 79
        Me.Button255.TabStop = False
        Me.Button255.Tag = "23"
        Me.Button255.UseMnemonic = False
        Me.Button255.UseVisualStyleBackColor = False
        '
        'Button256
        '
        Me.Button256.BackColor = System.Drawing.Color.Transparent
        Me.Button256.FlatAppearance.BorderSize = 0
        Me.Button256.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button256.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button256.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button256.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button256.ImageIndex = 0
        Me.Button256.ImageList = Me.img
        Me.Button256.Location = New System.Drawing.Point(677, 3)
        Me.Button256.Margin = New System.Windows.Forms.Padding(0)
        Me.Button256.Name = "Button256"
        Me.Button256.Size = New System.Drawing.Size(29, 22)
        Me.Button256.TabIndex = 78
        Me.Button256.TabStop = False
        Me.Button256.Tag = "22"
        Me.Button256.UseMnemonic = False
        Me.Button256.UseVisualStyleBackColor = False
        '
        'Button257
        '
        Me.Button257.BackColor = System.Drawing.Color.Transparent
        Me.Button257.FlatAppearance.BorderSize = 0
        Me.Button257.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button257.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button257.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button257.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button257.ImageIndex = 0
        Me.Button257.ImageList = Me.img
        Me.Button257.Location = New System.Drawing.Point(649, 3)
        Me.Button257.Margin = New System.Windows.Forms.Padding(0)
        Me.Button257.Name = "Button257"
        Me.Button257.Size = New System.Drawing.Size(29, 22)
        Me.Button257.TabIndex = 77
        Me.Button257.TabStop = False
        Me.Button257.Tag = "21"
        Me.Button257.UseMnemonic = False
        Me.Button257.UseVisualStyleBackColor = False
        '
        'Button258
        '
        Me.Button258.BackColor = System.Drawing.Color.Transparent
        Me.Button258.FlatAppearance.BorderSize = 0
        Me.Button258.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button258.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button258.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button258.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button258.ImageIndex = 0
        Me.Button258.ImageList = Me.img
        Me.Button258.Location = New System.Drawing.Point(621, 3)
        Me.Button258.Margin = New System.Windows.Forms.Padding(0)
        Me.Button258.Name = "Button258"
        Me.Button258.Size = New System.Drawing.Size(29, 22)
        Me.Button258.TabIndex = 76
        Me.Button258.TabStop = False
        Me.Button258.Tag = "20"
        Me.Button258.UseMnemonic = False
        Me.Button258.UseVisualStyleBackColor = False
        '
        'Button259
        '
        Me.Button259.BackColor = System.Drawing.Color.Transparent
        Me.Button259.FlatAppearance.BorderSize = 0
        Me.Button259.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button259.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button259.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button259.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button259.ImageIndex = 0
        Me.Button259.ImageList = Me.img
        Me.Button259.Location = New System.Drawing.Point(593, 3)
        Me.Button259.Margin = New System.Windows.Forms.Padding(0)
        Me.Button259.Name = "Button259"
        Me.Button259.Size = New System.Drawing.Size(29, 22)
        Me.Button259.TabIndex = 75
        Me.Button259.TabStop = False
        Me.Button259.Tag = "19"
        Me.Button259.UseMnemonic = False
        Me.Button259.UseVisualStyleBackColor = False
        '
        'Button260
        '
        Me.Button260.BackColor = System.Drawing.Color.Transparent
        Me.Button260.FlatAppearance.BorderSize = 0
        Me.Button260.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button260.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button260.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button260.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button260.ImageIndex = 0
        Me.Button260.ImageList = Me.img
        Me.Button260.Location = New System.Drawing.Point(565, 3)
        Me.Button260.Margin = New System.Windows.Forms.Padding(0)
        Me.Button260.Name = "Button260"
        Me.Button260.Size = New System.Drawing.Size(29, 22)
        Me.Button260.TabIndex = 74
        Me.Button260.TabStop = False
        Me.Button260.Tag = "18"
        Me.Button260.UseMnemonic = False
        Me.Button260.UseVisualStyleBackColor = False
        '
        'Button261
        '
        Me.Button261.BackColor = System.Drawing.Color.Transparent
        Me.Button261.FlatAppearance.BorderSize = 0
        Me.Button261.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button261.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button261.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button261.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button261.ImageIndex = 0
        Me.Button261.ImageList = Me.img
        Me.Button261.Location = New System.Drawing.Point(537, 3)
        Me.Button261.Margin = New System.Windows.Forms.Padding(0)
        Me.Button261.Name = "Button261"
        Me.Button261.Size = New System.Drawing.Size(29, 22)
        Me.Button261.TabIndex = 73
        Me.Button261.TabStop = False
        Me.Button261.Tag = "17"
        Me.Button261.UseMnemonic = False
        Me.Button261.UseVisualStyleBackColor = False
        '
        'Button262
        '
        Me.Button262.BackColor = System.Drawing.Color.Transparent
        Me.Button262.FlatAppearance.BorderSize = 0
        Me.Button262.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button262.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button262.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button262.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button262.ImageIndex = 0
        Me.Button262.ImageList = Me.img
        Me.Button262.Location = New System.Drawing.Point(509, 3)
        Me.Button262.Margin = New System.Windows.Forms.Padding(0)
        Me.Button262.Name = "Button262"
        Me.Button262.Size = New System.Drawing.Size(29, 22)
        Me.Button262.TabIndex = 72
        Me.Button262.TabStop = False
        Me.Button262.Tag = "16"
        Me.Button262.UseMnemonic = False
        Me.Button262.UseVisualStyleBackColor = False
        '
        'Button263
        '
        Me.Button263.BackColor = System.Drawing.Color.Transparent
        Me.Button263.FlatAppearance.BorderSize = 0
        Me.Button263.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button263.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button263.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button263.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button263.ImageIndex = 0
        Me.Button263.ImageList = Me.img
        Me.Button263.Location = New System.Drawing.Point(481, 3)
        Me.Button263.Margin = New System.Windows.Forms.Padding(0)
        Me.Button263.Name = "Button263"
        Me.Button263.Size = New System.Drawing.Size(29, 22)
        Me.Button263.TabIndex = 71
        Me.Button263.TabStop = False
        Me.Button263.Tag = "15"
        Me.Button263.UseMnemonic = False
        Me.Button263.UseVisualStyleBackColor = False
        '
        'Button264
        '
        Me.Button264.BackColor = System.Drawing.Color.Transparent
        Me.Button264.FlatAppearance.BorderSize = 0
        Me.Button264.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button264.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button264.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button264.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button264.ImageIndex = 0
        Me.Button264.ImageList = Me.img
        Me.Button264.Location = New System.Drawing.Point(453, 3)
        Me.Button264.Margin = New System.Windows.Forms.Padding(0)
        Me.Button264.Name = "Button264"
        Me.Button264.Size = New System.Drawing.Size(29, 22)
        Me.Button264.TabIndex = 70
        Me.Button264.TabStop = False
        Me.Button264.Tag = "14"
        Me.Button264.UseMnemonic = False
        Me.Button264.UseVisualStyleBackColor = False
        '
        'Button265
        '
        Me.Button265.BackColor = System.Drawing.Color.Transparent
        Me.Button265.FlatAppearance.BorderSize = 0
        Me.Button265.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button265.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button265.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button265.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button265.ImageIndex = 0
        Me.Button265.ImageList = Me.img
        Me.Button265.Location = New System.Drawing.Point(425, 3)
        Me.Button265.Margin = New System.Windows.Forms.Padding(0)
        Me.Button265.Name = "Button265"
        Me.Button265.Size = New System.Drawing.Size(29, 22)
        Me.Button265.TabIndex = 3
        Me.Button265.TabStop = False
        Me.Button265.Tag = "13"
        Me.Button265.UseMnemonic = False
        Me.Button265.UseVisualStyleBackColor = False
        '
        'Button266
        '
        Me.Button266.BackColor = System.Drawing.Color.Transparent
        Me.Button266.FlatAppearance.BorderSize = 0
        Me.Button266.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button266.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button266.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button266.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button266.ImageIndex = 0
        Me.Button266.ImageList = Me.img
        Me.Button266.Location = New System.Drawing.Point(397, 3)
        Me.Button266.Margin = New System.Windows.Forms.Padding(0)
        Me.Button266.Name = "Button266"
        Me.Button266.Size = New System.Drawing.Size(29, 22)
        Me.Button266.TabIndex = 69
        Me.Button266.TabStop = False
        Me.Button266.Tag = "12"
        Me.Button266.UseMnemonic = False
        Me.Button266.UseVisualStyleBackColor = False
        '
        'Button267
        '
        Me.Button267.BackColor = System.Drawing.Color.Transparent
        Me.Button267.FlatAppearance.BorderSize = 0
        Me.Button267.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button267.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button267.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button267.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button267.ImageIndex = 0
        Me.Button267.ImageList = Me.img
        Me.Button267.Location = New System.Drawing.Point(369, 3)
        Me.Button267.Margin = New System.Windows.Forms.Padding(0)
        Me.Button267.Name = "Button267"
        Me.Button267.Size = New System.Drawing.Size(29, 22)
        Me.Button267.TabIndex = 68
        Me.Button267.TabStop = False
        Me.Button267.Tag = "11"
        Me.Button267.UseMnemonic = False
        Me.Button267.UseVisualStyleBackColor = False
        '
        'Button268
        '
        Me.Button268.BackColor = System.Drawing.Color.Transparent
        Me.Button268.FlatAppearance.BorderSize = 0
        Me.Button268.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button268.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button268.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button268.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button268.ImageIndex = 0
        Me.Button268.ImageList = Me.img
        Me.Button268.Location = New System.Drawing.Point(341, 3)
        Me.Button268.Margin = New System.Windows.Forms.Padding(0)
        Me.Button268.Name = "Button268"
        Me.Button268.Size = New System.Drawing.Size(29, 22)
        Me.Button268.TabIndex = 9
        Me.Button268.TabStop = False
        Me.Button268.Tag = "10"
        Me.Button268.UseMnemonic = False
        Me.Button268.UseVisualStyleBackColor = False
        '
        'Button269
        '
        Me.Button269.BackColor = System.Drawing.Color.Transparent
        Me.Button269.FlatAppearance.BorderSize = 0
        Me.Button269.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button269.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button269.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button269.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button269.ImageIndex = 0
        Me.Button269.ImageList = Me.img
        Me.Button269.Location = New System.Drawing.Point(313, 3)
        Me.Button269.Margin = New System.Windows.Forms.Padding(0)
        Me.Button269.Name = "Button269"
        Me.Button269.Size = New System.Drawing.Size(29, 22)
        Me.Button269.TabIndex = 8
        Me.Button269.TabStop = False
        Me.Button269.Tag = "9"
        Me.Button269.UseMnemonic = False
        Me.Button269.UseVisualStyleBackColor = False
        '
        'Button270
        '
        Me.Button270.BackColor = System.Drawing.Color.Transparent
        Me.Button270.FlatAppearance.BorderSize = 0
        Me.Button270.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button270.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button270.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    End Sub

#End Region

End Class
