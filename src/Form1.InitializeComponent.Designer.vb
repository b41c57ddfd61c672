Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Designer"

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.lblJan = New System.Windows.Forms.Label
        Me.lblGoal = New System.Windows.Forms.Label
        Me.FileToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.EditToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GoalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TodayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SuccessToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GoalNotAchievedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator
        Me.ClearStatusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NextYearToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PriorYearToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.pnlTop = New System.Windows.Forms.Panel
        Me.btnAbout = New System.Windows.Forms.Button
        Me.img = New System.Windows.Forms.ImageList(Me.components)
        Me.btnEdit = New System.Windows.Forms.Button
        Me.pnlBottom = New System.Windows.Forms.Panel
        Me.btnQuote = New System.Windows.Forms.Button
        Me.lblAuthor = New System.Windows.Forms.Label
        Me.lblQuote = New System.Windows.Forms.Label
        Me.pnlMain = New System.Windows.Forms.Panel
        Me.btnNext = New System.Windows.Forms.Button
        Me.btnPrevious = New System.Windows.Forms.Button
        Me.pnl12 = New System.Windows.Forms.Panel
        Me.Button340 = New System.Windows.Forms.Button
        Me.Button341 = New System.Windows.Forms.Button
        Me.Button342 = New System.Windows.Forms.Button
        Me.Button343 = New System.Windows.Forms.Button
        Me.Button344 = New System.Windows.Forms.Button
        Me.Button345 = New System.Windows.Forms.Button
        Me.Button346 = New System.Windows.Forms.Button
        Me.Button347 = New System.Windows.Forms.Button
        Me.Button348 = New System.Windows.Forms.Button
        Me.Button349 = New System.Windows.Forms.Button
        Me.Button350 = New System.Windows.Forms.Button
        Me.Button351 = New System.Windows.Forms.Button
        Me.Button352 = New System.Windows.Forms.Button
        Me.Button353 = New System.Windows.Forms.Button
        Me.Button354 = New System.Windows.Forms.Button
        Me.Button355 = New System.Windows.Forms.Button
        Me.Button356 = New System.Windows.Forms.Button
        Me.Button357 = New System.Windows.Forms.Button
        Me.Button358 = New System.Windows.Forms.Button
        Me.Button359 = New System.Windows.Forms.Button
        Me.Button360 = New System.Windows.Forms.Button
        Me.Button361 = New System.Windows.Forms.Button
        Me.Button362 = New System.Windows.Forms.Button
        Me.Button363 = New System.Windows.Forms.Button
        Me.Button364 = New System.Windows.Forms.Button
        Me.Button365 = New System.Windows.Forms.Button
        Me.Button366 = New System.Windows.Forms.Button
        Me.Button367 = New System.Windows.Forms.Button
        Me.Button368 = New System.Windows.Forms.Button
        Me.Button369 = New System.Windows.Forms.Button
        Me.Button370 = New System.Windows.Forms.Button
        Me.lblDec = New System.Windows.Forms.Label
        Me.pnl11 = New System.Windows.Forms.Panel
        Me.Button310 = New System.Windows.Forms.Button
        Me.Button311 = New System.Windows.Forms.Button
        Me.Button312 = New System.Windows.Forms.Button
        Me.Button313 = New System.Windows.Forms.Button
        Me.Button314 = New System.Windows.Forms.Button
        Me.Button315 = New System.Windows.Forms.Button
        Me.Button316 = New System.Windows.Forms.Button
        Me.Button317 = New System.Windows.Forms.Button
        Me.Button318 = New System.Windows.Forms.Button
        Me.Button319 = New System.Windows.Forms.Button
        Me.Button320 = New System.Windows.Forms.Button
        Me.Button321 = New System.Windows.Forms.Button
        Me.Button322 = New System.Windows.Forms.Button
        Me.Button323 = New System.Windows.Forms.Button
        Me.Button324 = New System.Windows.Forms.Button
        Me.Button325 = New System.Windows.Forms.Button
        Me.Button326 = New System.Windows.Forms.Button
        Me.Button327 = New System.Windows.Forms.Button
        Me.Button328 = New System.Windows.Forms.Button
        Me.Button329 = New System.Windows.Forms.Button
        Me.Button330 = New System.Windows.Forms.Button
        Me.Button331 = New System.Windows.Forms.Button
        Me.Button332 = New System.Windows.Forms.Button
        Me.Button333 = New System.Windows.Forms.Button
        Me.Button334 = New System.Windows.Forms.Button
        Me.Button335 = New System.Windows.Forms.Button
        Me.Button336 = New System.Windows.Forms.Button
        Me.Button337 = New System.Windows.Forms.Button
        Me.Button338 = New System.Windows.Forms.Button
        Me.Button339 = New System.Windows.Forms.Button
        Me.lblNov = New System.Windows.Forms.Label
        Me.pnl10 = New System.Windows.Forms.Panel
        Me.Button278 = New System.Windows.Forms.Button
        Me.Button279 = New System.Windows.Forms.Button
        Me.Button280 = New System.Windows.Forms.Button
        Me.Button281 = New System.Windows.Forms.Button
        Me.Button282 = New System.Windows.Forms.Button
        Me.Button283 = New System.Windows.Forms.Button
        Me.Button284 = New System.Windows.Forms.Button
        Me.Button285 = New System.Windows.Forms.Button
        Me.Button286 = New System.Windows.Forms.Button
        Me.Button287 = New System.Windows.Forms.Button
        Me.Button288 = New System.Windows.Forms.Button
        Me.Button289 = New System.Windows.Forms.Button
        Me.Button290 = New System.Windows.Forms.Button
        Me.Button291 = New System.Windows.Forms.Button
        Me.Button292 = New System.Windows.Forms.Button
        Me.Button293 = New System.Windows.Forms.Button
        Me.Button294 = New System.Windows.Forms.Button
        Me.Button295 = New System.Windows.Forms.Button
        Me.Button296 = New System.Windows.Forms.Button
        Me.Button297 = New System.Windows.Forms.Button
        Me.Button298 = New System.Windows.Forms.Button
        Me.Button299 = New System.Windows.Forms.Button
        Me.Button300 = New System.Windows.Forms.Button
        Me.Button301 = New System.Windows.Forms.Button
        Me.Button302 = New System.Windows.Forms.Button
        Me.Button303 = New System.Windows.Forms.Button
        Me.Button304 = New System.Windows.Forms.Button
        Me.Button305 = New System.Windows.Forms.Button
        Me.Button306 = New System.Windows.Forms.Button
        Me.Button307 = New System.Windows.Forms.Button
        Me.Button308 = New System.Windows.Forms.Button
        Me.lblOct = New System.Windows.Forms.Label
        Me.pnl9 = New System.Windows.Forms.Panel
        Me.Button248 = New System.Windows.Forms.Button
        Me.Button249 = New System.Windows.Forms.Button
        Me.Button250 = New System.Windows.Forms.Button
        Me.Button251 = New System.Windows.Forms.Button
        Me.Button252 = New System.Windows.Forms.Button
        Me.Button253 = New System.Windows.Forms.Button
        Me.Button254 = New System.Windows.Forms.Button
        Me.Button255 = New System.Windows.Forms.Button
        Me.Button256 = New System.Windows.Forms.Button
        Me.Button257 = New System.Windows.Forms.Button
        Me.Button258 = New System.Windows.Forms.Button
        Me.Button259 = New System.Windows.Forms.Button
        Me.Button260 = New System.Windows.Forms.Button
        Me.Button261 = New System.Windows.Forms.Button
        Me.Button262 = New System.Windows.Forms.Button
        Me.Button263 = New System.Windows.Forms.Button
        Me.Button264 = New System.Windows.Forms.Button
        Me.Button265 = New System.Windows.Forms.Button
        Me.Button266 = New System.Windows.Forms.Button
        Me.Button267 = New System.Windows.Forms.Button
        Me.Button268 = New System.Windows.Forms.Button
        Me.Button269 = New System.Windows.Forms.Button
        Me.Button270 = New System.Windows.Forms.Button
        Me.Button271 = New System.Windows.Forms.Button
        Me.Button272 = New System.Windows.Forms.Button
        Me.Button273 = New System.Windows.Forms.Button
        Me.Button274 = New System.Windows.Forms.Button
        Me.Button275 = New System.Windows.Forms.Button
        Me.Button276 = New System.Windows.Forms.Button
        Me.Button277 = New System.Windows.Forms.Button
        Me.lblSep = New System.Windows.Forms.Label
        Me.pnl8 = New System.Windows.Forms.Panel
        Me.Button216 = New System.Windows.Forms.Button
        Me.Button217 = New System.Windows.Forms.Button
        Me.Button218 = New System.Windows.Forms.Button
        Me.Button219 = New System.Windows.Forms.Button
        Me.Button220 = New System.Windows.Forms.Button
        Me.Button221 = New System.Windows.Forms.Button
        Me.Button222 = New System.Windows.Forms.Button
        Me.Button223 = New System.Windows.Forms.Button
        Me.Button224 = New System.Windows.Forms.Button
        Me.Button225 = New System.Windows.Forms.Button
        Me.Button226 = New System.Windows.Forms.Button
        Me.Button227 = New System.Windows.Forms.Button
        Me.Button228 = New System.Windows.Forms.Button
        Me.Button229 = New System.Windows.Forms.Button
        Me.Button230 = New System.Windows.Forms.Button
        Me.Button231 = New System.Windows.Forms.Button
        Me.Button232 = New System.Windows.Forms.Button
        Me.Button233 = New System.Windows.Forms.Button
        Me.Button234 = New System.Windows.Forms.Button
        Me.Button235 = New System.Windows.Forms.Button
        Me.Button236 = New System.Windows.Forms.Button
        Me.Button237 = New System.Windows.Forms.Button
        Me.Button238 = New System.Windows.Forms.Button
        Me.Button239 = New System.Windows.Forms.Button
        Me.Button240 = New System.Windows.Forms.Button
        Me.Button241 = New System.Windows.Forms.Button
        Me.Button242 = New System.Windows.Forms.Button
        Me.Button243 = New System.Windows.Forms.Button
        Me.Button244 = New System.Windows.Forms.Button
        Me.Button245 = New System.Windows.Forms.Button
        Me.Button246 = New System.Windows.Forms.Button
        Me.lblAug = New System.Windows.Forms.Label
        Me.pnl7 = New System.Windows.Forms.Panel
        Me.Button185 = New System.Windows.Forms.Button
        Me.Button186 = New System.Windows.Forms.Button
        Me.Button187 = New System.Windows.Forms.Button
        Me.Button188 = New System.Windows.Forms.Button
        Me.Button189 = New System.Windows.Forms.Button
        Me.Button190 = New System.Windows.Forms.Button
        Me.Button191 = New System.Windows.Forms.Button
        Me.Button192 = New System.Windows.Forms.Button
        Me.Button193 = New System.Windows.Forms.Button
        Me.Button194 = New System.Windows.Forms.Button
        Me.Button195 = New System.Windows.Forms.Button
        Me.Button196 = New System.Windows.Forms.Button
        Me.Button197 = New System.Windows.Forms.Button
        Me.Button198 = New System.Windows.Forms.Button
        Me.Button199 = New System.Windows.Forms.Button
        Me.Button200 = New System.Windows.Forms.Button
        Me.Button201 = New System.Windows.Forms.Button
        Me.Button202 = New System.Windows.Forms.Button
        Me.Button203 = New System.Windows.Forms.Button
        Me.Button204 = New System.Windows.Forms.Button
        Me.Button205 = New System.Windows.Forms.Button
        Me.Button206 = New System.Windows.Forms.Button
        Me.Button207 = New System.Windows.Forms.Button
        Me.Button208 = New System.Windows.Forms.Button
        Me.Button209 = New System.Windows.Forms.Button
        Me.Button210 = New System.Windows.Forms.Button
        Me.Button211 = New System.Windows.Forms.Button
        Me.Button212 = New System.Windows.Forms.Button
        Me.Button213 = New System.Windows.Forms.Button
        Me.Button214 = New System.Windows.Forms.Button
        Me.Button215 = New System.Windows.Forms.Button
        Me.lblJul = New System.Windows.Forms.Label
        Me.pnl6 = New System.Windows.Forms.Panel
        Me.Button155 = New System.Windows.Forms.Button
        Me.Button156 = New System.Windows.Forms.Button
        Me.Button157 = New System.Windows.Forms.Button
        Me.Button158 = New System.Windows.Forms.Button
        Me.Button159 = New System.Windows.Forms.Button
        Me.Button160 = New System.Windows.Forms.Button
        Me.Button161 = New System.Windows.Forms.Button
        Me.Button162 = New System.Windows.Forms.Button
        Me.Button163 = New System.Windows.Forms.Button
        Me.Button164 = New System.Windows.Forms.Button
        Me.Button165 = New System.Windows.Forms.Button
        Me.Button166 = New System.Windows.Forms.Button
        Me.Button167 = New System.Windows.Forms.Button
        Me.Button168 = New System.Windows.Forms.Button
        Me.Button169 = New System.Windows.Forms.Button
        Me.Button170 = New System.Windows.Forms.Button
        Me.Button171 = New System.Windows.Forms.Button
        Me.Button172 = New System.Windows.Forms.Button
        Me.Button173 = New System.Windows.Forms.Button
        Me.Button174 = New System.Windows.Forms.Button
        Me.Button175 = New System.Windows.Forms.Button
        Me.Button176 = New System.Windows.Forms.Button
        Me.Button177 = New System.Windows.Forms.Button
        Me.Button178 = New System.Windows.Forms.Button
        Me.Button179 = New System.Windows.Forms.Button
        Me.Button180 = New System.Windows.Forms.Button
        Me.Button181 = New System.Windows.Forms.Button
        Me.Button182 = New System.Windows.Forms.Button
        Me.Button183 = New System.Windows.Forms.Button
        Me.Button184 = New System.Windows.Forms.Button
        Me.lblJun = New System.Windows.Forms.Label
        Me.pnl5 = New System.Windows.Forms.Panel
        Me.Button123 = New System.Windows.Forms.Button
        Me.Button124 = New System.Windows.Forms.Button
        Me.Button125 = New System.Windows.Forms.Button
        Me.Button126 = New System.Windows.Forms.Button
        Me.Button127 = New System.Windows.Forms.Button
        Me.Button128 = New System.Windows.Forms.Button
        Me.Button129 = New System.Windows.Forms.Button
        Me.Button130 = New System.Windows.Forms.Button
        Me.Button131 = New System.Windows.Forms.Button
        Me.Button132 = New System.Windows.Forms.Button
        Me.Button133 = New System.Windows.Forms.Button
        Me.Button134 = New System.Windows.Forms.Button
        Me.Button135 = New System.Windows.Forms.Button
        Me.Button136 = New System.Windows.Forms.Button
        Me.Button137 = New System.Windows.Forms.Button
        Me.Button138 = New System.Windows.Forms.Button
        Me.Button139 = New System.Windows.Forms.Button
        Me.Button140 = New System.Windows.Forms.Button
        Me.Button141 = New System.Windows.Forms.Button
        Me.Button142 = New System.Windows.Forms.Button
        Me.Button143 = New System.Windows.Forms.Button
        Me.Button144 = New System.Windows.Forms.Button
        Me.Button145 = New System.Windows.Forms.Button
        Me.Button146 = New System.Windows.Forms.Button
        Me.Button147 = New System.Windows.Forms.Button
        Me.Button148 = New System.Windows.Forms.Button
        Me.Button149 = New System.Windows.Forms.Button
        Me.Button150 = New System.Windows.Forms.Button
        Me.Button151 = New System.Windows.Forms.Button
        Me.Button152 = New System.Windows.Forms.Button
        Me.Button153 = New System.Windows.Forms.Button
        Me.lblMay = New System.Windows.Forms.Label
        Me.pnl4 = New System.Windows.Forms.Panel
        Me.Button93 = New System.Windows.Forms.Button
        Me.Button94 = New System.Windows.Forms.Button
        Me.Button95 = New System.Windows.Forms.Button
        Me.Button96 = New System.Windows.Forms.Button
        Me.Button97 = New System.Windows.Forms.Button
        Me.Button98 = New System.Windows.Forms.Button
        Me.Button99 = New System.Windows.Forms.Button
        Me.Button100 = New System.Windows.Forms.Button
        Me.Button101 = New System.Windows.Forms.Button
        Me.Button102 = New System.Windows.Forms.Button
        Me.Button103 = New System.Windows.Forms.Button
        Me.Button104 = New System.Windows.Forms.Button
        Me.Button105 = New System.Windows.Forms.Button
        Me.Button106 = New System.Windows.Forms.Button
        Me.Button107 = New System.Windows.Forms.Button
        Me.Button108 = New System.Windows.Forms.Button
        Me.Button109 = New System.Windows.Forms.Button
        Me.Button110 = New System.Windows.Forms.Button
        Me.Button111 = New System.Windows.Forms.Button
        Me.Button112 = New System.Windows.Forms.Button
        Me.Button113 = New System.Windows.Forms.Button
        Me.Button114 = New System.Windows.Forms.Button
        Me.Button115 = New System.Windows.Forms.Button
        Me.Button116 = New System.Windows.Forms.Button
        Me.Button117 = New System.Windows.Forms.Button
        Me.Button118 = New System.Windows.Forms.Button
        Me.Button119 = New System.Windows.Forms.Button
        Me.Button120 = New System.Windows.Forms.Button
        Me.Button121 = New System.Windows.Forms.Button
        Me.Button122 = New System.Windows.Forms.Button
        Me.lblApr = New System.Windows.Forms.Label
        Me.pnl3 = New System.Windows.Forms.Panel
        Me.Button32 = New System.Windows.Forms.Button
        Me.Button33 = New System.Windows.Forms.Button
        Me.Button63 = New System.Windows.Forms.Button
        Me.Button64 = New System.Windows.Forms.Button
        Me.Button65 = New System.Windows.Forms.Button
        Me.Button66 = New System.Windows.Forms.Button
        Me.Button67 = New System.Windows.Forms.Button
        Me.Button68 = New System.Windows.Forms.Button
        Me.Button69 = New System.Windows.Forms.Button
        Me.Button70 = New System.Windows.Forms.Button
        Me.Button71 = New System.Windows.Forms.Button
        Me.Button72 = New System.Windows.Forms.Button
        Me.Button73 = New System.Windows.Forms.Button
        Me.Button74 = New System.Windows.Forms.Button
        Me.Button75 = New System.Windows.Forms.Button
        Me.Button76 = New System.Windows.Forms.Button
        Me.Button77 = New System.Windows.Forms.Button
        Me.Button78 = New System.Windows.Forms.Button
        Me.Button79 = New System.Windows.Forms.Button
        Me.Button80 = New System.Windows.Forms.Button
        Me.Button81 = New System.Windows.Forms.Button
        Me.Button82 = New System.Windows.Forms.Button
        Me.Button83 = New System.Windows.Forms.Button
        Me.Button84 = New System.Windows.Forms.Button
        Me.Button85 = New System.Windows.Forms.Button
        Me.Button86 = New System.Windows.Forms.Button
        Me.Button87 = New System.Windows.Forms.Button
        Me.Button88 = New System.Windows.Forms.Button
        Me.Button89 = New System.Windows.Forms.Button
        Me.Button90 = New System.Windows.Forms.Button
        Me.Button91 = New System.Windows.Forms.Button
        Me.lblMar = New System.Windows.Forms.Label
        Me.pnl2 = New System.Windows.Forms.Panel
        Me.Button34 = New System.Windows.Forms.Button
        Me.Button35 = New System.Windows.Forms.Button
        Me.Button36 = New System.Windows.Forms.Button
        Me.Button37 = New System.Windows.Forms.Button
        Me.Button38 = New System.Windows.Forms.Button
        Me.Button39 = New System.Windows.Forms.Button
        Me.Button40 = New System.Windows.Forms.Button
        Me.Button41 = New System.Windows.Forms.Button
        Me.Button42 = New System.Windows.Forms.Button
        Me.Button43 = New System.Windows.Forms.Button
        Me.Button44 = New System.Windows.Forms.Button
        Me.Button45 = New System.Windows.Forms.Button
        Me.Button46 = New System.Windows.Forms.Button
        Me.Button47 = New System.Windows.Forms.Button
        Me.Button48 = New System.Windows.Forms.Button
        Me.Button49 = New System.Windows.Forms.Button
        Me.Button50 = New System.Windows.Forms.Button
        Me.Button51 = New System.Windows.Forms.Button
        Me.Button52 = New System.Windows.Forms.Button
        Me.Button53 = New System.Windows.Forms.Button
        Me.Button54 = New System.Windows.Forms.Button
        Me.Button55 = New System.Windows.Forms.Button
        Me.Button56 = New System.Windows.Forms.Button
        Me.Button57 = New System.Windows.Forms.Button
        Me.Button58 = New System.Windows.Forms.Button
        Me.Button59 = New System.Windows.Forms.Button
        Me.Button60 = New System.Windows.Forms.Button
        Me.Button61 = New System.Windows.Forms.Button
        Me.Button62 = New System.Windows.Forms.Button
        Me.lblFeb = New System.Windows.Forms.Label
        Me.pnl1 = New System.Windows.Forms.Panel
        Me.Button31 = New System.Windows.Forms.Button
        Me.Button30 = New System.Windows.Forms.Button
        Me.Button29 = New System.Windows.Forms.Button
        Me.Button28 = New System.Windows.Forms.Button
        Me.Button27 = New System.Windows.Forms.Button
        Me.Button26 = New System.Windows.Forms.Button
        Me.Button25 = New System.Windows.Forms.Button
        Me.Button24 = New System.Windows.Forms.Button
        Me.Button23 = New System.Windows.Forms.Button
        Me.Button22 = New System.Windows.Forms.Button
        Me.Button21 = New System.Windows.Forms.Button
        Me.Button20 = New System.Windows.Forms.Button
        Me.Button19 = New System.Windows.Forms.Button
        Me.Button18 = New System.Windows.Forms.Button
        Me.Button17 = New System.Windows.Forms.Button
        Me.Button16 = New System.Windows.Forms.Button
        Me.Button15 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.lblYear = New System.Windows.Forms.Label
        Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSave = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuExit = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuView = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuNextyear = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuLastYear = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuHelp = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuAbout = New System.Windows.Forms.ToolStripMenuItem
        Me.mnu = New System.Windows.Forms.MenuStrip
        Me.mnuEdit = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuGoal = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuClear = New System.Windows.Forms.ToolStripMenuItem
        Me.tmr = New System.Windows.Forms.Timer(Me.components)
        Me.pnlTop.SuspendLayout()
        Me.pnlBottom.SuspendLayout()
        Me.pnlMain.SuspendLayout()
        Me.pnl12.SuspendLayout()
        Me.pnl11.SuspendLayout()
        Me.pnl10.SuspendLayout()
        Me.pnl9.SuspendLayout()
        Me.pnl8.SuspendLayout()
        Me.pnl7.SuspendLayout()
        Me.pnl6.SuspendLayout()
        Me.pnl5.SuspendLayout()
        Me.pnl4.SuspendLayout()
        Me.pnl3.SuspendLayout()
        Me.pnl2.SuspendLayout()
        Me.pnl1.SuspendLayout()
        Me.mnu.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblJan
        '
        Me.lblJan.AutoSize = True
        Me.lblJan.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJan.Location = New System.Drawing.Point(12, 7)
        Me.lblJan.Name = "lblJan"
        Me.lblJan.Size = New System.Drawing.Size(52, 13)
        Me.lblJan.TabIndex = 0
        Me.lblJan.Text = "January"
        '
        'lblGoal
        '
        Me.lblGoal.AutoSize = True
        Me.lblGoal.BackColor = System.Drawing.Color.Transparent
        Me.lblGoal.Font = New System.Drawing.Font("Georgia", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGoal.ForeColor = System.Drawing.Color.White
        Me.lblGoal.Location = New System.Drawing.Point(28, 7)
        Me.lblGoal.Name = "lblGoal"
        Me.lblGoal.Size = New System.Drawing.Size(71, 31)
        Me.lblGoal.TabIndex = 12
        Me.lblGoal.Text = "Goal"
        Me.lblGoal.UseMnemonic = False
        '
        'FileToolStripMenuItem1
        '
        Me.FileToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem1})
        Me.FileToolStripMenuItem1.Name = "FileToolStripMenuItem1"
        Me.FileToolStripMenuItem1.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem1.Text = "&File"
        '
        'ExitToolStripMenuItem1
        '
        Me.ExitToolStripMenuItem1.Name = "ExitToolStripMenuItem1"
        Me.ExitToolStripMenuItem1.Size = New System.Drawing.Size(92, 22)
        Me.ExitToolStripMenuItem1.Text = "E&xit"
        '
        'EditToolStripMenuItem1
        '
        Me.EditToolStripMenuItem1.Name = "EditToolStripMenuItem1"
        Me.EditToolStripMenuItem1.Size = New System.Drawing.Size(37, 20)
        Me.EditToolStripMenuItem1.Text = "&Edit"
        '
        'ViewToolStripMenuItem1
        '
        Me.ViewToolStripMenuItem1.Name = "ViewToolStripMenuItem1"
        Me.ViewToolStripMenuItem1.Size = New System.Drawing.Size(41, 20)
        Me.ViewToolStripMenuItem1.Text = "&View"
        '
        'AboutToolStripMenuItem1
        '
        Me.AboutToolStripMenuItem1.Name = "AboutToolStripMenuItem1"
        Me.AboutToolStripMenuItem1.Size = New System.Drawing.Size(48, 20)
        Me.AboutToolStripMenuItem1.Text = "&About"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(92, 22)
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GoalToolStripMenuItem, Me.TodayToolStripMenuItem})
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.EditToolStripMenuItem.Text = "&Edit"
        '
        'GoalToolStripMenuItem
        '
        Me.GoalToolStripMenuItem.Name = "GoalToolStripMenuItem"
        Me.GoalToolStripMenuItem.Size = New System.Drawing.Size(107, 22)
        Me.GoalToolStripMenuItem.Text = "&Goal..."
        '
        'TodayToolStripMenuItem
        '
        Me.TodayToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SuccessToolStripMenuItem, Me.GoalNotAchievedToolStripMenuItem, Me.ToolStripMenuItem1, Me.ClearStatusToolStripMenuItem})
        Me.TodayToolStripMenuItem.Name = "TodayToolStripMenuItem"
        Me.TodayToolStripMenuItem.Size = New System.Drawing.Size(107, 22)
        Me.TodayToolStripMenuItem.Text = "Today"
        '
        'SuccessToolStripMenuItem
        '
        Me.SuccessToolStripMenuItem.Name = "SuccessToolStripMenuItem"
        Me.SuccessToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.SuccessToolStripMenuItem.Text = "Goal Achieved"
        '
        'GoalNotAchievedToolStripMenuItem
        '
        Me.GoalNotAchievedToolStripMenuItem.Name = "GoalNotAchievedToolStripMenuItem"
        Me.GoalNotAchievedToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.GoalNotAchievedToolStripMenuItem.Text = "Goal Not Achieved"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(159, 6)
        '
        'ClearStatusToolStripMenuItem
        '
        Me.ClearStatusToolStripMenuItem.Name = "ClearStatusToolStripMenuItem"
        Me.ClearStatusToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.ClearStatusToolStripMenuItem.Text = "Clear Status"
        '
        'ViewToolStripMenuItem
        '
        Me.ViewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NextYearToolStripMenuItem, Me.PriorYearToolStripMenuItem})
        Me.ViewToolStripMenuItem.Name = "ViewToolStripMenuItem"
        Me.ViewToolStripMenuItem.Size = New System.Drawing.Size(41, 20)
        Me.ViewToolStripMenuItem.Text = "&View"
        '
        'NextYearToolStripMenuItem
        '
        Me.NextYearToolStripMenuItem.Name = "NextYearToolStripMenuItem"
        Me.NextYearToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.NextYearToolStripMenuItem.Text = "Next Year"
        '
        'PriorYearToolStripMenuItem
        '
        Me.PriorYearToolStripMenuItem.Name = "PriorYearToolStripMenuItem"
        Me.PriorYearToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.PriorYearToolStripMenuItem.Text = "Prior Year"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(48, 20)
        Me.AboutToolStripMenuItem.Text = "&About"
        '
        'pnlTop
        '
        Me.pnlTop.BackColor = System.Drawing.Color.DimGray
        Me.pnlTop.Controls.Add(Me.btnAbout)
        Me.pnlTop.Controls.Add(Me.btnEdit)
        Me.pnlTop.Controls.Add(Me.lblGoal)
        Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTop.Location = New System.Drawing.Point(0, 24)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(978, 46)
        Me.pnlTop.TabIndex = 52
        '
        'btnAbout
        '
        Me.btnAbout.FlatAppearance.BorderSize = 0
        Me.btnAbout.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAbout.ImageIndex = 12
        Me.btnAbout.ImageList = Me.img
        Me.btnAbout.Location = New System.Drawing.Point(947, 10)
        Me.btnAbout.Name = "btnAbout"
        Me.btnAbout.Size = New System.Drawing.Size(26, 25)
        Me.btnAbout.TabIndex = 80
        Me.btnAbout.TabStop = False
        Me.btnAbout.UseVisualStyleBackColor = True
        '
        'img
        '
        Me.img.ImageStream = CType(resources.GetObject("img.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.img.TransparentColor = System.Drawing.Color.Transparent
        Me.img.Images.SetKeyName(0, "blank.png")
        Me.img.Images.SetKeyName(1, "star.png")
        Me.img.Images.SetKeyName(2, "cross.png")
        Me.img.Images.SetKeyName(3, "award_star_gold_2.png")
        Me.img.Images.SetKeyName(4, "cake.png")
        Me.img.Images.SetKeyName(5, "heart.png")
        Me.img.Images.SetKeyName(6, "emoticon_smile.png")
        Me.img.Images.SetKeyName(7, "emoticon_unhappy.png")
        Me.img.Images.SetKeyName(8, "asterisk_yellow.png")
        Me.img.Images.SetKeyName(9, "resultset_previous.png")
        Me.img.Images.SetKeyName(10, "resultset_next.png")
        Me.img.Images.SetKeyName(11, "arrow_refresh.png")
        Me.img.Images.SetKeyName(12, "help.png")
        '
        'btnEdit
        '
        Me.btnEdit.FlatAppearance.BorderSize = 0
        Me.btnEdit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEdit.ImageIndex = 8
        Me.btnEdit.ImageList = Me.img
        Me.btnEdit.Location = New System.Drawing.Point(8, 10)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(26, 25)
        Me.btnEdit.TabIndex = 13
        Me.btnEdit.TabStop = False
        Me.btnEdit.UseVisualStyleBackColor = True
        '
        'pnlBottom
        '
        Me.pnlBottom.BackColor = System.Drawing.Color.DimGray
        Me.pnlBottom.Controls.Add(Me.btnQuote)
        Me.pnlBottom.Controls.Add(Me.lblAuthor)
        Me.pnlBottom.Controls.Add(Me.lblQuote)
        Me.pnlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlBottom.Location = New System.Drawing.Point(0, 426)
        Me.pnlBottom.Name = "pnlBottom"
        Me.pnlBottom.Size = New System.Drawing.Size(978, 55)
        Me.pnlBottom.TabIndex = 53
        '
        'btnQuote
        '
        Me.btnQuote.FlatAppearance.BorderSize = 0
        Me.btnQuote.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnQuote.ImageIndex = 11
        Me.btnQuote.ImageList = Me.img
        Me.btnQuote.Location = New System.Drawing.Point(947, 15)
        Me.btnQuote.Name = "btnQuote"
        Me.btnQuote.Size = New System.Drawing.Size(26, 25)
        Me.btnQuote.TabIndex = 79
        Me.btnQuote.UseVisualStyleBackColor = True
        '
        'lblAuthor
        '
        Me.lblAuthor.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAuthor.ForeColor = System.Drawing.Color.White
        Me.lblAuthor.Location = New System.Drawing.Point(682, 32)
        Me.lblAuthor.Name = "lblAuthor"
        Me.lblAuthor.Size = New System.Drawing.Size(264, 16)
        Me.lblAuthor.TabIndex = 14
        Me.lblAuthor.Text = "Author"
        Me.lblAuthor.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblAuthor.UseMnemonic = False
        '
        'lblQuote
        '
        Me.lblQuote.BackColor = System.Drawing.Color.Transparent
        Me.lblQuote.Font = New System.Drawing.Font("Georgia", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuote.ForeColor = System.Drawing.Color.White
        Me.lblQuote.Location = New System.Drawing.Point(3, -1)
        Me.lblQuote.Name = "lblQuote"
        Me.lblQuote.Size = New System.Drawing.Size(945, 40)
        Me.lblQuote.TabIndex = 13
        Me.lblQuote.Text = "Quote"
        Me.lblQuote.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblQuote.UseMnemonic = False
        '
        'pnlMain
        '
        Me.pnlMain.BackColor = System.Drawing.Color.White
        Me.pnlMain.Controls.Add(Me.btnNext)
        Me.pnlMain.Controls.Add(Me.btnPrevious)
        Me.pnlMain.Controls.Add(Me.pnl12)
        Me.pnlMain.Controls.Add(Me.pnl11)
        Me.pnlMain.Controls.Add(Me.pnl10)
        Me.pnlMain.Controls.Add(Me.pnl9)
        Me.pnlMain.Controls.Add(Me.pnl8)
        Me.pnlMain.Controls.Add(Me.pnl7)
        Me.pnlMain.Controls.Add(Me.pnl6)
        Me.pnlMain.Controls.Add(Me.pnl5)
        Me.pnlMain.Controls.Add(Me.pnl4)
        Me.pnlMain.Controls.Add(Me.pnl3)
        Me.pnlMain.Controls.Add(Me.pnl2)
        Me.pnlMain.Controls.Add(Me.pnl1)
        Me.pnlMain.Controls.Add(Me.lblYear)
        Me.pnlMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlMain.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlMain.Location = New System.Drawing.Point(0, 70)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(978, 356)
        Me.pnlMain.TabIndex = 54
        '
        'btnNext
        '
        Me.btnNext.FlatAppearance.BorderSize = 0
        Me.btnNext.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNext.ImageIndex = 10
        Me.btnNext.ImageList = Me.img
        Me.btnNext.Location = New System.Drawing.Point(522, 3)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(26, 25)
        Me.btnNext.TabIndex = 79
        Me.btnNext.TabStop = False
        Me.btnNext.UseVisualStyleBackColor = True
        '
        'btnPrevious
        '
        Me.btnPrevious.FlatAppearance.BorderSize = 0
        Me.btnPrevious.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrevious.ImageIndex = 9
        Me.btnPrevious.ImageList = Me.img
        Me.btnPrevious.Location = New System.Drawing.Point(425, 3)
        Me.btnPrevious.Name = "btnPrevious"
        Me.btnPrevious.Size = New System.Drawing.Size(26, 25)
        Me.btnPrevious.TabIndex = 78
        Me.btnPrevious.TabStop = False
        Me.btnPrevious.UseVisualStyleBackColor = True
        '
        'pnl12
        '
        Me.pnl12.BackColor = System.Drawing.Color.LemonChiffon
        Me.pnl12.Controls.Add(Me.Button340)
        Me.pnl12.Controls.Add(Me.Button341)
        Me.pnl12.Controls.Add(Me.Button342)
        Me.pnl12.Controls.Add(Me.Button343)
        Me.pnl12.Controls.Add(Me.Button344)
        Me.pnl12.Controls.Add(Me.Button345)
        Me.pnl12.Controls.Add(Me.Button346)
        Me.pnl12.Controls.Add(Me.Button347)
        Me.pnl12.Controls.Add(Me.Button348)
        Me.pnl12.Controls.Add(Me.Button349)
        Me.pnl12.Controls.Add(Me.Button350)
        Me.pnl12.Controls.Add(Me.Button351)
        Me.pnl12.Controls.Add(Me.Button352)
        Me.pnl12.Controls.Add(Me.Button353)
        Me.pnl12.Controls.Add(Me.Button354)
        Me.pnl12.Controls.Add(Me.Button355)
        Me.pnl12.Controls.Add(Me.Button356)
        Me.pnl12.Controls.Add(Me.Button357)
        Me.pnl12.Controls.Add(Me.Button358)
        Me.pnl12.Controls.Add(Me.Button359)
        Me.pnl12.Controls.Add(Me.Button360)
        Me.pnl12.Controls.Add(Me.Button361)
        Me.pnl12.Controls.Add(Me.Button362)
        Me.pnl12.Controls.Add(Me.Button363)
        Me.pnl12.Controls.Add(Me.Button364)
        Me.pnl12.Controls.Add(Me.Button365)
        Me.pnl12.Controls.Add(Me.Button366)
        Me.pnl12.Controls.Add(Me.Button367)
        Me.pnl12.Controls.Add(Me.Button368)
        Me.pnl12.Controls.Add(Me.Button369)
        Me.pnl12.Controls.Add(Me.Button370)
        Me.pnl12.Controls.Add(Me.lblDec)
        Me.pnl12.Location = New System.Drawing.Point(0, 328)
        Me.pnl12.Name = "pnl12"
        Me.pnl12.Size = New System.Drawing.Size(978, 27)
        Me.pnl12.TabIndex = 77
        Me.pnl12.Tag = "12"
        '
        'Button340
        '
        Me.Button340.BackColor = System.Drawing.Color.Transparent
        Me.Button340.FlatAppearance.BorderSize = 0
        Me.Button340.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button340.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button340.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button340.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button340.ImageIndex = 0
        Me.Button340.ImageList = Me.img
        Me.Button340.Location = New System.Drawing.Point(929, 3)
        Me.Button340.Margin = New System.Windows.Forms.Padding(0)
        Me.Button340.Name = "Button340"
        Me.Button340.Size = New System.Drawing.Size(29, 22)
        Me.Button340.TabIndex = 87
        Me.Button340.TabStop = False
        Me.Button340.Tag = "31"
        Me.Button340.UseMnemonic = False
        Me.Button340.UseVisualStyleBackColor = False
        '
        'Button341
        '
        Me.Button341.BackColor = System.Drawing.Color.Transparent
        Me.Button341.FlatAppearance.BorderSize = 0
        Me.Button341.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button341.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button341.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button341.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button341.ImageIndex = 0
        Me.Button341.ImageList = Me.img
        Me.Button341.Location = New System.Drawing.Point(901, 3)
        Me.Button341.Margin = New System.Windows.Forms.Padding(0)
        Me.Button341.Name = "Button341"
        Me.Button341.Size = New System.Drawing.Size(29, 22)
        Me.Button341.TabIndex = 86
        Me.Button341.TabStop = False
        Me.Button341.Tag = "30"
        Me.Button341.UseMnemonic = False
        Me.Button341.UseVisualStyleBackColor = False
        '
        'Button342
        '
        Me.Button342.BackColor = System.Drawing.Color.Transparent
        Me.Button342.FlatAppearance.BorderSize = 0
        Me.Button342.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button342.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button342.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button342.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button342.ImageIndex = 0
        Me.Button342.ImageList = Me.img
        Me.Button342.Location = New System.Drawing.Point(873, 3)
        Me.Button342.Margin = New System.Windows.Forms.Padding(0)
        Me.Button342.Name = "Button342"
        Me.Button342.Size = New System.Drawing.Size(29, 22)
        Me.Button342.TabIndex = 85
        Me.Button342.TabStop = False
        Me.Button342.Tag = "29"
        Me.Button342.UseMnemonic = False
        Me.Button342.UseVisualStyleBackColor = False
        '
        'Button343
        '
        Me.Button343.BackColor = System.Drawing.Color.Transparent
        Me.Button343.FlatAppearance.BorderSize = 0
        Me.Button343.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button343.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button343.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button343.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button343.ImageIndex = 0
        Me.Button343.ImageList = Me.img
        Me.Button343.Location = New System.Drawing.Point(845, 3)
        Me.Button343.Margin = New System.Windows.Forms.Padding(0)
        Me.Button343.Name = "Button343"
        Me.Button343.Size = New System.Drawing.Size(29, 22)
        Me.Button343.TabIndex = 84
        Me.Button343.TabStop = False
        Me.Button343.Tag = "28"
        Me.Button343.UseMnemonic = False
        Me.Button343.UseVisualStyleBackColor = False
        '
        'Button344
        '
        Me.Button344.BackColor = System.Drawing.Color.Transparent
        Me.Button344.FlatAppearance.BorderSize = 0
        Me.Button344.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button344.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button344.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button344.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button344.ImageIndex = 0
        Me.Button344.ImageList = Me.img
        Me.Button344.Location = New System.Drawing.Point(817, 3)
        Me.Button344.Margin = New System.Windows.Forms.Padding(0)
        Me.Button344.Name = "Button344"
        Me.Button344.Size = New System.Drawing.Size(29, 22)
        Me.Button344.TabIndex = 83
        Me.Button344.TabStop = False
        Me.Button344.Tag = "27"
        Me.Button344.UseMnemonic = False
        Me.Button344.UseVisualStyleBackColor = False
        '
        'Button345
        '
        Me.Button345.BackColor = System.Drawing.Color.Transparent
        Me.Button345.FlatAppearance.BorderSize = 0
        Me.Button345.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button345.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button345.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button345.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button345.ImageIndex = 0
        Me.Button345.ImageList = Me.img
        Me.Button345.Location = New System.Drawing.Point(789, 3)
        Me.Button345.Margin = New System.Windows.Forms.Padding(0)
        Me.Button345.Name = "Button345"
        Me.Button345.Size = New System.Drawing.Size(29, 22)
        Me.Button345.TabIndex = 82
        Me.Button345.TabStop = False
        Me.Button345.Tag = "26"
        Me.Button345.UseMnemonic = False
        Me.Button345.UseVisualStyleBackColor = False
        '
        'Button346
        '
        Me.Button346.BackColor = System.Drawing.Color.Transparent
        Me.Button346.FlatAppearance.BorderSize = 0
        Me.Button346.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button346.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button346.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button346.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button346.ImageIndex = 0
        Me.Button346.ImageList = Me.img
        Me.Button346.Location = New System.Drawing.Point(761, 3)
        Me.Button346.Margin = New System.Windows.Forms.Padding(0)
        Me.Button346.Name = "Button346"
        Me.Button346.Size = New System.Drawing.Size(29, 22)
        Me.Button346.TabIndex = 81
        Me.Button346.TabStop = False
        Me.Button346.Tag = "25"
        Me.Button346.UseMnemonic = False
        Me.Button346.UseVisualStyleBackColor = False
        '
        'Button347
        '
        Me.Button347.BackColor = System.Drawing.Color.Transparent
        Me.Button347.FlatAppearance.BorderSize = 0
        Me.Button347.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button347.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button347.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button347.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button347.ImageIndex = 0
        Me.Button347.ImageList = Me.img
        Me.Button347.Location = New System.Drawing.Point(733, 3)
        Me.Button347.Margin = New System.Windows.Forms.Padding(0)
        Me.Button347.Name = "Button347"
        Me.Button347.Size = New System.Drawing.Size(29, 22)
        Me.Button347.TabIndex = 80
        Me.Button347.TabStop = False
        Me.Button347.Tag = "24"
        Me.Button347.UseMnemonic = False
        Me.Button347.UseVisualStyleBackColor = False
        '
        'Button348
        '
        Me.Button348.BackColor = System.Drawing.Color.Transparent
        Me.Button348.FlatAppearance.BorderSize = 0
        Me.Button348.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button348.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button348.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button348.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button348.ImageIndex = 0
        Me.Button348.ImageList = Me.img
        Me.Button348.Location = New System.Drawing.Point(705, 3)
        Me.Button348.Margin = New System.Windows.Forms.Padding(0)
        Me.Button348.Name = "Button348"
        Me.Button348.Size = New System.Drawing.Size(29, 22)
        Me.Button348.TabIndex = 79
        Me.Button348.TabStop = False
        Me.Button348.Tag = "23"
        Me.Button348.UseMnemonic = False
        Me.Button348.UseVisualStyleBackColor = False
        '
        'Button349
        '
        Me.Button349.BackColor = System.Drawing.Color.Transparent
        Me.Button349.FlatAppearance.BorderSize = 0
        Me.Button349.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button349.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button349.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button349.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button349.ImageIndex = 0
        Me.Button349.ImageList = Me.img
        Me.Button349.Location = New System.Drawing.Point(677, 3)
        Me.Button349.Margin = New System.Windows.Forms.Padding(0)
        Me.Button349.Name = "Button349"
        Me.Button349.Size = New System.Drawing.Size(29, 22)
        Me.Button349.TabIndex = 78
        Me.Button349.TabStop = False
        Me.Button349.Tag = "22"
        Me.Button349.UseMnemonic = False
        Me.Button349.UseVisualStyleBackColor = False
        '
        'Button350
        '
        Me.Button350.BackColor = System.Drawing.Color.Transparent
        Me.Button350.FlatAppearance.BorderSize = 0
        Me.Button350.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button350.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button350.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button350.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button350.ImageIndex = 0
        Me.Button350.ImageList = Me.img
        Me.Button350.Location = New System.Drawing.Point(649, 3)
        Me.Button350.Margin = New System.Windows.Forms.Padding(0)
        Me.Button350.Name = "Button350"
        Me.Button350.Size = New System.Drawing.Size(29, 22)
        Me.Button350.TabIndex = 77
        Me.Button350.TabStop = False
        Me.Button350.Tag = "21"
        Me.Button350.UseMnemonic = False
        Me.Button350.UseVisualStyleBackColor = False
        '
        'Button351
        '
        Me.Button351.BackColor = System.Drawing.Color.Transparent
        Me.Button351.FlatAppearance.BorderSize = 0
        Me.Button351.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button351.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button351.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button351.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button351.ImageIndex = 0
        Me.Button351.ImageList = Me.img
        Me.Button351.Location = New System.Drawing.Point(621, 3)
        Me.Button351.Margin = New System.Windows.Forms.Padding(0)
        Me.Button351.Name = "Button351"
        Me.Button351.Size = New System.Drawing.Size(29, 22)
        Me.Button351.TabIndex = 76
        Me.Button351.TabStop = False
        Me.Button351.Tag = "20"
        Me.Button351.UseMnemonic = False
        Me.Button351.UseVisualStyleBackColor = False
        '
        'Button352
        '
        Me.Button352.BackColor = System.Drawing.Color.Transparent
        Me.Button352.FlatAppearance.BorderSize = 0
        Me.Button352.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button352.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button352.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button352.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button352.ImageIndex = 0
        Me.Button352.ImageList = Me.img
        Me.Button352.Location = New System.Drawing.Point(593, 3)
        Me.Button352.Margin = New System.Windows.Forms.Padding(0)
        Me.Button352.Name = "Button352"
        Me.Button352.Size = New System.Drawing.Size(29, 22)
        Me.Button352.TabIndex = 75
        Me.Button352.TabStop = False
        Me.Button352.Tag = "19"
        Me.Button352.UseMnemonic = False
        Me.Button352.UseVisualStyleBackColor = False
        '
        'Button353
        '
        Me.Button353.BackColor = System.Drawing.Color.Transparent
        Me.Button353.FlatAppearance.BorderSize = 0
        Me.Button353.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button353.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button353.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button353.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button353.ImageIndex = 0
        Me.Button353.ImageList = Me.img
        Me.Button353.Location = New System.Drawing.Point(565, 3)
        Me.Button353.Margin = New System.Windows.Forms.Padding(0)
        Me.Button353.Name = "Button353"
        Me.Button353.Size = New System.Drawing.Size(29, 22)
        Me.Button353.TabIndex = 74
        Me.Button353.TabStop = False
        Me.Button353.Tag = "18"
        Me.Button353.UseMnemonic = False
        Me.Button353.UseVisualStyleBackColor = False
        '
        'Button354
        '
        Me.Button354.BackColor = System.Drawing.Color.Transparent
        Me.Button354.FlatAppearance.BorderSize = 0
        Me.Button354.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button354.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button354.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button354.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button354.ImageIndex = 0
        Me.Button354.ImageList = Me.img
        Me.Button354.Location = New System.Drawing.Point(537, 3)
        Me.Button354.Margin = New System.Windows.Forms.Padding(0)
        Me.Button354.Name = "Button354"
        Me.Button354.Size = New System.Drawing.Size(29, 22)
        Me.Button354.TabIndex = 73
        Me.Button354.TabStop = False
        Me.Button354.Tag = "17"
        Me.Button354.UseMnemonic = False
        Me.Button354.UseVisualStyleBackColor = False
        '
        'Button355
        '
        Me.Button355.BackColor = System.Drawing.Color.Transparent
        Me.Button355.FlatAppearance.BorderSize = 0
        Me.Button355.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button355.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button355.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button355.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button355.ImageIndex = 0
        Me.Button355.ImageList = Me.img
        Me.Button355.Location = New System.Drawing.Point(509, 3)
        Me.Button355.Margin = New System.Windows.Forms.Padding(0)
        Me.Button355.Name = "Button355"
        Me.Button355.Size = New System.Drawing.Size(29, 22)
        Me.Button355.TabIndex = 72
        Me.Button355.TabStop = False
        Me.Button355.Tag = "16"
        Me.Button355.UseMnemonic = False
        Me.Button355.UseVisualStyleBackColor = False
        '
        'Button356
        '
        Me.Button356.BackColor = System.Drawing.Color.Transparent
        Me.Button356.FlatAppearance.BorderSize = 0
        Me.Button356.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button356.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button356.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button356.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button356.ImageIndex = 0
        Me.Button356.ImageList = Me.img
        Me.Button356.Location = New System.Drawing.Point(481, 3)
        Me.Button356.Margin = New System.Windows.Forms.Padding(0)
        Me.Button356.Name = "Button356"
        Me.Button356.Size = New System.Drawing.Size(29, 22)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
        InitializeComponentPart9()
    End Sub

#End Region

End Class
