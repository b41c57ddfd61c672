Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'Button193
        '
        Me.Button193.Size = New System.Drawing.Size(29, 22)
        Me.Button193.TabIndex = 79
        Me.Button193.TabStop = False
        Me.Button193.Tag = "23"
        Me.Button193.UseMnemonic = False
        Me.Button193.UseVisualStyleBackColor = False
        '
        'Button194
        '
        Me.Button194.BackColor = System.Drawing.Color.Transparent
        Me.Button194.FlatAppearance.BorderSize = 0
        Me.Button194.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button194.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button194.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button194.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button194.ImageIndex = 0
        Me.Button194.ImageList = Me.img
        Me.Button194.Location = New System.Drawing.Point(677, 3)
        Me.Button194.Margin = New System.Windows.Forms.Padding(0)
        Me.Button194.Name = "Button194"
        Me.Button194.Size = New System.Drawing.Size(29, 22)
        Me.Button194.TabIndex = 78
        Me.Button194.TabStop = False
        Me.Button194.Tag = "22"
        Me.Button194.UseMnemonic = False
        Me.Button194.UseVisualStyleBackColor = False
        '
        'Button195
        '
        Me.Button195.BackColor = System.Drawing.Color.Transparent
        Me.Button195.FlatAppearance.BorderSize = 0
        Me.Button195.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button195.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button195.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button195.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button195.ImageIndex = 0
        Me.Button195.ImageList = Me.img
        Me.Button195.Location = New System.Drawing.Point(649, 3)
        Me.Button195.Margin = New System.Windows.Forms.Padding(0)
        Me.Button195.Name = "Button195"
        Me.Button195.Size = New System.Drawing.Size(29, 22)
        Me.Button195.TabIndex = 77
        Me.Button195.TabStop = False
        Me.Button195.Tag = "21"
        Me.Button195.UseMnemonic = False
        Me.Button195.UseVisualStyleBackColor = False
        '
        'Button196
        '
        Me.Button196.BackColor = System.Drawing.Color.Transparent
        Me.Button196.FlatAppearance.BorderSize = 0
        Me.Button196.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button196.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button196.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button196.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button196.ImageIndex = 0
        Me.Button196.ImageList = Me.img
        Me.Button196.Location = New System.Drawing.Point(621, 3)
        Me.Button196.Margin = New System.Windows.Forms.Padding(0)
        Me.Button196.Name = "Button196"
        Me.Button196.Size = New System.Drawing.Size(29, 22)
        Me.Button196.TabIndex = 76
        Me.Button196.TabStop = False
        Me.Button196.Tag = "20"
        Me.Button196.UseMnemonic = False
        Me.Button196.UseVisualStyleBackColor = False
        '
        'Button197
        '
        Me.Button197.BackColor = System.Drawing.Color.Transparent
        Me.Button197.FlatAppearance.BorderSize = 0
        Me.Button197.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button197.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button197.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button197.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button197.ImageIndex = 0
        Me.Button197.ImageList = Me.img
        Me.Button197.Location = New System.Drawing.Point(593, 3)
        Me.Button197.Margin = New System.Windows.Forms.Padding(0)
        Me.Button197.Name = "Button197"
        Me.Button197.Size = New System.Drawing.Size(29, 22)
        Me.Button197.TabIndex = 75
        Me.Button197.TabStop = False
        Me.Button197.Tag = "19"
        Me.Button197.UseMnemonic = False
        Me.Button197.UseVisualStyleBackColor = False
        '
        'Button198
        '
        Me.Button198.BackColor = System.Drawing.Color.Transparent
        Me.Button198.FlatAppearance.BorderSize = 0
        Me.Button198.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button198.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button198.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button198.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button198.ImageIndex = 0
        Me.Button198.ImageList = Me.img
        Me.Button198.Location = New System.Drawing.Point(565, 3)
        Me.Button198.Margin = New System.Windows.Forms.Padding(0)
        Me.Button198.Name = "Button198"
        Me.Button198.Size = New System.Drawing.Size(29, 22)
        Me.Button198.TabIndex = 74
        Me.Button198.TabStop = False
        Me.Button198.Tag = "18"
        Me.Button198.UseMnemonic = False
        Me.Button198.UseVisualStyleBackColor = False
        '
        'Button199
        '
        Me.Button199.BackColor = System.Drawing.Color.Transparent
        Me.Button199.FlatAppearance.BorderSize = 0
        Me.Button199.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button199.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button199.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button199.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button199.ImageIndex = 0
        Me.Button199.ImageList = Me.img
        Me.Button199.Location = New System.Drawing.Point(537, 3)
        Me.Button199.Margin = New System.Windows.Forms.Padding(0)
        Me.Button199.Name = "Button199"
        Me.Button199.Size = New System.Drawing.Size(29, 22)
        Me.Button199.TabIndex = 73
        Me.Button199.TabStop = False
        Me.Button199.Tag = "17"
        Me.Button199.UseMnemonic = False
        Me.Button199.UseVisualStyleBackColor = False
        '
        'Button200
        '
        Me.Button200.BackColor = System.Drawing.Color.Transparent
        Me.Button200.FlatAppearance.BorderSize = 0
        Me.Button200.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button200.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button200.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button200.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button200.ImageIndex = 0
        Me.Button200.ImageList = Me.img
        Me.Button200.Location = New System.Drawing.Point(509, 3)
        Me.Button200.Margin = New System.Windows.Forms.Padding(0)
        Me.Button200.Name = "Button200"
        Me.Button200.Size = New System.Drawing.Size(29, 22)
        Me.Button200.TabIndex = 72
        Me.Button200.TabStop = False
        Me.Button200.Tag = "16"
        Me.Button200.UseMnemonic = False
        Me.Button200.UseVisualStyleBackColor = False
        '
        'Button201
        '
        Me.Button201.BackColor = System.Drawing.Color.Transparent
        Me.Button201.FlatAppearance.BorderSize = 0
        Me.Button201.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button201.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button201.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button201.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button201.ImageIndex = 0
        Me.Button201.ImageList = Me.img
        Me.Button201.Location = New System.Drawing.Point(481, 3)
        Me.Button201.Margin = New System.Windows.Forms.Padding(0)
        Me.Button201.Name = "Button201"
        Me.Button201.Size = New System.Drawing.Size(29, 22)
        Me.Button201.TabIndex = 71
        Me.Button201.TabStop = False
        Me.Button201.Tag = "15"
        Me.Button201.UseMnemonic = False
        Me.Button201.UseVisualStyleBackColor = False
        '
        'Button202
        '
        Me.Button202.BackColor = System.Drawing.Color.Transparent
        Me.Button202.FlatAppearance.BorderSize = 0
        Me.Button202.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button202.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button202.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button202.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button202.ImageIndex = 0
        Me.Button202.ImageList = Me.img
        Me.Button202.Location = New System.Drawing.Point(453, 3)
        Me.Button202.Margin = New System.Windows.Forms.Padding(0)
        Me.Button202.Name = "Button202"
        Me.Button202.Size = New System.Drawing.Size(29, 22)
        Me.Button202.TabIndex = 70
        Me.Button202.TabStop = False
        Me.Button202.Tag = "14"
        Me.Button202.UseMnemonic = False
        Me.Button202.UseVisualStyleBackColor = False
        '
        'Button203
        '
        Me.Button203.BackColor = System.Drawing.Color.Transparent
        Me.Button203.FlatAppearance.BorderSize = 0
        Me.Button203.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button203.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button203.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button203.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button203.ImageIndex = 0
        Me.Button203.ImageList = Me.img
        Me.Button203.Location = New System.Drawing.Point(425, 3)
        Me.Button203.Margin = New System.Windows.Forms.Padding(0)
        Me.Button203.Name = "Button203"
        Me.Button203.Size = New System.Drawing.Size(29, 22)
        Me.Button203.TabIndex = 3
        Me.Button203.TabStop = False
        Me.Button203.Tag = "13"
        Me.Button203.UseMnemonic = False
        Me.Button203.UseVisualStyleBackColor = False
        '
        'Button204
        '
        Me.Button204.BackColor = System.Drawing.Color.Transparent
        Me.Button204.FlatAppearance.BorderSize = 0
        Me.Button204.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button204.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button204.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button204.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button204.ImageIndex = 0
        Me.Button204.ImageList = Me.img
        Me.Button204.Location = New System.Drawing.Point(397, 3)
        Me.Button204.Margin = New System.Windows.Forms.Padding(0)
        Me.Button204.Name = "Button204"
        Me.Button204.Size = New System.Drawing.Size(29, 22)
        Me.Button204.TabIndex = 69
        Me.Button204.TabStop = False
        Me.Button204.Tag = "12"
        Me.Button204.UseMnemonic = False
        Me.Button204.UseVisualStyleBackColor = False
        '
        'Button205
        '
        Me.Button205.BackColor = System.Drawing.Color.Transparent
        Me.Button205.FlatAppearance.BorderSize = 0
        Me.Button205.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button205.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button205.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button205.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button205.ImageIndex = 0
        Me.Button205.ImageList = Me.img
        Me.Button205.Location = New System.Drawing.Point(369, 3)
        Me.Button205.Margin = New System.Windows.Forms.Padding(0)
        Me.Button205.Name = "Button205"
        Me.Button205.Size = New System.Drawing.Size(29, 22)
        Me.Button205.TabIndex = 68
        Me.Button205.TabStop = False
        Me.Button205.Tag = "11"
        Me.Button205.UseMnemonic = False
        Me.Button205.UseVisualStyleBackColor = False
        '
        'Button206
        '
        Me.Button206.BackColor = System.Drawing.Color.Transparent
        Me.Button206.FlatAppearance.BorderSize = 0
        Me.Button206.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button206.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button206.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button206.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button206.ImageIndex = 0
        Me.Button206.ImageList = Me.img
        Me.Button206.Location = New System.Drawing.Point(341, 3)
        Me.Button206.Margin = New System.Windows.Forms.Padding(0)
        Me.Button206.Name = "Button206"
        Me.Button206.Size = New System.Drawing.Size(29, 22)
        Me.Button206.TabIndex = 9
        Me.Button206.TabStop = False
        Me.Button206.Tag = "10"
        Me.Button206.UseMnemonic = False
        Me.Button206.UseVisualStyleBackColor = False
        '
        'Button207
        '
        Me.Button207.BackColor = System.Drawing.Color.Transparent
        Me.Button207.FlatAppearance.BorderSize = 0
        Me.Button207.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button207.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button207.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button207.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button207.ImageIndex = 0
        Me.Button207.ImageList = Me.img
        Me.Button207.Location = New System.Drawing.Point(313, 3)
        Me.Button207.Margin = New System.Windows.Forms.Padding(0)
        Me.Button207.Name = "Button207"
        Me.Button207.Size = New System.Drawing.Size(29, 22)
        Me.Button207.TabIndex = 8
        Me.Button207.TabStop = False
        Me.Button207.Tag = "9"
        Me.Button207.UseMnemonic = False
        Me.Button207.UseVisualStyleBackColor = False
        '
        'Button208
        '
        Me.Button208.BackColor = System.Drawing.Color.Transparent
        Me.Button208.FlatAppearance.BorderSize = 0
        Me.Button208.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button208.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button208.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button208.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button208.ImageIndex = 0
        Me.Button208.ImageList = Me.img
        Me.Button208.Location = New System.Drawing.Point(285, 3)
        Me.Button208.Margin = New System.Windows.Forms.Padding(0)
        Me.Button208.Name = "Button208"
        Me.Button208.Size = New System.Drawing.Size(29, 22)
        Me.Button208.TabIndex = 7
        Me.Button208.TabStop = False
        Me.Button208.Tag = "8"
        Me.Button208.UseMnemonic = False
        Me.Button208.UseVisualStyleBackColor = False
        '
        'Button209
        '
        Me.Button209.BackColor = System.Drawing.Color.Transparent
        Me.Button209.FlatAppearance.BorderSize = 0
        Me.Button209.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button209.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button209.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button209.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button209.ImageIndex = 0
        Me.Button209.ImageList = Me.img
        Me.Button209.Location = New System.Drawing.Point(257, 3)
        Me.Button209.Margin = New System.Windows.Forms.Padding(0)
        Me.Button209.Name = "Button209"
        Me.Button209.Size = New System.Drawing.Size(29, 22)
        Me.Button209.TabIndex = 6
        Me.Button209.TabStop = False
        Me.Button209.Tag = "7"
        Me.Button209.UseMnemonic = False
        Me.Button209.UseVisualStyleBackColor = False
        '
        'Button210
        '
        Me.Button210.BackColor = System.Drawing.Color.Transparent
        Me.Button210.FlatAppearance.BorderSize = 0
        Me.Button210.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button210.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button210.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button210.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button210.ImageIndex = 0
        Me.Button210.ImageList = Me.img
        Me.Button210.Location = New System.Drawing.Point(229, 3)
        Me.Button210.Margin = New System.Windows.Forms.Padding(0)
        Me.Button210.Name = "Button210"
        Me.Button210.Size = New System.Drawing.Size(29, 22)
        Me.Button210.TabIndex = 5
        Me.Button210.TabStop = False
        Me.Button210.Tag = "6"
        Me.Button210.UseMnemonic = False
        Me.Button210.UseVisualStyleBackColor = False
        '
        'Button211
        '
        Me.Button211.BackColor = System.Drawing.Color.Transparent
        Me.Button211.FlatAppearance.BorderSize = 0
        Me.Button211.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button211.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button211.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button211.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button211.ImageIndex = 0
        Me.Button211.ImageList = Me.img
        Me.Button211.Location = New System.Drawing.Point(201, 3)
        Me.Button211.Margin = New System.Windows.Forms.Padding(0)
        Me.Button211.Name = "Button211"
        Me.Button211.Size = New System.Drawing.Size(29, 22)
        Me.Button211.TabIndex = 4
        Me.Button211.TabStop = False
        Me.Button211.Tag = "5"
        Me.Button211.UseMnemonic = False
        Me.Button211.UseVisualStyleBackColor = False
        '
        'Button212
        '
        Me.Button212.BackColor = System.Drawing.Color.Transparent
        Me.Button212.FlatAppearance.BorderSize = 0
        Me.Button212.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button212.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button212.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button212.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button212.ImageIndex = 0
        Me.Button212.ImageList = Me.img
        Me.Button212.Location = New System.Drawing.Point(173, 3)
        Me.Button212.Margin = New System.Windows.Forms.Padding(0)
        Me.Button212.Name = "Button212"
        Me.Button212.Size = New System.Drawing.Size(29, 22)
        Me.Button212.TabIndex = 3
        Me.Button212.TabStop = False
        Me.Button212.Tag = "4"
        Me.Button212.UseMnemonic = False
        Me.Button212.UseVisualStyleBackColor = False
        '
        'Button213
        '
        Me.Button213.BackColor = System.Drawing.Color.Transparent
        Me.Button213.FlatAppearance.BorderSize = 0
        Me.Button213.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button213.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button213.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button213.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button213.ImageIndex = 0
        Me.Button213.ImageList = Me.img
        Me.Button213.Location = New System.Drawing.Point(145, 3)
        Me.Button213.Margin = New System.Windows.Forms.Padding(0)
        Me.Button213.Name = "Button213"
        Me.Button213.Size = New System.Drawing.Size(29, 22)
        Me.Button213.TabIndex = 2
        Me.Button213.TabStop = False
        Me.Button213.Tag = "3"
        Me.Button213.UseMnemonic = False
        Me.Button213.UseVisualStyleBackColor = False
        '
        'Button214
        '
        Me.Button214.BackColor = System.Drawing.Color.Transparent
        Me.Button214.FlatAppearance.BorderSize = 0
        Me.Button214.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button214.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button214.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button214.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button214.ImageIndex = 0
        Me.Button214.ImageList = Me.img
        Me.Button214.Location = New System.Drawing.Point(117, 3)
        Me.Button214.Margin = New System.Windows.Forms.Padding(0)
        Me.Button214.Name = "Button214"
        Me.Button214.Size = New System.Drawing.Size(29, 22)
        Me.Button214.TabIndex = 1
        Me.Button214.TabStop = False
        Me.Button214.Tag = "2"
        Me.Button214.UseMnemonic = False
        Me.Button214.UseVisualStyleBackColor = False
        '
        'Button215
        '
        Me.Button215.BackColor = System.Drawing.Color.Transparent
        Me.Button215.FlatAppearance.BorderSize = 0
        Me.Button215.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button215.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button215.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button215.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button215.ImageIndex = 0
        Me.Button215.ImageList = Me.img
        Me.Button215.Location = New System.Drawing.Point(89, 3)
        Me.Button215.Margin = New System.Windows.Forms.Padding(0)
        Me.Button215.Name = "Button215"
        Me.Button215.Size = New System.Drawing.Size(29, 22)
        Me.Button215.TabIndex = 0
        Me.Button215.TabStop = False
        Me.Button215.Tag = "1"
        Me.Button215.UseMnemonic = False
        Me.Button215.UseVisualStyleBackColor = False
        '
        'lblJul
        '
        Me.lblJul.AutoSize = True
        Me.lblJul.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJul.Location = New System.Drawing.Point(12, 7)
        Me.lblJul.Name = "lblJul"
        Me.lblJul.Size = New System.Drawing.Size(29, 13)
        Me.lblJul.TabIndex = 0
        Me.lblJul.Text = "July"
        '
        'pnl6
        '
        Me.pnl6.BackColor = System.Drawing.Color.LemonChiffon
        Me.pnl6.Controls.Add(Me.Button155)
        Me.pnl6.Controls.Add(Me.Button156)
        Me.pnl6.Controls.Add(Me.Button157)
        Me.pnl6.Controls.Add(Me.Button158)
        Me.pnl6.Controls.Add(Me.Button159)
        Me.pnl6.Controls.Add(Me.Button160)
        Me.pnl6.Controls.Add(Me.Button161)
        Me.pnl6.Controls.Add(Me.Button162)
        Me.pnl6.Controls.Add(Me.Button163)
        Me.pnl6.Controls.Add(Me.Button164)
        Me.pnl6.Controls.Add(Me.Button165)
        Me.pnl6.Controls.Add(Me.Button166)
        Me.pnl6.Controls.Add(Me.Button167)
        Me.pnl6.Controls.Add(Me.Button168)
        Me.pnl6.Controls.Add(Me.Button169)
        Me.pnl6.Controls.Add(Me.Button170)
        Me.pnl6.Controls.Add(Me.Button171)
        Me.pnl6.Controls.Add(Me.Button172)
        Me.pnl6.Controls.Add(Me.Button173)
        Me.pnl6.Controls.Add(Me.Button174)
        Me.pnl6.Controls.Add(Me.Button175)
        Me.pnl6.Controls.Add(Me.Button176)
        Me.pnl6.Controls.Add(Me.Button177)
        Me.pnl6.Controls.Add(Me.Button178)
        Me.pnl6.Controls.Add(Me.Button179)
        Me.pnl6.Controls.Add(Me.Button180)
        Me.pnl6.Controls.Add(Me.Button181)
        Me.pnl6.Controls.Add(Me.Button182)
        Me.pnl6.Controls.Add(Me.Button183)
        Me.pnl6.Controls.Add(Me.Button184)
        Me.pnl6.Controls.Add(Me.lblJun)
        Me.pnl6.Location = New System.Drawing.Point(0, 166)
        Me.pnl6.Name = "pnl6"
        Me.pnl6.Size = New System.Drawing.Size(978, 27)
        Me.pnl6.TabIndex = 71
        Me.pnl6.Tag = "6"
        '
        'Button155
        '
        Me.Button155.BackColor = System.Drawing.Color.Transparent
        Me.Button155.FlatAppearance.BorderSize = 0
        Me.Button155.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button155.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button155.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button155.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button155.ImageIndex = 0
        Me.Button155.ImageList = Me.img
        Me.Button155.Location = New System.Drawing.Point(901, 3)
        Me.Button155.Margin = New System.Windows.Forms.Padding(0)
        Me.Button155.Name = "Button155"
        Me.Button155.Size = New System.Drawing.Size(29, 22)
        Me.Button155.TabIndex = 86
        Me.Button155.TabStop = False
        Me.Button155.Tag = "30"
        Me.Button155.UseMnemonic = False
        Me.Button155.UseVisualStyleBackColor = False
        '
        'Button156
        '
        Me.Button156.BackColor = System.Drawing.Color.Transparent
        Me.Button156.FlatAppearance.BorderSize = 0
        Me.Button156.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button156.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button156.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button156.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button156.ImageIndex = 0
        Me.Button156.ImageList = Me.img
        Me.Button156.Location = New System.Drawing.Point(873, 3)
        Me.Button156.Margin = New System.Windows.Forms.Padding(0)
        Me.Button156.Name = "Button156"
        Me.Button156.Size = New System.Drawing.Size(29, 22)
        Me.Button156.TabIndex = 85
        Me.Button156.TabStop = False
        Me.Button156.Tag = "29"
        Me.Button156.UseMnemonic = False
        Me.Button156.UseVisualStyleBackColor = False
        '
        'Button157
        '
        Me.Button157.BackColor = System.Drawing.Color.Transparent
        Me.Button157.FlatAppearance.BorderSize = 0
        Me.Button157.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button157.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button157.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button157.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button157.ImageIndex = 0
        Me.Button157.ImageList = Me.img
        Me.Button157.Location = New System.Drawing.Point(845, 3)
        Me.Button157.Margin = New System.Windows.Forms.Padding(0)
        Me.Button157.Name = "Button157"
        Me.Button157.Size = New System.Drawing.Size(29, 22)
        Me.Button157.TabIndex = 84
        Me.Button157.TabStop = False
        Me.Button157.Tag = "28"
        Me.Button157.UseMnemonic = False
        Me.Button157.UseVisualStyleBackColor = False
        '
        'Button158
        '
        Me.Button158.BackColor = System.Drawing.Color.Transparent
        Me.Button158.FlatAppearance.BorderSize = 0
        Me.Button158.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button158.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button158.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button158.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button158.ImageIndex = 0
        Me.Button158.ImageList = Me.img
        Me.Button158.Location = New System.Drawing.Point(817, 3)
        Me.Button158.Margin = New System.Windows.Forms.Padding(0)
        Me.Button158.Name = "Button158"
        Me.Button158.Size = New System.Drawing.Size(29, 22)
        Me.Button158.TabIndex = 83
        Me.Button158.TabStop = False
        Me.Button158.Tag = "27"
        Me.Button158.UseMnemonic = False
        Me.Button158.UseVisualStyleBackColor = False
        '
        'Button159
        '
        Me.Button159.BackColor = System.Drawing.Color.Transparent
        Me.Button159.FlatAppearance.BorderSize = 0
        Me.Button159.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button159.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button159.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button159.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button159.ImageIndex = 0
        Me.Button159.ImageList = Me.img
        Me.Button159.Location = New System.Drawing.Point(789, 3)
        Me.Button159.Margin = New System.Windows.Forms.Padding(0)
        Me.Button159.Name = "Button159"
        Me.Button159.Size = New System.Drawing.Size(29, 22)
        Me.Button159.TabIndex = 82
        Me.Button159.TabStop = False
        Me.Button159.Tag = "26"
        Me.Button159.UseMnemonic = False
        Me.Button159.UseVisualStyleBackColor = False
        '
        'Button160
        '
        Me.Button160.BackColor = System.Drawing.Color.Transparent
        Me.Button160.FlatAppearance.BorderSize = 0
        Me.Button160.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button160.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button160.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button160.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button160.ImageIndex = 0
        Me.Button160.ImageList = Me.img
        Me.Button160.Location = New System.Drawing.Point(761, 3)
        Me.Button160.Margin = New System.Windows.Forms.Padding(0)
        Me.Button160.Name = "Button160"
        Me.Button160.Size = New System.Drawing.Size(29, 22)
        Me.Button160.TabIndex = 81
        Me.Button160.TabStop = False
        Me.Button160.Tag = "25"
        Me.Button160.UseMnemonic = False
        Me.Button160.UseVisualStyleBackColor = False
        '
        'Button161
        '
        Me.Button161.BackColor = System.Drawing.Color.Transparent
        Me.Button161.FlatAppearance.BorderSize = 0
        Me.Button161.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button161.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button161.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button161.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button161.ImageIndex = 0
        Me.Button161.ImageList = Me.img
        Me.Button161.Location = New System.Drawing.Point(733, 3)
        Me.Button161.Margin = New System.Windows.Forms.Padding(0)
        Me.Button161.Name = "Button161"
        Me.Button161.Size = New System.Drawing.Size(29, 22)
        Me.Button161.TabIndex = 80
        Me.Button161.TabStop = False
        Me.Button161.Tag = "24"
        Me.Button161.UseMnemonic = False
        Me.Button161.UseVisualStyleBackColor = False
        '
        'Button162
        '
        Me.Button162.BackColor = System.Drawing.Color.Transparent
        Me.Button162.FlatAppearance.BorderSize = 0
        Me.Button162.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button162.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button162.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button162.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button162.ImageIndex = 0
        Me.Button162.ImageList = Me.img
        Me.Button162.Location = New System.Drawing.Point(705, 3)
        Me.Button162.Margin = New System.Windows.Forms.Padding(0)
        Me.Button162.Name = "Button162"
        Me.Button162.Size = New System.Drawing.Size(29, 22)
        Me.Button162.TabIndex = 79
        Me.Button162.TabStop = False
        Me.Button162.Tag = "23"
        Me.Button162.UseMnemonic = False
        Me.Button162.UseVisualStyleBackColor = False
        '
        'Button163
        '
        Me.Button163.BackColor = System.Drawing.Color.Transparent
        Me.Button163.FlatAppearance.BorderSize = 0
        Me.Button163.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button163.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button163.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button163.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button163.ImageIndex = 0
        Me.Button163.ImageList = Me.img
        Me.Button163.Location = New System.Drawing.Point(677, 3)
        Me.Button163.Margin = New System.Windows.Forms.Padding(0)
        Me.Button163.Name = "Button163"
        Me.Button163.Size = New System.Drawing.Size(29, 22)
        Me.Button163.TabIndex = 78
        Me.Button163.TabStop = False
        Me.Button163.Tag = "22"
        Me.Button163.UseMnemonic = False
        Me.Button163.UseVisualStyleBackColor = False
        '
        'Button164
        '
        Me.Button164.BackColor = System.Drawing.Color.Transparent
        Me.Button164.FlatAppearance.BorderSize = 0
        Me.Button164.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button164.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button164.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button164.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button164.ImageIndex = 0
        Me.Button164.ImageList = Me.img
        Me.Button164.Location = New System.Drawing.Point(649, 3)
        Me.Button164.Margin = New System.Windows.Forms.Padding(0)
        Me.Button164.Name = "Button164"
        Me.Button164.Size = New System.Drawing.Size(29, 22)
        Me.Button164.TabIndex = 77
        Me.Button164.TabStop = False
        Me.Button164.Tag = "21"
        Me.Button164.UseMnemonic = False
        Me.Button164.UseVisualStyleBackColor = False
        '
        'Button165
        '
        Me.Button165.BackColor = System.Drawing.Color.Transparent
        Me.Button165.FlatAppearance.BorderSize = 0
        Me.Button165.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button165.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button165.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button165.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button165.ImageIndex = 0
        Me.Button165.ImageList = Me.img
        Me.Button165.Location = New System.Drawing.Point(621, 3)
        Me.Button165.Margin = New System.Windows.Forms.Padding(0)
        Me.Button165.Name = "Button165"
        Me.Button165.Size = New System.Drawing.Size(29, 22)
        Me.Button165.TabIndex = 76
        Me.Button165.TabStop = False
        Me.Button165.Tag = "20"
        Me.Button165.UseMnemonic = False
        Me.Button165.UseVisualStyleBackColor = False
        '
        'Button166
        '
        Me.Button166.BackColor = System.Drawing.Color.Transparent
        Me.Button166.FlatAppearance.BorderSize = 0
        Me.Button166.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button166.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button166.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button166.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button166.ImageIndex = 0
        Me.Button166.ImageList = Me.img
        Me.Button166.Location = New System.Drawing.Point(593, 3)
        Me.Button166.Margin = New System.Windows.Forms.Padding(0)
        Me.Button166.Name = "Button166"
        Me.Button166.Size = New System.Drawing.Size(29, 22)
        Me.Button166.TabIndex = 75
        Me.Button166.TabStop = False
        Me.Button166.Tag = "19"
        Me.Button166.UseMnemonic = False
        Me.Button166.UseVisualStyleBackColor = False
        '
        'Button167
        '
        Me.Button167.BackColor = System.Drawing.Color.Transparent
        Me.Button167.FlatAppearance.BorderSize = 0
        Me.Button167.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button167.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button167.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button167.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button167.ImageIndex = 0
        Me.Button167.ImageList = Me.img
        Me.Button167.Location = New System.Drawing.Point(565, 3)
        Me.Button167.Margin = New System.Windows.Forms.Padding(0)
        Me.Button167.Name = "Button167"
        Me.Button167.Size = New System.Drawing.Size(29, 22)
        Me.Button167.TabIndex = 74
        Me.Button167.TabStop = False
        Me.Button167.Tag = "18"
        Me.Button167.UseMnemonic = False
        Me.Button167.UseVisualStyleBackColor = False
        '
        'Button168
        '
        Me.Button168.BackColor = System.Drawing.Color.Transparent
        Me.Button168.FlatAppearance.BorderSize = 0
        Me.Button168.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button168.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button168.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button168.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button168.ImageIndex = 0
        Me.Button168.ImageList = Me.img
        Me.Button168.Location = New System.Drawing.Point(537, 3)
        Me.Button168.Margin = New System.Windows.Forms.Padding(0)
        Me.Button168.Name = "Button168"
        Me.Button168.Size = New System.Drawing.Size(29, 22)
        Me.Button168.TabIndex = 73
        Me.Button168.TabStop = False
        Me.Button168.Tag = "17"
        Me.Button168.UseMnemonic = False
        Me.Button168.UseVisualStyleBackColor = False
        '
        'Button169
        '
        Me.Button169.BackColor = System.Drawing.Color.Transparent
        Me.Button169.FlatAppearance.BorderSize = 0
        Me.Button169.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button169.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button169.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button169.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button169.ImageIndex = 0
        Me.Button169.ImageList = Me.img
        Me.Button169.Location = New System.Drawing.Point(509, 3)
        Me.Button169.Margin = New System.Windows.Forms.Padding(0)
        Me.Button169.Name = "Button169"
        Me.Button169.Size = New System.Drawing.Size(29, 22)
        Me.Button169.TabIndex = 72
        Me.Button169.TabStop = False
        Me.Button169.Tag = "16"
        Me.Button169.UseMnemonic = False
        Me.Button169.UseVisualStyleBackColor = False
        '
        'Button170
        '
        Me.Button170.BackColor = System.Drawing.Color.Transparent
        Me.Button170.FlatAppearance.BorderSize = 0
        Me.Button170.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button170.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button170.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button170.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button170.ImageIndex = 0
        Me.Button170.ImageList = Me.img
        Me.Button170.Location = New System.Drawing.Point(481, 3)
        Me.Button170.Margin = New System.Windows.Forms.Padding(0)
        Me.Button170.Name = "Button170"
        Me.Button170.Size = New System.Drawing.Size(29, 22)
        Me.Button170.TabIndex = 71
        Me.Button170.TabStop = False
        Me.Button170.Tag = "15"
        Me.Button170.UseMnemonic = False
        Me.Button170.UseVisualStyleBackColor = False
        '
        'Button171
        '
        Me.Button171.BackColor = System.Drawing.Color.Transparent
        Me.Button171.FlatAppearance.BorderSize = 0
        Me.Button171.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button171.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button171.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button171.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button171.ImageIndex = 0
        Me.Button171.ImageList = Me.img
        Me.Button171.Location = New System.Drawing.Point(453, 3)
        Me.Button171.Margin = New System.Windows.Forms.Padding(0)
        Me.Button171.Name = "Button171"
        Me.Button171.Size = New System.Drawing.Size(29, 22)
        Me.Button171.TabIndex = 70
        Me.Button171.TabStop = False
        Me.Button171.Tag = "14"
        Me.Button171.UseMnemonic = False
        Me.Button171.UseVisualStyleBackColor = False
        '
        'Button172
        '
        Me.Button172.BackColor = System.Drawing.Color.Transparent
        Me.Button172.FlatAppearance.BorderSize = 0
        Me.Button172.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button172.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button172.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button172.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button172.ImageIndex = 0
        Me.Button172.ImageList = Me.img
        Me.Button172.Location = New System.Drawing.Point(425, 3)
        Me.Button172.Margin = New System.Windows.Forms.Padding(0)
        Me.Button172.Name = "Button172"
        Me.Button172.Size = New System.Drawing.Size(29, 22)
        Me.Button172.TabIndex = 3
        Me.Button172.TabStop = False
        Me.Button172.Tag = "13"
        Me.Button172.UseMnemonic = False
        Me.Button172.UseVisualStyleBackColor = False
        '
        'Button173
        '
        Me.Button173.BackColor = System.Drawing.Color.Transparent
        Me.Button173.FlatAppearance.BorderSize = 0
        Me.Button173.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button173.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button173.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button173.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button173.ImageIndex = 0
        Me.Button173.ImageList = Me.img
        Me.Button173.Location = New System.Drawing.Point(397, 3)
        Me.Button173.Margin = New System.Windows.Forms.Padding(0)
        Me.Button173.Name = "Button173"
        Me.Button173.Size = New System.Drawing.Size(29, 22)
        Me.Button173.TabIndex = 69
        Me.Button173.TabStop = False
        Me.Button173.Tag = "12"
        Me.Button173.UseMnemonic = False
        Me.Button173.UseVisualStyleBackColor = False
        '
        'Button174
        '
        Me.Button174.BackColor = System.Drawing.Color.Transparent
        Me.Button174.FlatAppearance.BorderSize = 0
        Me.Button174.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button174.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button174.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button174.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button174.ImageIndex = 0
        Me.Button174.ImageList = Me.img
        Me.Button174.Location = New System.Drawing.Point(369, 3)
        Me.Button174.Margin = New System.Windows.Forms.Padding(0)
        Me.Button174.Name = "Button174"
        Me.Button174.Size = New System.Drawing.Size(29, 22)
        Me.Button174.TabIndex = 68
        Me.Button174.TabStop = False
        Me.Button174.Tag = "11"
        Me.Button174.UseMnemonic = False
        Me.Button174.UseVisualStyleBackColor = False
        '
        'Button175
        '
        Me.Button175.BackColor = System.Drawing.Color.Transparent
        Me.Button175.FlatAppearance.BorderSize = 0
        Me.Button175.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button175.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button175.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button175.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button175.ImageIndex = 0
        Me.Button175.ImageList = Me.img
        Me.Button175.Location = New System.Drawing.Point(341, 3)
        Me.Button175.Margin = New System.Windows.Forms.Padding(0)
        Me.Button175.Name = "Button175"
        Me.Button175.Size = New System.Drawing.Size(29, 22)
        Me.Button175.TabIndex = 9
        Me.Button175.TabStop = False
        Me.Button175.Tag = "10"
        Me.Button175.UseMnemonic = False
        Me.Button175.UseVisualStyleBackColor = False
        '
        'Button176
        '
        Me.Button176.BackColor = System.Drawing.Color.Transparent
        Me.Button176.FlatAppearance.BorderSize = 0
        Me.Button176.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button176.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button176.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button176.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button176.ImageIndex = 0
        Me.Button176.ImageList = Me.img
        Me.Button176.Location = New System.Drawing.Point(313, 3)
        Me.Button176.Margin = New System.Windows.Forms.Padding(0)
        Me.Button176.Name = "Button176"
        Me.Button176.Size = New System.Drawing.Size(29, 22)
        Me.Button176.TabIndex = 8
        Me.Button176.TabStop = False
        Me.Button176.Tag = "9"
        Me.Button176.UseMnemonic = False
        Me.Button176.UseVisualStyleBackColor = False
        '
        'Button177
        '
        Me.Button177.BackColor = System.Drawing.Color.Transparent
        Me.Button177.FlatAppearance.BorderSize = 0
        Me.Button177.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button177.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button177.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button177.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button177.ImageIndex = 0
        Me.Button177.ImageList = Me.img
        Me.Button177.Location = New System.Drawing.Point(285, 3)
        Me.Button177.Margin = New System.Windows.Forms.Padding(0)
        Me.Button177.Name = "Button177"
        Me.Button177.Size = New System.Drawing.Size(29, 22)
        Me.Button177.TabIndex = 7
        Me.Button177.TabStop = False
        Me.Button177.Tag = "8"
        Me.Button177.UseMnemonic = False
        Me.Button177.UseVisualStyleBackColor = False
        '
        'Button178
        '
        Me.Button178.BackColor = System.Drawing.Color.Transparent
        Me.Button178.FlatAppearance.BorderSize = 0
        Me.Button178.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button178.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button178.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button178.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button178.ImageIndex = 0
        Me.Button178.ImageList = Me.img
        Me.Button178.Location = New System.Drawing.Point(257, 3)
        Me.Button178.Margin = New System.Windows.Forms.Padding(0)
        Me.Button178.Name = "Button178"
        Me.Button178.Size = New System.Drawing.Size(29, 22)
        Me.Button178.TabIndex = 6
        Me.Button178.TabStop = False
        Me.Button178.Tag = "7"
        Me.Button178.UseMnemonic = False
        Me.Button178.UseVisualStyleBackColor = False
        '
        'Button179
        '
        Me.Button179.BackColor = System.Drawing.Color.Transparent
        Me.Button179.FlatAppearance.BorderSize = 0
        Me.Button179.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button179.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button179.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button179.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button179.ImageIndex = 0
        Me.Button179.ImageList = Me.img
        Me.Button179.Location = New System.Drawing.Point(229, 3)
        Me.Button179.Margin = New System.Windows.Forms.Padding(0)
        Me.Button179.Name = "Button179"
        Me.Button179.Size = New System.Drawing.Size(29, 22)
        Me.Button179.TabIndex = 5
        Me.Button179.TabStop = False
        Me.Button179.Tag = "6"
        Me.Button179.UseMnemonic = False
        Me.Button179.UseVisualStyleBackColor = False
        '
        'Button180
        '
        Me.Button180.BackColor = System.Drawing.Color.Transparent
        Me.Button180.FlatAppearance.BorderSize = 0
        Me.Button180.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button180.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button180.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button180.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button180.ImageIndex = 0
        Me.Button180.ImageList = Me.img
        Me.Button180.Location = New System.Drawing.Point(201, 3)
        Me.Button180.Margin = New System.Windows.Forms.Padding(0)
        Me.Button180.Name = "Button180"
        Me.Button180.Size = New System.Drawing.Size(29, 22)
        Me.Button180.TabIndex = 4
        Me.Button180.TabStop = False
        Me.Button180.Tag = "5"
        Me.Button180.UseMnemonic = False
        Me.Button180.UseVisualStyleBackColor = False
        '
        'Button181
        '
        Me.Button181.BackColor = System.Drawing.Color.Transparent
        Me.Button181.FlatAppearance.BorderSize = 0
        Me.Button181.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button181.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button181.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button181.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button181.ImageIndex = 0
        Me.Button181.ImageList = Me.img
        Me.Button181.Location = New System.Drawing.Point(173, 3)
        Me.Button181.Margin = New System.Windows.Forms.Padding(0)
        Me.Button181.Name = "Button181"
        Me.Button181.Size = New System.Drawing.Size(29, 22)
        Me.Button181.TabIndex = 3
        Me.Button181.TabStop = False
        Me.Button181.Tag = "4"
        Me.Button181.UseMnemonic = False
        Me.Button181.UseVisualStyleBackColor = False
        '
        'Button182
        '
        Me.Button182.BackColor = System.Drawing.Color.Transparent
        Me.Button182.FlatAppearance.BorderSize = 0
        Me.Button182.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button182.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button182.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button182.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button182.ImageIndex = 0
        Me.Button182.ImageList = Me.img
        Me.Button182.Location = New System.Drawing.Point(145, 3)
        Me.Button182.Margin = New System.Windows.Forms.Padding(0)
        Me.Button182.Name = "Button182"

    End Sub


End Class
