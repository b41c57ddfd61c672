Option Strict On

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        '
        'Button107
        '
        Me.Button107.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button107.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button107.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button107.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button107.ImageIndex = 0
        Me.Button107.ImageList = Me.img
        Me.Button107.Location = New System.Drawing.Point(509, 3)
        Me.Button107.Margin = New System.Windows.Forms.Padding(0)
        Me.Button107.Name = "Button107"
        Me.Button107.Size = New System.Drawing.Size(29, 22)
        Me.Button107.TabIndex = 72
        Me.Button107.TabStop = False
        Me.Button107.Tag = "16"
        Me.Button107.UseMnemonic = False
        Me.Button107.UseVisualStyleBackColor = False
        '
        'Button108
        '
        Me.Button108.BackColor = System.Drawing.Color.Transparent
        Me.Button108.FlatAppearance.BorderSize = 0
        Me.Button108.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button108.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button108.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button108.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button108.ImageIndex = 0
        Me.Button108.ImageList = Me.img
        Me.Button108.Location = New System.Drawing.Point(481, 3)
        Me.Button108.Margin = New System.Windows.Forms.Padding(0)
        Me.Button108.Name = "Button108"
        Me.Button108.Size = New System.Drawing.Size(29, 22)
        Me.Button108.TabIndex = 71
        Me.Button108.TabStop = False
        Me.Button108.Tag = "15"
        Me.Button108.UseMnemonic = False
        Me.Button108.UseVisualStyleBackColor = False
        '
        'Button109
        '
        Me.Button109.BackColor = System.Drawing.Color.Transparent
        Me.Button109.FlatAppearance.BorderSize = 0
        Me.Button109.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button109.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button109.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button109.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button109.ImageIndex = 0
        Me.Button109.ImageList = Me.img
        Me.Button109.Location = New System.Drawing.Point(453, 3)
        Me.Button109.Margin = New System.Windows.Forms.Padding(0)
        Me.Button109.Name = "Button109"
        Me.Button109.Size = New System.Drawing.Size(29, 22)
        Me.Button109.TabIndex = 70
        Me.Button109.TabStop = False
        Me.Button109.Tag = "14"
        Me.Button109.UseMnemonic = False
        Me.Button109.UseVisualStyleBackColor = False
        '
        'Button110
        '
        Me.Button110.BackColor = System.Drawing.Color.Transparent
        Me.Button110.FlatAppearance.BorderSize = 0
        Me.Button110.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button110.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button110.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button110.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button110.ImageIndex = 0
        Me.Button110.ImageList = Me.img
        Me.Button110.Location = New System.Drawing.Point(425, 3)
        Me.Button110.Margin = New System.Windows.Forms.Padding(0)
        Me.Button110.Name = "Button110"
        Me.Button110.Size = New System.Drawing.Size(29, 22)
        Me.Button110.TabIndex = 3
        Me.Button110.TabStop = False
        Me.Button110.Tag = "13"
        Me.Button110.UseMnemonic = False
        Me.Button110.UseVisualStyleBackColor = False
        '
        'Button111
        '
        Me.Button111.BackColor = System.Drawing.Color.Transparent
        Me.Button111.FlatAppearance.BorderSize = 0
        Me.Button111.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button111.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button111.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button111.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button111.ImageIndex = 0
        Me.Button111.ImageList = Me.img
        Me.Button111.Location = New System.Drawing.Point(397, 3)
        Me.Button111.Margin = New System.Windows.Forms.Padding(0)
        Me.Button111.Name = "Button111"
        Me.Button111.Size = New System.Drawing.Size(29, 22)
        Me.Button111.TabIndex = 69
        Me.Button111.TabStop = False
        Me.Button111.Tag = "12"
        Me.Button111.UseMnemonic = False
        Me.Button111.UseVisualStyleBackColor = False
        '
        'Button112
        '
        Me.Button112.BackColor = System.Drawing.Color.Transparent
        Me.Button112.FlatAppearance.BorderSize = 0
        Me.Button112.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button112.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button112.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button112.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button112.ImageIndex = 0
        Me.Button112.ImageList = Me.img
        Me.Button112.Location = New System.Drawing.Point(369, 3)
        Me.Button112.Margin = New System.Windows.Forms.Padding(0)
        Me.Button112.Name = "Button112"
        Me.Button112.Size = New System.Drawing.Size(29, 22)
        Me.Button112.TabIndex = 68
        Me.Button112.TabStop = False
        Me.Button112.Tag = "11"
        Me.Button112.UseMnemonic = False
        Me.Button112.UseVisualStyleBackColor = False
        '
        'Button113
        '
        Me.Button113.BackColor = System.Drawing.Color.Transparent
        Me.Button113.FlatAppearance.BorderSize = 0
        Me.Button113.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button113.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button113.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button113.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button113.ImageIndex = 0
        Me.Button113.ImageList = Me.img
        Me.Button113.Location = New System.Drawing.Point(341, 3)
        Me.Button113.Margin = New System.Windows.Forms.Padding(0)
        Me.Button113.Name = "Button113"
        Me.Button113.Size = New System.Drawing.Size(29, 22)
        Me.Button113.TabIndex = 9
        Me.Button113.TabStop = False
        Me.Button113.Tag = "10"
        Me.Button113.UseMnemonic = False
        Me.Button113.UseVisualStyleBackColor = False
        '
        'Button114
        '
        Me.Button114.BackColor = System.Drawing.Color.Transparent
        Me.Button114.FlatAppearance.BorderSize = 0
        Me.Button114.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button114.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button114.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button114.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button114.ImageIndex = 0
        Me.Button114.ImageList = Me.img
        Me.Button114.Location = New System.Drawing.Point(313, 3)
        Me.Button114.Margin = New System.Windows.Forms.Padding(0)
        Me.Button114.Name = "Button114"
        Me.Button114.Size = New System.Drawing.Size(29, 22)
        Me.Button114.TabIndex = 8
        Me.Button114.TabStop = False
        Me.Button114.Tag = "9"
        Me.Button114.UseMnemonic = False
        Me.Button114.UseVisualStyleBackColor = False
        '
        'Button115
        '
        Me.Button115.BackColor = System.Drawing.Color.Transparent
        Me.Button115.FlatAppearance.BorderSize = 0
        Me.Button115.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button115.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button115.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button115.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button115.ImageIndex = 0
        Me.Button115.ImageList = Me.img
        Me.Button115.Location = New System.Drawing.Point(285, 3)
        Me.Button115.Margin = New System.Windows.Forms.Padding(0)
        Me.Button115.Name = "Button115"
        Me.Button115.Size = New System.Drawing.Size(29, 22)
        Me.Button115.TabIndex = 7
        Me.Button115.TabStop = False
        Me.Button115.Tag = "8"
        Me.Button115.UseMnemonic = False
        Me.Button115.UseVisualStyleBackColor = False
        '
        'Button116
        '
        Me.Button116.BackColor = System.Drawing.Color.Transparent
        Me.Button116.FlatAppearance.BorderSize = 0
        Me.Button116.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button116.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button116.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button116.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button116.ImageIndex = 0
        Me.Button116.ImageList = Me.img
        Me.Button116.Location = New System.Drawing.Point(257, 3)
        Me.Button116.Margin = New System.Windows.Forms.Padding(0)
        Me.Button116.Name = "Button116"
        Me.Button116.Size = New System.Drawing.Size(29, 22)
        Me.Button116.TabIndex = 6
        Me.Button116.TabStop = False
        Me.Button116.Tag = "7"
        Me.Button116.UseMnemonic = False
        Me.Button116.UseVisualStyleBackColor = False
        '
        'Button117
        '
        Me.Button117.BackColor = System.Drawing.Color.Transparent
        Me.Button117.FlatAppearance.BorderSize = 0
        Me.Button117.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button117.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button117.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button117.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button117.ImageIndex = 0
        Me.Button117.ImageList = Me.img
        Me.Button117.Location = New System.Drawing.Point(229, 3)
        Me.Button117.Margin = New System.Windows.Forms.Padding(0)
        Me.Button117.Name = "Button117"
        Me.Button117.Size = New System.Drawing.Size(29, 22)
        Me.Button117.TabIndex = 5
        Me.Button117.TabStop = False
        Me.Button117.Tag = "6"
        Me.Button117.UseMnemonic = False
        Me.Button117.UseVisualStyleBackColor = False
        '
        'Button118
        '
        Me.Button118.BackColor = System.Drawing.Color.Transparent
        Me.Button118.FlatAppearance.BorderSize = 0
        Me.Button118.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button118.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button118.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button118.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button118.ImageIndex = 0
        Me.Button118.ImageList = Me.img
        Me.Button118.Location = New System.Drawing.Point(201, 3)
        Me.Button118.Margin = New System.Windows.Forms.Padding(0)
        Me.Button118.Name = "Button118"
        Me.Button118.Size = New System.Drawing.Size(29, 22)
        Me.Button118.TabIndex = 4
        Me.Button118.TabStop = False
        Me.Button118.Tag = "5"
        Me.Button118.UseMnemonic = False
        Me.Button118.UseVisualStyleBackColor = False
        '
        'Button119
        '
        Me.Button119.BackColor = System.Drawing.Color.Transparent
        Me.Button119.FlatAppearance.BorderSize = 0
        Me.Button119.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button119.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button119.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button119.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button119.ImageIndex = 0
        Me.Button119.ImageList = Me.img
        Me.Button119.Location = New System.Drawing.Point(173, 3)
        Me.Button119.Margin = New System.Windows.Forms.Padding(0)
        Me.Button119.Name = "Button119"
        Me.Button119.Size = New System.Drawing.Size(29, 22)
        Me.Button119.TabIndex = 3
        Me.Button119.TabStop = False
        Me.Button119.Tag = "4"
        Me.Button119.UseMnemonic = False
        Me.Button119.UseVisualStyleBackColor = False
        '
        'Button120
        '
        Me.Button120.BackColor = System.Drawing.Color.Transparent
        Me.Button120.FlatAppearance.BorderSize = 0
        Me.Button120.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button120.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button120.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button120.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button120.ImageIndex = 0
        Me.Button120.ImageList = Me.img
        Me.Button120.Location = New System.Drawing.Point(145, 3)
        Me.Button120.Margin = New System.Windows.Forms.Padding(0)
        Me.Button120.Name = "Button120"
        Me.Button120.Size = New System.Drawing.Size(29, 22)
        Me.Button120.TabIndex = 2
        Me.Button120.TabStop = False
        Me.Button120.Tag = "3"
        Me.Button120.UseMnemonic = False
        Me.Button120.UseVisualStyleBackColor = False
        '
        'Button121
        '
        Me.Button121.BackColor = System.Drawing.Color.Transparent
        Me.Button121.FlatAppearance.BorderSize = 0
        Me.Button121.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button121.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button121.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button121.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button121.ImageIndex = 0
        Me.Button121.ImageList = Me.img
        Me.Button121.Location = New System.Drawing.Point(117, 3)
        Me.Button121.Margin = New System.Windows.Forms.Padding(0)
        Me.Button121.Name = "Button121"
        Me.Button121.Size = New System.Drawing.Size(29, 22)
        Me.Button121.TabIndex = 1
        Me.Button121.TabStop = False
        Me.Button121.Tag = "2"
        Me.Button121.UseMnemonic = False
        Me.Button121.UseVisualStyleBackColor = False
        '
        'Button122
        '
        Me.Button122.BackColor = System.Drawing.Color.Transparent
        Me.Button122.FlatAppearance.BorderSize = 0
        Me.Button122.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button122.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button122.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button122.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button122.ImageIndex = 0
        Me.Button122.ImageList = Me.img
        Me.Button122.Location = New System.Drawing.Point(89, 3)
        Me.Button122.Margin = New System.Windows.Forms.Padding(0)
        Me.Button122.Name = "Button122"
        Me.Button122.Size = New System.Drawing.Size(29, 22)
        Me.Button122.TabIndex = 0
        Me.Button122.TabStop = False
        Me.Button122.Tag = "1"
        Me.Button122.UseMnemonic = False
        Me.Button122.UseVisualStyleBackColor = False
        '
        'lblApr
        '
        Me.lblApr.AutoSize = True
        Me.lblApr.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblApr.Location = New System.Drawing.Point(12, 7)
        Me.lblApr.Name = "lblApr"
        Me.lblApr.Size = New System.Drawing.Size(33, 13)
        Me.lblApr.TabIndex = 0
        Me.lblApr.Text = "April"
        '
        'pnl3
        '
        Me.pnl3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.pnl3.Controls.Add(Me.Button32)
        Me.pnl3.Controls.Add(Me.Button33)
        Me.pnl3.Controls.Add(Me.Button63)
        Me.pnl3.Controls.Add(Me.Button64)
        Me.pnl3.Controls.Add(Me.Button65)
        Me.pnl3.Controls.Add(Me.Button66)
        Me.pnl3.Controls.Add(Me.Button67)
        Me.pnl3.Controls.Add(Me.Button68)
        Me.pnl3.Controls.Add(Me.Button69)
        Me.pnl3.Controls.Add(Me.Button70)
        Me.pnl3.Controls.Add(Me.Button71)
        Me.pnl3.Controls.Add(Me.Button72)
        Me.pnl3.Controls.Add(Me.Button73)
        Me.pnl3.Controls.Add(Me.Button74)
        Me.pnl3.Controls.Add(Me.Button75)
        Me.pnl3.Controls.Add(Me.Button76)
        Me.pnl3.Controls.Add(Me.Button77)
        Me.pnl3.Controls.Add(Me.Button78)
        Me.pnl3.Controls.Add(Me.Button79)
        Me.pnl3.Controls.Add(Me.Button80)
        Me.pnl3.Controls.Add(Me.Button81)
        Me.pnl3.Controls.Add(Me.Button82)
        Me.pnl3.Controls.Add(Me.Button83)
        Me.pnl3.Controls.Add(Me.Button84)
        Me.pnl3.Controls.Add(Me.Button85)
        Me.pnl3.Controls.Add(Me.Button86)
        Me.pnl3.Controls.Add(Me.Button87)
        Me.pnl3.Controls.Add(Me.Button88)
        Me.pnl3.Controls.Add(Me.Button89)
        Me.pnl3.Controls.Add(Me.Button90)
        Me.pnl3.Controls.Add(Me.Button91)
        Me.pnl3.Controls.Add(Me.lblMar)
        Me.pnl3.Location = New System.Drawing.Point(0, 85)
        Me.pnl3.Name = "pnl3"
        Me.pnl3.Size = New System.Drawing.Size(978, 27)
        Me.pnl3.TabIndex = 68
        Me.pnl3.Tag = "3"
        '
        'Button32
        '
        Me.Button32.BackColor = System.Drawing.Color.Transparent
        Me.Button32.FlatAppearance.BorderSize = 0
        Me.Button32.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button32.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button32.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button32.ImageIndex = 0
        Me.Button32.ImageList = Me.img
        Me.Button32.Location = New System.Drawing.Point(929, 3)
        Me.Button32.Margin = New System.Windows.Forms.Padding(0)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(29, 22)
        Me.Button32.TabIndex = 87
        Me.Button32.TabStop = False
        Me.Button32.Tag = "31"
        Me.Button32.UseMnemonic = False
        Me.Button32.UseVisualStyleBackColor = False
        '
        'Button33
        '
        Me.Button33.BackColor = System.Drawing.Color.Transparent
        Me.Button33.FlatAppearance.BorderSize = 0
        Me.Button33.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button33.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button33.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button33.ImageIndex = 0
        Me.Button33.ImageList = Me.img
        Me.Button33.Location = New System.Drawing.Point(901, 3)
        Me.Button33.Margin = New System.Windows.Forms.Padding(0)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(29, 22)
        Me.Button33.TabIndex = 86
        Me.Button33.TabStop = False
        Me.Button33.Tag = "30"
        Me.Button33.UseMnemonic = False
        Me.Button33.UseVisualStyleBackColor = False
        '
        'Button63
        '
        Me.Button63.BackColor = System.Drawing.Color.Transparent
        Me.Button63.FlatAppearance.BorderSize = 0
        Me.Button63.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button63.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button63.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button63.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button63.ImageIndex = 0
        Me.Button63.ImageList = Me.img
        Me.Button63.Location = New System.Drawing.Point(873, 3)
        Me.Button63.Margin = New System.Windows.Forms.Padding(0)
        Me.Button63.Name = "Button63"
        Me.Button63.Size = New System.Drawing.Size(29, 22)
        Me.Button63.TabIndex = 85
        Me.Button63.TabStop = False
        Me.Button63.Tag = "29"
        Me.Button63.UseMnemonic = False
        Me.Button63.UseVisualStyleBackColor = False
        '
        'Button64
        '
        Me.Button64.BackColor = System.Drawing.Color.Transparent
        Me.Button64.FlatAppearance.BorderSize = 0
        Me.Button64.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button64.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button64.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button64.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button64.ImageIndex = 0
        Me.Button64.ImageList = Me.img
        Me.Button64.Location = New System.Drawing.Point(845, 3)
        Me.Button64.Margin = New System.Windows.Forms.Padding(0)
        Me.Button64.Name = "Button64"
        Me.Button64.Size = New System.Drawing.Size(29, 22)
        Me.Button64.TabIndex = 84
        Me.Button64.TabStop = False
        Me.Button64.Tag = "28"
        Me.Button64.UseMnemonic = False
        Me.Button64.UseVisualStyleBackColor = False
        '
        'Button65
        '
        Me.Button65.BackColor = System.Drawing.Color.Transparent
        Me.Button65.FlatAppearance.BorderSize = 0
        Me.Button65.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button65.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button65.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button65.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button65.ImageIndex = 0
        Me.Button65.ImageList = Me.img
        Me.Button65.Location = New System.Drawing.Point(817, 3)
        Me.Button65.Margin = New System.Windows.Forms.Padding(0)
        Me.Button65.Name = "Button65"
        Me.Button65.Size = New System.Drawing.Size(29, 22)
        Me.Button65.TabIndex = 83
        Me.Button65.TabStop = False
        Me.Button65.Tag = "27"
        Me.Button65.UseMnemonic = False
        Me.Button65.UseVisualStyleBackColor = False
        '
        'Button66
        '
        Me.Button66.BackColor = System.Drawing.Color.Transparent
        Me.Button66.FlatAppearance.BorderSize = 0
        Me.Button66.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button66.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button66.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button66.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button66.ImageIndex = 0
        Me.Button66.ImageList = Me.img
        Me.Button66.Location = New System.Drawing.Point(789, 3)
        Me.Button66.Margin = New System.Windows.Forms.Padding(0)
        Me.Button66.Name = "Button66"
        Me.Button66.Size = New System.Drawing.Size(29, 22)
        Me.Button66.TabIndex = 82
        Me.Button66.TabStop = False
        Me.Button66.Tag = "26"
        Me.Button66.UseMnemonic = False
        Me.Button66.UseVisualStyleBackColor = False
        '
        'Button67
        '
        Me.Button67.BackColor = System.Drawing.Color.Transparent
        Me.Button67.FlatAppearance.BorderSize = 0
        Me.Button67.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button67.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button67.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button67.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button67.ImageIndex = 0
        Me.Button67.ImageList = Me.img
        Me.Button67.Location = New System.Drawing.Point(761, 3)
        Me.Button67.Margin = New System.Windows.Forms.Padding(0)
        Me.Button67.Name = "Button67"
        Me.Button67.Size = New System.Drawing.Size(29, 22)
        Me.Button67.TabIndex = 81
        Me.Button67.TabStop = False
        Me.Button67.Tag = "25"
        Me.Button67.UseMnemonic = False
        Me.Button67.UseVisualStyleBackColor = False
        '
        'Button68
        '
        Me.Button68.BackColor = System.Drawing.Color.Transparent
        Me.Button68.FlatAppearance.BorderSize = 0
        Me.Button68.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button68.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button68.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button68.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button68.ImageIndex = 0
        Me.Button68.ImageList = Me.img
        Me.Button68.Location = New System.Drawing.Point(733, 3)
        Me.Button68.Margin = New System.Windows.Forms.Padding(0)
        Me.Button68.Name = "Button68"
        Me.Button68.Size = New System.Drawing.Size(29, 22)
        Me.Button68.TabIndex = 80
        Me.Button68.TabStop = False
        Me.Button68.Tag = "24"
        Me.Button68.UseMnemonic = False
        Me.Button68.UseVisualStyleBackColor = False
        '
        'Button69
        '
        Me.Button69.BackColor = System.Drawing.Color.Transparent
        Me.Button69.FlatAppearance.BorderSize = 0
        Me.Button69.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button69.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button69.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button69.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button69.ImageIndex = 0
        Me.Button69.ImageList = Me.img
        Me.Button69.Location = New System.Drawing.Point(705, 3)
        Me.Button69.Margin = New System.Windows.Forms.Padding(0)
        Me.Button69.Name = "Button69"
        Me.Button69.Size = New System.Drawing.Size(29, 22)
        Me.Button69.TabIndex = 79
        Me.Button69.TabStop = False
        Me.Button69.Tag = "23"
        Me.Button69.UseMnemonic = False
        Me.Button69.UseVisualStyleBackColor = False
        '
        'Button70
        '
        Me.Button70.BackColor = System.Drawing.Color.Transparent
        Me.Button70.FlatAppearance.BorderSize = 0
        Me.Button70.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button70.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button70.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button70.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button70.ImageIndex = 0
        Me.Button70.ImageList = Me.img
        Me.Button70.Location = New System.Drawing.Point(677, 3)
        Me.Button70.Margin = New System.Windows.Forms.Padding(0)
        Me.Button70.Name = "Button70"
        Me.Button70.Size = New System.Drawing.Size(29, 22)
        Me.Button70.TabIndex = 78
        Me.Button70.TabStop = False
        Me.Button70.Tag = "22"
        Me.Button70.UseMnemonic = False
        Me.Button70.UseVisualStyleBackColor = False
        '
        'Button71
        '
        Me.Button71.BackColor = System.Drawing.Color.Transparent
        Me.Button71.FlatAppearance.BorderSize = 0
        Me.Button71.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button71.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button71.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button71.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button71.ImageIndex = 0
        Me.Button71.ImageList = Me.img
        Me.Button71.Location = New System.Drawing.Point(649, 3)
        Me.Button71.Margin = New System.Windows.Forms.Padding(0)
        Me.Button71.Name = "Button71"
        Me.Button71.Size = New System.Drawing.Size(29, 22)
        Me.Button71.TabIndex = 77
        Me.Button71.TabStop = False
        Me.Button71.Tag = "21"
        Me.Button71.UseMnemonic = False
        Me.Button71.UseVisualStyleBackColor = False
        '
        'Button72
        '
        Me.Button72.BackColor = System.Drawing.Color.Transparent
        Me.Button72.FlatAppearance.BorderSize = 0
        Me.Button72.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button72.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button72.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button72.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button72.ImageIndex = 0
        Me.Button72.ImageList = Me.img
        Me.Button72.Location = New System.Drawing.Point(621, 3)
        Me.Button72.Margin = New System.Windows.Forms.Padding(0)
        Me.Button72.Name = "Button72"
        Me.Button72.Size = New System.Drawing.Size(29, 22)
        Me.Button72.TabIndex = 76
        Me.Button72.TabStop = False
        Me.Button72.Tag = "20"
        Me.Button72.UseMnemonic = False
        Me.Button72.UseVisualStyleBackColor = False
        '
        'Button73
        '
        Me.Button73.BackColor = System.Drawing.Color.Transparent
        Me.Button73.FlatAppearance.BorderSize = 0
        Me.Button73.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button73.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button73.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button73.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button73.ImageIndex = 0
        Me.Button73.ImageList = Me.img
        Me.Button73.Location = New System.Drawing.Point(593, 3)
        Me.Button73.Margin = New System.Windows.Forms.Padding(0)
        Me.Button73.Name = "Button73"
        Me.Button73.Size = New System.Drawing.Size(29, 22)
        Me.Button73.TabIndex = 75
        Me.Button73.TabStop = False
        Me.Button73.Tag = "19"
        Me.Button73.UseMnemonic = False
        Me.Button73.UseVisualStyleBackColor = False
        '
        'Button74
        '
        Me.Button74.BackColor = System.Drawing.Color.Transparent
        Me.Button74.FlatAppearance.BorderSize = 0
        Me.Button74.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button74.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button74.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button74.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button74.ImageIndex = 0
        Me.Button74.ImageList = Me.img
        Me.Button74.Location = New System.Drawing.Point(565, 3)
        Me.Button74.Margin = New System.Windows.Forms.Padding(0)
        Me.Button74.Name = "Button74"
        Me.Button74.Size = New System.Drawing.Size(29, 22)
        Me.Button74.TabIndex = 74
        Me.Button74.TabStop = False
        Me.Button74.Tag = "18"
        Me.Button74.UseMnemonic = False
        Me.Button74.UseVisualStyleBackColor = False
        '
        'Button75
        '
        Me.Button75.BackColor = System.Drawing.Color.Transparent
        Me.Button75.FlatAppearance.BorderSize = 0
        Me.Button75.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button75.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button75.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button75.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button75.ImageIndex = 0
        Me.Button75.ImageList = Me.img
        Me.Button75.Location = New System.Drawing.Point(537, 3)
        Me.Button75.Margin = New System.Windows.Forms.Padding(0)
        Me.Button75.Name = "Button75"
        Me.Button75.Size = New System.Drawing.Size(29, 22)
        Me.Button75.TabIndex = 73
        Me.Button75.TabStop = False
        Me.Button75.Tag = "17"
        Me.Button75.UseMnemonic = False
        Me.Button75.UseVisualStyleBackColor = False
        '
        'Button76
        '
        Me.Button76.BackColor = System.Drawing.Color.Transparent
        Me.Button76.FlatAppearance.BorderSize = 0
        Me.Button76.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button76.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button76.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button76.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button76.ImageIndex = 0
        Me.Button76.ImageList = Me.img
        Me.Button76.Location = New System.Drawing.Point(509, 3)
        Me.Button76.Margin = New System.Windows.Forms.Padding(0)
        Me.Button76.Name = "Button76"
        Me.Button76.Size = New System.Drawing.Size(29, 22)
        Me.Button76.TabIndex = 72
        Me.Button76.TabStop = False
        Me.Button76.Tag = "16"
        Me.Button76.UseMnemonic = False
        Me.Button76.UseVisualStyleBackColor = False
        '
        'Button77
        '
        Me.Button77.BackColor = System.Drawing.Color.Transparent
        Me.Button77.FlatAppearance.BorderSize = 0
        Me.Button77.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button77.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button77.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button77.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button77.ImageIndex = 0
        Me.Button77.ImageList = Me.img
        Me.Button77.Location = New System.Drawing.Point(481, 3)
        Me.Button77.Margin = New System.Windows.Forms.Padding(0)
        Me.Button77.Name = "Button77"
        Me.Button77.Size = New System.Drawing.Size(29, 22)
        Me.Button77.TabIndex = 71
        Me.Button77.TabStop = False
        Me.Button77.Tag = "15"
        Me.Button77.UseMnemonic = False
        Me.Button77.UseVisualStyleBackColor = False
        '
        'Button78
        '
        Me.Button78.BackColor = System.Drawing.Color.Transparent
        Me.Button78.FlatAppearance.BorderSize = 0
        Me.Button78.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button78.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button78.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button78.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button78.ImageIndex = 0
        Me.Button78.ImageList = Me.img
        Me.Button78.Location = New System.Drawing.Point(453, 3)
        Me.Button78.Margin = New System.Windows.Forms.Padding(0)
        Me.Button78.Name = "Button78"
        Me.Button78.Size = New System.Drawing.Size(29, 22)
        Me.Button78.TabIndex = 70
        Me.Button78.TabStop = False
        Me.Button78.Tag = "14"
        Me.Button78.UseMnemonic = False
        Me.Button78.UseVisualStyleBackColor = False
        '
        'Button79
        '
        Me.Button79.BackColor = System.Drawing.Color.Transparent
        Me.Button79.FlatAppearance.BorderSize = 0
        Me.Button79.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button79.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button79.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button79.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button79.ImageIndex = 0
        Me.Button79.ImageList = Me.img
        Me.Button79.Location = New System.Drawing.Point(425, 3)
        Me.Button79.Margin = New System.Windows.Forms.Padding(0)
        Me.Button79.Name = "Button79"
        Me.Button79.Size = New System.Drawing.Size(29, 22)
        Me.Button79.TabIndex = 3
        Me.Button79.TabStop = False
        Me.Button79.Tag = "13"
        Me.Button79.UseMnemonic = False
        Me.Button79.UseVisualStyleBackColor = False
        '
        'Button80
        '
        Me.Button80.BackColor = System.Drawing.Color.Transparent
        Me.Button80.FlatAppearance.BorderSize = 0
        Me.Button80.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button80.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button80.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button80.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button80.ImageIndex = 0
        Me.Button80.ImageList = Me.img
        Me.Button80.Location = New System.Drawing.Point(397, 3)
        Me.Button80.Margin = New System.Windows.Forms.Padding(0)
        Me.Button80.Name = "Button80"
        Me.Button80.Size = New System.Drawing.Size(29, 22)
        Me.Button80.TabIndex = 69
        Me.Button80.TabStop = False
        Me.Button80.Tag = "12"
        Me.Button80.UseMnemonic = False
        Me.Button80.UseVisualStyleBackColor = False
        '
        'Button81
        '
        Me.Button81.BackColor = System.Drawing.Color.Transparent
        Me.Button81.FlatAppearance.BorderSize = 0
        Me.Button81.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button81.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button81.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button81.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button81.ImageIndex = 0
        Me.Button81.ImageList = Me.img
        Me.Button81.Location = New System.Drawing.Point(369, 3)
        Me.Button81.Margin = New System.Windows.Forms.Padding(0)
        Me.Button81.Name = "Button81"
        Me.Button81.Size = New System.Drawing.Size(29, 22)
        Me.Button81.TabIndex = 68
        Me.Button81.TabStop = False
        Me.Button81.Tag = "11"
        Me.Button81.UseMnemonic = False
        Me.Button81.UseVisualStyleBackColor = False
        '
        'Button82
        '
        Me.Button82.BackColor = System.Drawing.Color.Transparent
        Me.Button82.FlatAppearance.BorderSize = 0
        Me.Button82.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button82.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button82.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button82.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button82.ImageIndex = 0
        Me.Button82.ImageList = Me.img
        Me.Button82.Location = New System.Drawing.Point(341, 3)
        Me.Button82.Margin = New System.Windows.Forms.Padding(0)
        Me.Button82.Name = "Button82"
        Me.Button82.Size = New System.Drawing.Size(29, 22)
        Me.Button82.TabIndex = 9
        Me.Button82.TabStop = False
        Me.Button82.Tag = "10"
        Me.Button82.UseMnemonic = False
        Me.Button82.UseVisualStyleBackColor = False
        '
        'Button83
        '
        Me.Button83.BackColor = System.Drawing.Color.Transparent
        Me.Button83.FlatAppearance.BorderSize = 0
        Me.Button83.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button83.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button83.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button83.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button83.ImageIndex = 0
        Me.Button83.ImageList = Me.img
        Me.Button83.Location = New System.Drawing.Point(313, 3)
        Me.Button83.Margin = New System.Windows.Forms.Padding(0)
        Me.Button83.Name = "Button83"
        Me.Button83.Size = New System.Drawing.Size(29, 22)
        Me.Button83.TabIndex = 8
        Me.Button83.TabStop = False
        Me.Button83.Tag = "9"
        Me.Button83.UseMnemonic = False
        Me.Button83.UseVisualStyleBackColor = False
        '
        'Button84
        '
        Me.Button84.BackColor = System.Drawing.Color.Transparent
        Me.Button84.FlatAppearance.BorderSize = 0
        Me.Button84.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button84.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button84.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button84.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button84.ImageIndex = 0
        Me.Button84.ImageList = Me.img
        Me.Button84.Location = New System.Drawing.Point(285, 3)
        Me.Button84.Margin = New System.Windows.Forms.Padding(0)
        Me.Button84.Name = "Button84"
        Me.Button84.Size = New System.Drawing.Size(29, 22)
        Me.Button84.TabIndex = 7
        Me.Button84.TabStop = False
        Me.Button84.Tag = "8"
        Me.Button84.UseMnemonic = False
        Me.Button84.UseVisualStyleBackColor = False
        '
        'Button85
        '
        Me.Button85.BackColor = System.Drawing.Color.Transparent
        Me.Button85.FlatAppearance.BorderSize = 0
        Me.Button85.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button85.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button85.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button85.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button85.ImageIndex = 0
        Me.Button85.ImageList = Me.img
        Me.Button85.Location = New System.Drawing.Point(257, 3)
        Me.Button85.Margin = New System.Windows.Forms.Padding(0)
        Me.Button85.Name = "Button85"
        Me.Button85.Size = New System.Drawing.Size(29, 22)
        Me.Button85.TabIndex = 6
        Me.Button85.TabStop = False
        Me.Button85.Tag = "7"
        Me.Button85.UseMnemonic = False
        Me.Button85.UseVisualStyleBackColor = False
        '
        'Button86
        '
        Me.Button86.BackColor = System.Drawing.Color.Transparent
        Me.Button86.FlatAppearance.BorderSize = 0
        Me.Button86.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button86.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button86.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button86.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button86.ImageIndex = 0
        Me.Button86.ImageList = Me.img
        Me.Button86.Location = New System.Drawing.Point(229, 3)
        Me.Button86.Margin = New System.Windows.Forms.Padding(0)
        Me.Button86.Name = "Button86"
        Me.Button86.Size = New System.Drawing.Size(29, 22)
        Me.Button86.TabIndex = 5
        Me.Button86.TabStop = False
        Me.Button86.Tag = "6"
        Me.Button86.UseMnemonic = False
        Me.Button86.UseVisualStyleBackColor = False
        '
        'Button87
        '
        Me.Button87.BackColor = System.Drawing.Color.Transparent
        Me.Button87.FlatAppearance.BorderSize = 0
        Me.Button87.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button87.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button87.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button87.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button87.ImageIndex = 0
        Me.Button87.ImageList = Me.img
        Me.Button87.Location = New System.Drawing.Point(201, 3)
        Me.Button87.Margin = New System.Windows.Forms.Padding(0)
        Me.Button87.Name = "Button87"
        Me.Button87.Size = New System.Drawing.Size(29, 22)
        Me.Button87.TabIndex = 4
        Me.Button87.TabStop = False
        Me.Button87.Tag = "5"
        Me.Button87.UseMnemonic = False
        Me.Button87.UseVisualStyleBackColor = False
        '
        'Button88
        '
        Me.Button88.BackColor = System.Drawing.Color.Transparent
        Me.Button88.FlatAppearance.BorderSize = 0
        Me.Button88.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button88.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button88.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button88.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button88.ImageIndex = 0
        Me.Button88.ImageList = Me.img
        Me.Button88.Location = New System.Drawing.Point(173, 3)
        Me.Button88.Margin = New System.Windows.Forms.Padding(0)
        Me.Button88.Name = "Button88"
        Me.Button88.Size = New System.Drawing.Size(29, 22)
        Me.Button88.TabIndex = 3
        Me.Button88.TabStop = False
        Me.Button88.Tag = "4"
        Me.Button88.UseMnemonic = False
        Me.Button88.UseVisualStyleBackColor = False
        '
        'Button89
        '
        Me.Button89.BackColor = System.Drawing.Color.Transparent
        Me.Button89.FlatAppearance.BorderSize = 0
        Me.Button89.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button89.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button89.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button89.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button89.ImageIndex = 0
        Me.Button89.ImageList = Me.img
        Me.Button89.Location = New System.Drawing.Point(145, 3)
        Me.Button89.Margin = New System.Windows.Forms.Padding(0)
        Me.Button89.Name = "Button89"
        Me.Button89.Size = New System.Drawing.Size(29, 22)
        Me.Button89.TabIndex = 2
        Me.Button89.TabStop = False
        Me.Button89.Tag = "3"
        Me.Button89.UseMnemonic = False
        Me.Button89.UseVisualStyleBackColor = False
        '
        'Button90
        '
        Me.Button90.BackColor = System.Drawing.Color.Transparent
        Me.Button90.FlatAppearance.BorderSize = 0
        Me.Button90.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button90.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button90.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button90.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button90.ImageIndex = 0
        Me.Button90.ImageList = Me.img
        Me.Button90.Location = New System.Drawing.Point(117, 3)
        Me.Button90.Margin = New System.Windows.Forms.Padding(0)
        Me.Button90.Name = "Button90"
        Me.Button90.Size = New System.Drawing.Size(29, 22)
        Me.Button90.TabIndex = 1
        Me.Button90.TabStop = False
        Me.Button90.Tag = "2"
        Me.Button90.UseMnemonic = False
        Me.Button90.UseVisualStyleBackColor = False
        '
        'Button91
        '
        Me.Button91.BackColor = System.Drawing.Color.Transparent
        Me.Button91.FlatAppearance.BorderSize = 0
        Me.Button91.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button91.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button91.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button91.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button91.ImageIndex = 0
        Me.Button91.ImageList = Me.img
        Me.Button91.Location = New System.Drawing.Point(89, 3)
        Me.Button91.Margin = New System.Windows.Forms.Padding(0)
        Me.Button91.Name = "Button91"
        Me.Button91.Size = New System.Drawing.Size(29, 22)
        Me.Button91.TabIndex = 0
        Me.Button91.TabStop = False
        Me.Button91.Tag = "1"
        Me.Button91.UseMnemonic = False
        Me.Button91.UseVisualStyleBackColor = False
        '
        'lblMar
        '
        Me.lblMar.AutoSize = True
        Me.lblMar.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMar.Location = New System.Drawing.Point(12, 7)
        Me.lblMar.Name = "lblMar"
        Me.lblMar.Size = New System.Drawing.Size(41, 13)
        Me.lblMar.TabIndex = 0
        Me.lblMar.Text = "March"
        '
        'pnl2
        '
        Me.pnl2.BackColor = System.Drawing.Color.LemonChiffon
        Me.pnl2.Controls.Add(Me.Button34)
        Me.pnl2.Controls.Add(Me.Button35)
        Me.pnl2.Controls.Add(Me.Button36)
        Me.pnl2.Controls.Add(Me.Button37)
        Me.pnl2.Controls.Add(Me.Button38)
        Me.pnl2.Controls.Add(Me.Button39)
        Me.pnl2.Controls.Add(Me.Button40)
        Me.pnl2.Controls.Add(Me.Button41)
        Me.pnl2.Controls.Add(Me.Button42)
        Me.pnl2.Controls.Add(Me.Button43)
        Me.pnl2.Controls.Add(Me.Button44)
        Me.pnl2.Controls.Add(Me.Button45)
        Me.pnl2.Controls.Add(Me.Button46)
        Me.pnl2.Controls.Add(Me.Button47)
        Me.pnl2.Controls.Add(Me.Button48)
        Me.pnl2.Controls.Add(Me.Button49)
        Me.pnl2.Controls.Add(Me.Button50)
        Me.pnl2.Controls.Add(Me.Button51)
        Me.pnl2.Controls.Add(Me.Button52)
        Me.pnl2.Controls.Add(Me.Button53)
        Me.pnl2.Controls.Add(Me.Button54)
        Me.pnl2.Controls.Add(Me.Button55)
        Me.pnl2.Controls.Add(Me.Button56)
        Me.pnl2.Controls.Add(Me.Button57)
        Me.pnl2.Controls.Add(Me.Button58)
        Me.pnl2.Controls.Add(Me.Button59)
        Me.pnl2.Controls.Add(Me.Button60)
        Me.pnl2.Controls.Add(Me.Button61)
        Me.pnl2.Controls.Add(Me.Button62)
        Me.pnl2.Controls.Add(Me.lblFeb)
        Me.pnl2.Location = New System.Drawing.Point(0, 58)
        Me.pnl2.Name = "pnl2"
        Me.pnl2.Size = New System.Drawing.Size(978, 27)
        Me.pnl2.TabIndex = 67
        Me.pnl2.Tag = "2"
        '
        'Button34
        '
        Me.Button34.BackColor = System.Drawing.Color.Transparent
        Me.Button34.FlatAppearance.BorderSize = 0
        Me.Button34.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button34.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button34.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button34.ImageIndex = 0
        Me.Button34.ImageList = Me.img
        Me.Button34.Location = New System.Drawing.Point(873, 3)
        Me.Button34.Margin = New System.Windows.Forms.Padding(0)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(29, 22)
        Me.Button34.TabIndex = 85
        Me.Button34.TabStop = False
        Me.Button34.Tag = "29"
    End Sub

#End Region

End Class
