Option Strict Off
Option Explicit On
Partial Class vbastart
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		 Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(vbastart))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.Frame12 = New System.Windows.Forms.GroupBox
		Me.jikoku1 = New System.Windows.Forms.Button
		Me.Shape14 = New System.Windows.Forms.Label
		Me.Frame10 = New System.Windows.Forms.GroupBox
		Me.bingo = New System.Windows.Forms.Button
		Me.flash = New System.Windows.Forms.Button
		Me.Shape18 = New System.Windows.Forms.Label
		Me.Shape17 = New System.Windows.Forms.Label
		Me.Frame9 = New System.Windows.Forms.GroupBox
		Me.kanji = New System.Windows.Forms.Button
		Me.Shape9 = New System.Windows.Forms.Label
		Me.Frame8 = New System.Windows.Forms.GroupBox
		Me.seitashihi = New System.Windows.Forms.Button
		Me.waria30 = New System.Windows.Forms.Button
		Me.waria100 = New System.Windows.Forms.Button
		Me.warinashi = New System.Windows.Forms.Button
		Me.kuku40 = New System.Windows.Forms.Button
		Me.kuku80 = New System.Windows.Forms.Button
		Me.hiki40 = New System.Windows.Forms.Button
		Me.hiki80 = New System.Windows.Forms.Button
		Me.tashi40 = New System.Windows.Forms.Button
		Me.tashi80 = New System.Windows.Forms.Button
		Me.Shape36 = New System.Windows.Forms.Label
		Me.Shape35 = New System.Windows.Forms.Label
		Me.Shape34 = New System.Windows.Forms.Label
		Me.Shape33 = New System.Windows.Forms.Label
		Me.Shape32 = New System.Windows.Forms.Label
		Me.Shape31 = New System.Windows.Forms.Label
		Me.Shape30 = New System.Windows.Forms.Label
		Me.Shape29 = New System.Windows.Forms.Label
		Me.Shape28 = New System.Windows.Forms.Label
		Me.Shape27 = New System.Windows.Forms.Label
		Me.Frame7 = New System.Windows.Forms.GroupBox
		Me.kake100 = New System.Windows.Forms.Button
		Me.hiki100 = New System.Windows.Forms.Button
		Me.tashi100 = New System.Windows.Forms.Button
		Me.Shape24 = New System.Windows.Forms.Label
		Me.Shape23 = New System.Windows.Forms.Label
		Me.Shape22 = New System.Windows.Forms.Label
		Me.Frame6 = New System.Windows.Forms.GroupBox
		Me.hiki10 = New System.Windows.Forms.Button
		Me.tashi10 = New System.Windows.Forms.Button
		Me.Shape16 = New System.Windows.Forms.Label
		Me.Shape15 = New System.Windows.Forms.Label
		Me.Frame5 = New System.Windows.Forms.GroupBox
		Me.mitsumori2 = New System.Windows.Forms.Button
		Me.mitsumori1 = New System.Windows.Forms.Button
		Me.Shape26 = New System.Windows.Forms.Label
		Me.Shape25 = New System.Windows.Forms.Label
		Me.Frame4 = New System.Windows.Forms.GroupBox
		Me.nidantashi = New System.Windows.Forms.Button
		Me.sankaku = New System.Windows.Forms.Button
		Me.ck = New System.Windows.Forms.Button
		Me.ikutsuzu1 = New System.Windows.Forms.Button
		Me.jigu1 = New System.Windows.Forms.Button
		Me.Shape6 = New System.Windows.Forms.Label
		Me.Shape5 = New System.Windows.Forms.Label
		Me.Shape4 = New System.Windows.Forms.Label
		Me.Shape3 = New System.Windows.Forms.Label
		Me.Shape2 = New System.Windows.Forms.Label
		Me.Frame3 = New System.Windows.Forms.GroupBox
		Me.okane3 = New System.Windows.Forms.Button
		Me.okane2 = New System.Windows.Forms.Button
		Me.okane1 = New System.Windows.Forms.Button
		Me.Shape21 = New System.Windows.Forms.Label
		Me.Shape20 = New System.Windows.Forms.Label
		Me.Shape19 = New System.Windows.Forms.Label
		Me.Frame2 = New System.Windows.Forms.GroupBox
		Me.tokei4 = New System.Windows.Forms.Button
		Me.tokei3 = New System.Windows.Forms.Button
		Me.tokei2 = New System.Windows.Forms.Button
		Me.tokei1 = New System.Windows.Forms.Button
		Me.Shape13 = New System.Windows.Forms.Label
		Me.Shape12 = New System.Windows.Forms.Label
		Me.Shape11 = New System.Windows.Forms.Label
		Me.Shape10 = New System.Windows.Forms.Label
		Me.Frame1 = New System.Windows.Forms.GroupBox
		Me.kakudo3 = New System.Windows.Forms.Button
		Me.kakudo2 = New System.Windows.Forms.Button
		Me.kakudo1 = New System.Windows.Forms.Button
		Me.Shape37 = New System.Windows.Forms.Label
		Me.Shape8 = New System.Windows.Forms.Label
		Me.Shape7 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.Shape1 = New System.Windows.Forms.Label
		Me.Frame12.SuspendLayout()
		Me.Frame10.SuspendLayout()
		Me.Frame9.SuspendLayout()
		Me.Frame8.SuspendLayout()
		Me.Frame7.SuspendLayout()
		Me.Frame6.SuspendLayout()
		Me.Frame5.SuspendLayout()
		Me.Frame4.SuspendLayout()
		Me.Frame3.SuspendLayout()
		Me.Frame2.SuspendLayout()
		Me.Frame1.SuspendLayout()
		Me.SuspendLayout()
		'
		'Frame12
		'
		Me.Frame12.BackColor = System.Drawing.SystemColors.Control
		Me.Frame12.Controls.Add(Me.jikoku1)
		Me.Frame12.Controls.Add(Me.Shape14)
		Me.Frame12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame12.Location = New System.Drawing.Point(376, 152)
		Me.Frame12.Name = "Frame12"
		Me.Frame12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame12.Size = New System.Drawing.Size(177, 73)
		Me.Frame12.TabIndex = 43
		Me.Frame12.TabStop = False
		Me.Frame12.Text = "時刻"
		'
		'jikoku1
		'
		Me.jikoku1.BackColor = System.Drawing.SystemColors.Control
		Me.jikoku1.Cursor = System.Windows.Forms.Cursors.Default
		Me.jikoku1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.jikoku1.Location = New System.Drawing.Point(16, 24)
		Me.jikoku1.Name = "jikoku1"
		Me.jikoku1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.jikoku1.Size = New System.Drawing.Size(145, 25)
		Me.jikoku1.TabIndex = 21
		Me.jikoku1.Text = "時刻の計算"
		Me.jikoku1.UseVisualStyleBackColor = False
		'
		'Shape14
		'
		Me.Shape14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Shape14.Location = New System.Drawing.Point(160, 24)
		Me.Shape14.Name = "Shape14"
		Me.Shape14.Size = New System.Drawing.Size(9, 25)
		Me.Shape14.TabIndex = 22
		'
		'Frame10
		'
		Me.Frame10.BackColor = System.Drawing.SystemColors.Control
		Me.Frame10.Controls.Add(Me.bingo)
		Me.Frame10.Controls.Add(Me.flash)
		Me.Frame10.Controls.Add(Me.Shape18)
		Me.Frame10.Controls.Add(Me.Shape17)
		Me.Frame10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame10.Location = New System.Drawing.Point(192, 328)
		Me.Frame10.Name = "Frame10"
		Me.Frame10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame10.Size = New System.Drawing.Size(177, 105)
		Me.Frame10.TabIndex = 41
		Me.Frame10.TabStop = False
		Me.Frame10.Text = "カード"
		'
		'bingo
		'
		Me.bingo.BackColor = System.Drawing.SystemColors.Control
		Me.bingo.Cursor = System.Windows.Forms.Cursors.Default
		Me.bingo.ForeColor = System.Drawing.SystemColors.ControlText
		Me.bingo.Location = New System.Drawing.Point(16, 56)
		Me.bingo.Name = "bingo"
		Me.bingo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.bingo.Size = New System.Drawing.Size(145, 25)
		Me.bingo.TabIndex = 17
		Me.bingo.Text = "ビンゴカード作成"
		Me.bingo.UseVisualStyleBackColor = False
		'
		'flash
		'
		Me.flash.BackColor = System.Drawing.SystemColors.Control
		Me.flash.Cursor = System.Windows.Forms.Cursors.Default
		Me.flash.ForeColor = System.Drawing.SystemColors.ControlText
		Me.flash.Location = New System.Drawing.Point(16, 24)
		Me.flash.Name = "flash"
		Me.flash.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.flash.Size = New System.Drawing.Size(145, 25)
		Me.flash.TabIndex = 16
		Me.flash.Text = "フラッシュカード簡単作成"
		Me.flash.UseVisualStyleBackColor = False
		'
		'Shape18
		'
		Me.Shape18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Shape18.Location = New System.Drawing.Point(160, 56)
		Me.Shape18.Name = "Shape18"
		Me.Shape18.Size = New System.Drawing.Size(9, 25)
		Me.Shape18.TabIndex = 18
		'
		'Shape17
		'
		Me.Shape17.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Shape17.Location = New System.Drawing.Point(160, 24)
		Me.Shape17.Name = "Shape17"
		Me.Shape17.Size = New System.Drawing.Size(9, 25)
		Me.Shape17.TabIndex = 19
		'
		'Frame9
		'
		Me.Frame9.BackColor = System.Drawing.SystemColors.Control
		Me.Frame9.Controls.Add(Me.kanji)
		Me.Frame9.Controls.Add(Me.Shape9)
		Me.Frame9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame9.Location = New System.Drawing.Point(8, 360)
		Me.Frame9.Name = "Frame9"
		Me.Frame9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame9.Size = New System.Drawing.Size(177, 73)
		Me.Frame9.TabIndex = 38
		Me.Frame9.TabStop = False
		Me.Frame9.Text = "漢字"
		'
		'kanji
		'
		Me.kanji.BackColor = System.Drawing.SystemColors.Control
		Me.kanji.Cursor = System.Windows.Forms.Cursors.Default
		Me.kanji.ForeColor = System.Drawing.SystemColors.ControlText
		Me.kanji.Location = New System.Drawing.Point(16, 24)
		Me.kanji.Name = "kanji"
		Me.kanji.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.kanji.Size = New System.Drawing.Size(145, 25)
		Me.kanji.TabIndex = 8
		Me.kanji.Text = "漢字プリント1006"
		Me.kanji.UseVisualStyleBackColor = False
		'
		'Shape9
		'
		Me.Shape9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Shape9.Location = New System.Drawing.Point(160, 24)
		Me.Shape9.Name = "Shape9"
		Me.Shape9.Size = New System.Drawing.Size(9, 25)
		Me.Shape9.TabIndex = 9
		'
		'Frame8
		'
		Me.Frame8.BackColor = System.Drawing.SystemColors.Control
		Me.Frame8.Controls.Add(Me.seitashihi)
		Me.Frame8.Controls.Add(Me.waria30)
		Me.Frame8.Controls.Add(Me.waria100)
		Me.Frame8.Controls.Add(Me.warinashi)
		Me.Frame8.Controls.Add(Me.kuku40)
		Me.Frame8.Controls.Add(Me.kuku80)
		Me.Frame8.Controls.Add(Me.hiki40)
		Me.Frame8.Controls.Add(Me.hiki80)
		Me.Frame8.Controls.Add(Me.tashi40)
		Me.Frame8.Controls.Add(Me.tashi80)
		Me.Frame8.Controls.Add(Me.Shape36)
		Me.Frame8.Controls.Add(Me.Shape35)
		Me.Frame8.Controls.Add(Me.Shape34)
		Me.Frame8.Controls.Add(Me.Shape33)
		Me.Frame8.Controls.Add(Me.Shape32)
		Me.Frame8.Controls.Add(Me.Shape31)
		Me.Frame8.Controls.Add(Me.Shape30)
		Me.Frame8.Controls.Add(Me.Shape29)
		Me.Frame8.Controls.Add(Me.Shape28)
		Me.Frame8.Controls.Add(Me.Shape27)
		Me.Frame8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame8.Location = New System.Drawing.Point(560, 8)
		Me.Frame8.Name = "Frame8"
		Me.Frame8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame8.Size = New System.Drawing.Size(177, 425)
		Me.Frame8.TabIndex = 46
		Me.Frame8.TabStop = False
		Me.Frame8.Text = "四則計算"
		'
		'seitashihi
		'
		Me.seitashihi.BackColor = System.Drawing.SystemColors.Control
		Me.seitashihi.Cursor = System.Windows.Forms.Cursors.Default
		Me.seitashihi.ForeColor = System.Drawing.SystemColors.ControlText
		Me.seitashihi.Location = New System.Drawing.Point(16, 88)
		Me.seitashihi.Name = "seitashihi"
		Me.seitashihi.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.seitashihi.Size = New System.Drawing.Size(145, 25)
		Me.seitashihi.TabIndex = 28
		Me.seitashihi.Text = "整数たし算筆算"
		Me.seitashihi.UseVisualStyleBackColor = False
		'
		'waria30
		'
		Me.waria30.BackColor = System.Drawing.SystemColors.Control
		Me.waria30.Cursor = System.Windows.Forms.Cursors.Default
		Me.waria30.ForeColor = System.Drawing.SystemColors.ControlText
		Me.waria30.Location = New System.Drawing.Point(16, 360)
		Me.waria30.Name = "waria30"
		Me.waria30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.waria30.Size = New System.Drawing.Size(145, 25)
		Me.waria30.TabIndex = 35
		Me.waria30.Text = "あまりのあるわり算３０"
		Me.waria30.UseVisualStyleBackColor = False
		'
		'waria100
		'
		Me.waria100.BackColor = System.Drawing.SystemColors.Control
		Me.waria100.Cursor = System.Windows.Forms.Cursors.Default
		Me.waria100.ForeColor = System.Drawing.SystemColors.ControlText
		Me.waria100.Location = New System.Drawing.Point(16, 328)
		Me.waria100.Name = "waria100"
		Me.waria100.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.waria100.Size = New System.Drawing.Size(145, 25)
		Me.waria100.TabIndex = 34
		Me.waria100.Text = "あまりのあるわり算１００"
		Me.waria100.UseVisualStyleBackColor = False
		'
		'warinashi
		'
		Me.warinashi.BackColor = System.Drawing.SystemColors.Control
		Me.warinashi.Cursor = System.Windows.Forms.Cursors.Default
		Me.warinashi.ForeColor = System.Drawing.SystemColors.ControlText
		Me.warinashi.Location = New System.Drawing.Point(16, 296)
		Me.warinashi.Name = "warinashi"
		Me.warinashi.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.warinashi.Size = New System.Drawing.Size(145, 25)
		Me.warinashi.TabIndex = 33
		Me.warinashi.Text = "わり算（あまりなし）"
		Me.warinashi.UseVisualStyleBackColor = False
		'
		'kuku40
		'
		Me.kuku40.BackColor = System.Drawing.SystemColors.Control
		Me.kuku40.Cursor = System.Windows.Forms.Cursors.Default
		Me.kuku40.ForeColor = System.Drawing.SystemColors.ControlText
		Me.kuku40.Location = New System.Drawing.Point(16, 248)
		Me.kuku40.Name = "kuku40"
		Me.kuku40.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.kuku40.Size = New System.Drawing.Size(145, 25)
		Me.kuku40.TabIndex = 32
		Me.kuku40.Text = "かけ算九九４０"
		Me.kuku40.UseVisualStyleBackColor = False
		'
		'kuku80
		'
		Me.kuku80.BackColor = System.Drawing.SystemColors.Control
		Me.kuku80.Cursor = System.Windows.Forms.Cursors.Default
		Me.kuku80.ForeColor = System.Drawing.SystemColors.ControlText
		Me.kuku80.Location = New System.Drawing.Point(16, 216)
		Me.kuku80.Name = "kuku80"
		Me.kuku80.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.kuku80.Size = New System.Drawing.Size(145, 25)
		Me.kuku80.TabIndex = 31
		Me.kuku80.Text = "かけ算九九８０"
		Me.kuku80.UseVisualStyleBackColor = False
		'
		'hiki40
		'
		Me.hiki40.BackColor = System.Drawing.SystemColors.Control
		Me.hiki40.Cursor = System.Windows.Forms.Cursors.Default
		Me.hiki40.ForeColor = System.Drawing.SystemColors.ControlText
		Me.hiki40.Location = New System.Drawing.Point(16, 168)
		Me.hiki40.Name = "hiki40"
		Me.hiki40.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.hiki40.Size = New System.Drawing.Size(145, 25)
		Me.hiki40.TabIndex = 30
		Me.hiki40.Text = "ひき算４０"
		Me.hiki40.UseVisualStyleBackColor = False
		'
		'hiki80
		'
		Me.hiki80.BackColor = System.Drawing.SystemColors.Control
		Me.hiki80.Cursor = System.Windows.Forms.Cursors.Default
		Me.hiki80.ForeColor = System.Drawing.SystemColors.ControlText
		Me.hiki80.Location = New System.Drawing.Point(16, 136)
		Me.hiki80.Name = "hiki80"
		Me.hiki80.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.hiki80.Size = New System.Drawing.Size(145, 25)
		Me.hiki80.TabIndex = 29
		Me.hiki80.Text = "ひき算８０"
		Me.hiki80.UseVisualStyleBackColor = False
		'
		'tashi40
		'
		Me.tashi40.BackColor = System.Drawing.SystemColors.Control
		Me.tashi40.Cursor = System.Windows.Forms.Cursors.Default
		Me.tashi40.ForeColor = System.Drawing.SystemColors.ControlText
		Me.tashi40.Location = New System.Drawing.Point(16, 56)
		Me.tashi40.Name = "tashi40"
		Me.tashi40.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.tashi40.Size = New System.Drawing.Size(145, 25)
		Me.tashi40.TabIndex = 27
		Me.tashi40.Text = "たし算４０"
		Me.tashi40.UseVisualStyleBackColor = False
		'
		'tashi80
		'
		Me.tashi80.BackColor = System.Drawing.SystemColors.Control
		Me.tashi80.Cursor = System.Windows.Forms.Cursors.Default
		Me.tashi80.ForeColor = System.Drawing.SystemColors.ControlText
		Me.tashi80.Location = New System.Drawing.Point(16, 24)
		Me.tashi80.Name = "tashi80"
		Me.tashi80.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.tashi80.Size = New System.Drawing.Size(145, 25)
		Me.tashi80.TabIndex = 26
		Me.tashi80.Text = "たし算８０"
		Me.tashi80.UseVisualStyleBackColor = False
		'
		'Shape36
		'
		Me.Shape36.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Shape36.Location = New System.Drawing.Point(160, 360)
		Me.Shape36.Name = "Shape36"
		Me.Shape36.Size = New System.Drawing.Size(9, 25)
		Me.Shape36.TabIndex = 36
		'
		'Shape35
		'
		Me.Shape35.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Shape35.Location = New System.Drawing.Point(160, 328)
		Me.Shape35.Name = "Shape35"
		Me.Shape35.Size = New System.Drawing.Size(9, 25)
		Me.Shape35.TabIndex = 37
		'
		'Shape34
		'
		Me.Shape34.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Shape34.Location = New System.Drawing.Point(160, 296)
		Me.Shape34.Name = "Shape34"
		Me.Shape34.Size = New System.Drawing.Size(9, 25)
		Me.Shape34.TabIndex = 38
		'
		'Shape33
		'
		Me.Shape33.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Shape33.Location = New System.Drawing.Point(160, 248)
		Me.Shape33.Name = "Shape33"
		Me.Shape33.Size = New System.Drawing.Size(9, 25)
		Me.Shape33.TabIndex = 39
		'
		'Shape32
		'
		Me.Shape32.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Shape32.Location = New System.Drawing.Point(160, 216)
		Me.Shape32.Name = "Shape32"
		Me.Shape32.Size = New System.Drawing.Size(9, 25)
		Me.Shape32.TabIndex = 40
		'
		'Shape31
		'
		Me.Shape31.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Shape31.Location = New System.Drawing.Point(160, 168)
		Me.Shape31.Name = "Shape31"
		Me.Shape31.Size = New System.Drawing.Size(9, 25)
		Me.Shape31.TabIndex = 41
		'
		'Shape30
		'
		Me.Shape30.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Shape30.Location = New System.Drawing.Point(160, 136)
		Me.Shape30.Name = "Shape30"
		Me.Shape30.Size = New System.Drawing.Size(9, 25)
		Me.Shape30.TabIndex = 42
		'
		'Shape29
		'
		Me.Shape29.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Shape29.Location = New System.Drawing.Point(160, 88)
		Me.Shape29.Name = "Shape29"
		Me.Shape29.Size = New System.Drawing.Size(9, 25)
		Me.Shape29.TabIndex = 43
		'
		'Shape28
		'
		Me.Shape28.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Shape28.Location = New System.Drawing.Point(160, 56)
		Me.Shape28.Name = "Shape28"
		Me.Shape28.Size = New System.Drawing.Size(9, 25)
		Me.Shape28.TabIndex = 44
		'
		'Shape27
		'
		Me.Shape27.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Shape27.Location = New System.Drawing.Point(160, 24)
		Me.Shape27.Name = "Shape27"
		Me.Shape27.Size = New System.Drawing.Size(9, 25)
		Me.Shape27.TabIndex = 45
		'
		'Frame7
		'
		Me.Frame7.BackColor = System.Drawing.SystemColors.Control
		Me.Frame7.Controls.Add(Me.kake100)
		Me.Frame7.Controls.Add(Me.hiki100)
		Me.Frame7.Controls.Add(Me.tashi100)
		Me.Frame7.Controls.Add(Me.Shape24)
		Me.Frame7.Controls.Add(Me.Shape23)
		Me.Frame7.Controls.Add(Me.Shape22)
		Me.Frame7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame7.Location = New System.Drawing.Point(8, 216)
		Me.Frame7.Name = "Frame7"
		Me.Frame7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame7.Size = New System.Drawing.Size(177, 137)
		Me.Frame7.TabIndex = 37
		Me.Frame7.TabStop = False
		Me.Frame7.Text = "百ます計算"
		'
		'kake100
		'
		Me.kake100.BackColor = System.Drawing.SystemColors.Control
		Me.kake100.Cursor = System.Windows.Forms.Cursors.Default
		Me.kake100.ForeColor = System.Drawing.SystemColors.ControlText
		Me.kake100.Location = New System.Drawing.Point(16, 88)
		Me.kake100.Name = "kake100"
		Me.kake100.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.kake100.Size = New System.Drawing.Size(145, 25)
		Me.kake100.TabIndex = 7
		Me.kake100.Text = "百ます計算（かけ算）"
		Me.kake100.UseVisualStyleBackColor = False
		'
		'hiki100
		'
		Me.hiki100.BackColor = System.Drawing.SystemColors.Control
		Me.hiki100.Cursor = System.Windows.Forms.Cursors.Default
		Me.hiki100.ForeColor = System.Drawing.SystemColors.ControlText
		Me.hiki100.Location = New System.Drawing.Point(16, 56)
		Me.hiki100.Name = "hiki100"
		Me.hiki100.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.hiki100.Size = New System.Drawing.Size(145, 25)
		Me.hiki100.TabIndex = 6
		Me.hiki100.Text = "百ます計算（ひき算）"
		Me.hiki100.UseVisualStyleBackColor = False
		'
		'tashi100
		'
		Me.tashi100.BackColor = System.Drawing.SystemColors.Control
		Me.tashi100.Cursor = System.Windows.Forms.Cursors.Default
		Me.tashi100.ForeColor = System.Drawing.SystemColors.ControlText
		Me.tashi100.Location = New System.Drawing.Point(16, 24)
		Me.tashi100.Name = "tashi100"
		Me.tashi100.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.tashi100.Size = New System.Drawing.Size(145, 25)
		Me.tashi100.TabIndex = 5
		Me.tashi100.Text = "百ます計算（たし算）"
		Me.tashi100.UseVisualStyleBackColor = False
		'
		'Shape24
		'
		Me.Shape24.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Shape24.Location = New System.Drawing.Point(160, 88)
		Me.Shape24.Name = "Shape24"
		Me.Shape24.Size = New System.Drawing.Size(9, 25)
		Me.Shape24.TabIndex = 8
		'
		'Shape23
		'
		Me.Shape23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Shape23.Location = New System.Drawing.Point(160, 56)
		Me.Shape23.Name = "Shape23"
		Me.Shape23.Size = New System.Drawing.Size(9, 25)
		Me.Shape23.TabIndex = 9
		'
		'Shape22
		'
		Me.Shape22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Shape22.Location = New System.Drawing.Point(160, 24)
		Me.Shape22.Name = "Shape22"
		Me.Shape22.Size = New System.Drawing.Size(9, 25)
		Me.Shape22.TabIndex = 10
		'
		'Frame6
		'
		Me.Frame6.BackColor = System.Drawing.SystemColors.Control
		Me.Frame6.Controls.Add(Me.hiki10)
		Me.Frame6.Controls.Add(Me.tashi10)
		Me.Frame6.Controls.Add(Me.Shape16)
		Me.Frame6.Controls.Add(Me.Shape15)
		Me.Frame6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame6.Location = New System.Drawing.Point(376, 232)
		Me.Frame6.Name = "Frame6"
		Me.Frame6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame6.Size = New System.Drawing.Size(177, 97)
		Me.Frame6.TabIndex = 44
		Me.Frame6.TabStop = False
		Me.Frame6.Text = "１０回計算"
		'
		'hiki10
		'
		Me.hiki10.BackColor = System.Drawing.SystemColors.Control
		Me.hiki10.Cursor = System.Windows.Forms.Cursors.Default
		Me.hiki10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.hiki10.Location = New System.Drawing.Point(16, 56)
		Me.hiki10.Name = "hiki10"
		Me.hiki10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.hiki10.Size = New System.Drawing.Size(145, 25)
		Me.hiki10.TabIndex = 23
		Me.hiki10.Text = "１０回ひき算"
		Me.hiki10.UseVisualStyleBackColor = False
		'
		'tashi10
		'
		Me.tashi10.BackColor = System.Drawing.SystemColors.Control
		Me.tashi10.Cursor = System.Windows.Forms.Cursors.Default
		Me.tashi10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.tashi10.Location = New System.Drawing.Point(16, 24)
		Me.tashi10.Name = "tashi10"
		Me.tashi10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.tashi10.Size = New System.Drawing.Size(145, 25)
		Me.tashi10.TabIndex = 22
		Me.tashi10.Text = "１０回たし算"
		Me.tashi10.UseVisualStyleBackColor = False
		'
		'Shape16
		'
		Me.Shape16.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Shape16.Location = New System.Drawing.Point(160, 56)
		Me.Shape16.Name = "Shape16"
		Me.Shape16.Size = New System.Drawing.Size(9, 25)
		Me.Shape16.TabIndex = 24
		'
		'Shape15
		'
		Me.Shape15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Shape15.Location = New System.Drawing.Point(160, 24)
		Me.Shape15.Name = "Shape15"
		Me.Shape15.Size = New System.Drawing.Size(9, 25)
		Me.Shape15.TabIndex = 25
		'
		'Frame5
		'
		Me.Frame5.BackColor = System.Drawing.SystemColors.Control
		Me.Frame5.Controls.Add(Me.mitsumori2)
		Me.Frame5.Controls.Add(Me.mitsumori1)
		Me.Frame5.Controls.Add(Me.Shape26)
		Me.Frame5.Controls.Add(Me.Shape25)
		Me.Frame5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame5.Location = New System.Drawing.Point(376, 336)
		Me.Frame5.Name = "Frame5"
		Me.Frame5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame5.Size = New System.Drawing.Size(177, 97)
		Me.Frame5.TabIndex = 45
		Me.Frame5.TabStop = False
		Me.Frame5.Text = "見積もり計算"
		'
		'mitsumori2
		'
		Me.mitsumori2.BackColor = System.Drawing.SystemColors.Control
		Me.mitsumori2.Cursor = System.Windows.Forms.Cursors.Default
		Me.mitsumori2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.mitsumori2.Location = New System.Drawing.Point(16, 56)
		Me.mitsumori2.Name = "mitsumori2"
		Me.mitsumori2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mitsumori2.Size = New System.Drawing.Size(145, 25)
		Me.mitsumori2.TabIndex = 25
		Me.mitsumori2.Text = "見積もり小数ひき算"
		Me.mitsumori2.UseVisualStyleBackColor = False
		'
		'mitsumori1
		'
		Me.mitsumori1.BackColor = System.Drawing.SystemColors.Control
		Me.mitsumori1.Cursor = System.Windows.Forms.Cursors.Default
		Me.mitsumori1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.mitsumori1.Location = New System.Drawing.Point(16, 24)
		Me.mitsumori1.Name = "mitsumori1"
		Me.mitsumori1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mitsumori1.Size = New System.Drawing.Size(145, 25)
		Me.mitsumori1.TabIndex = 24
		Me.mitsumori1.Text = "見積もり小数たし算"
		Me.mitsumori1.UseVisualStyleBackColor = False
		'
		'Shape26
		'
		Me.Shape26.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Shape26.Location = New System.Drawing.Point(160, 56)
		Me.Shape26.Name = "Shape26"
		Me.Shape26.Size = New System.Drawing.Size(9, 25)
		Me.Shape26.TabIndex = 26
		'
		'Shape25
		'
		Me.Shape25.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Shape25.Location = New System.Drawing.Point(160, 24)
		Me.Shape25.Name = "Shape25"
		Me.Shape25.Size = New System.Drawing.Size(9, 25)
		Me.Shape25.TabIndex = 27
		'
		'Frame4
		'
		Me.Frame4.BackColor = System.Drawing.SystemColors.Control
		Me.Frame4.Controls.Add(Me.nidantashi)
		Me.Frame4.Controls.Add(Me.sankaku)
		Me.Frame4.Controls.Add(Me.ck)
		Me.Frame4.Controls.Add(Me.ikutsuzu1)
		Me.Frame4.Controls.Add(Me.jigu1)
		Me.Frame4.Controls.Add(Me.Shape6)
		Me.Frame4.Controls.Add(Me.Shape5)
		Me.Frame4.Controls.Add(Me.Shape4)
		Me.Frame4.Controls.Add(Me.Shape3)
		Me.Frame4.Controls.Add(Me.Shape2)
		Me.Frame4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame4.Location = New System.Drawing.Point(8, 8)
		Me.Frame4.Name = "Frame4"
		Me.Frame4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame4.Size = New System.Drawing.Size(177, 201)
		Me.Frame4.TabIndex = 36
		Me.Frame4.TabStop = False
		Me.Frame4.Text = "いろいろな計算"
		'
		'nidantashi
		'
		Me.nidantashi.BackColor = System.Drawing.SystemColors.Control
		Me.nidantashi.Cursor = System.Windows.Forms.Cursors.Default
		Me.nidantashi.ForeColor = System.Drawing.SystemColors.ControlText
		Me.nidantashi.Location = New System.Drawing.Point(16, 152)
		Me.nidantashi.Name = "nidantashi"
		Me.nidantashi.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.nidantashi.Size = New System.Drawing.Size(145, 25)
		Me.nidantashi.TabIndex = 4
		Me.nidantashi.Text = "２段たし算"
		Me.nidantashi.UseVisualStyleBackColor = False
		'
		'sankaku
		'
		Me.sankaku.BackColor = System.Drawing.SystemColors.Control
		Me.sankaku.Cursor = System.Windows.Forms.Cursors.Default
		Me.sankaku.ForeColor = System.Drawing.SystemColors.ControlText
		Me.sankaku.Location = New System.Drawing.Point(16, 120)
		Me.sankaku.Name = "sankaku"
		Me.sankaku.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.sankaku.Size = New System.Drawing.Size(145, 25)
		Me.sankaku.TabIndex = 3
		Me.sankaku.Text = "三角計算"
		Me.sankaku.UseVisualStyleBackColor = False
		'
		'ck
		'
		Me.ck.BackColor = System.Drawing.SystemColors.Control
		Me.ck.Cursor = System.Windows.Forms.Cursors.Default
		Me.ck.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ck.Location = New System.Drawing.Point(16, 88)
		Me.ck.Name = "ck"
		Me.ck.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ck.Size = New System.Drawing.Size(145, 25)
		Me.ck.TabIndex = 2
		Me.ck.Text = "サークル計算"
		Me.ck.UseVisualStyleBackColor = False
		'
		'ikutsuzu1
		'
		Me.ikutsuzu1.BackColor = System.Drawing.SystemColors.Control
		Me.ikutsuzu1.Cursor = System.Windows.Forms.Cursors.Default
		Me.ikutsuzu1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ikutsuzu1.Location = New System.Drawing.Point(16, 56)
		Me.ikutsuzu1.Name = "ikutsuzu1"
		Me.ikutsuzu1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ikutsuzu1.Size = New System.Drawing.Size(145, 25)
		Me.ikutsuzu1.TabIndex = 1
		Me.ikutsuzu1.Text = "いくつずつふえる"
		Me.ikutsuzu1.UseVisualStyleBackColor = False
		'
		'jigu1
		'
		Me.jigu1.BackColor = System.Drawing.SystemColors.Control
		Me.jigu1.Cursor = System.Windows.Forms.Cursors.Default
		Me.jigu1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.jigu1.Location = New System.Drawing.Point(16, 24)
		Me.jigu1.Name = "jigu1"
		Me.jigu1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.jigu1.Size = New System.Drawing.Size(145, 25)
		Me.jigu1.TabIndex = 0
		Me.jigu1.Text = "ジグザグ計算"
		Me.jigu1.UseVisualStyleBackColor = False
		'
		'Shape6
		'
		Me.Shape6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Shape6.Location = New System.Drawing.Point(160, 152)
		Me.Shape6.Name = "Shape6"
		Me.Shape6.Size = New System.Drawing.Size(9, 25)
		Me.Shape6.TabIndex = 5
		'
		'Shape5
		'
		Me.Shape5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Shape5.Location = New System.Drawing.Point(160, 120)
		Me.Shape5.Name = "Shape5"
		Me.Shape5.Size = New System.Drawing.Size(9, 25)
		Me.Shape5.TabIndex = 6
		'
		'Shape4
		'
		Me.Shape4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Shape4.Location = New System.Drawing.Point(160, 88)
		Me.Shape4.Name = "Shape4"
		Me.Shape4.Size = New System.Drawing.Size(9, 25)
		Me.Shape4.TabIndex = 7
		'
		'Shape3
		'
		Me.Shape3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Shape3.Location = New System.Drawing.Point(160, 56)
		Me.Shape3.Name = "Shape3"
		Me.Shape3.Size = New System.Drawing.Size(9, 25)
		Me.Shape3.TabIndex = 8
		'
		'Shape2
		'
		Me.Shape2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Shape2.Location = New System.Drawing.Point(160, 24)
		Me.Shape2.Name = "Shape2"
		Me.Shape2.Size = New System.Drawing.Size(9, 25)
		Me.Shape2.TabIndex = 9
		'
		'Frame3
		'
		Me.Frame3.BackColor = System.Drawing.SystemColors.Control
		Me.Frame3.Controls.Add(Me.okane3)
		Me.Frame3.Controls.Add(Me.okane2)
		Me.Frame3.Controls.Add(Me.okane1)
		Me.Frame3.Controls.Add(Me.Shape21)
		Me.Frame3.Controls.Add(Me.Shape20)
		Me.Frame3.Controls.Add(Me.Shape19)
		Me.Frame3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame3.Location = New System.Drawing.Point(192, 184)
		Me.Frame3.Name = "Frame3"
		Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame3.Size = New System.Drawing.Size(177, 137)
		Me.Frame3.TabIndex = 40
		Me.Frame3.TabStop = False
		Me.Frame3.Text = "お金"
		'
		'okane3
		'
		Me.okane3.BackColor = System.Drawing.SystemColors.Control
		Me.okane3.Cursor = System.Windows.Forms.Cursors.Default
		Me.okane3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.okane3.Location = New System.Drawing.Point(16, 88)
		Me.okane3.Name = "okane3"
		Me.okane3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.okane3.Size = New System.Drawing.Size(145, 25)
		Me.okane3.TabIndex = 15
		Me.okane3.Text = "お金の計算３"
		Me.okane3.UseVisualStyleBackColor = False
		'
		'okane2
		'
		Me.okane2.BackColor = System.Drawing.SystemColors.Control
		Me.okane2.Cursor = System.Windows.Forms.Cursors.Default
		Me.okane2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.okane2.Location = New System.Drawing.Point(16, 56)
		Me.okane2.Name = "okane2"
		Me.okane2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.okane2.Size = New System.Drawing.Size(145, 25)
		Me.okane2.TabIndex = 14
		Me.okane2.Text = "お金の計算２"
		Me.okane2.UseVisualStyleBackColor = False
		'
		'okane1
		'
		Me.okane1.BackColor = System.Drawing.SystemColors.Control
		Me.okane1.Cursor = System.Windows.Forms.Cursors.Default
		Me.okane1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.okane1.Location = New System.Drawing.Point(16, 24)
		Me.okane1.Name = "okane1"
		Me.okane1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.okane1.Size = New System.Drawing.Size(145, 25)
		Me.okane1.TabIndex = 13
		Me.okane1.Text = "お金の計算１"
		Me.okane1.UseVisualStyleBackColor = False
		'
		'Shape21
		'
		Me.Shape21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Shape21.Location = New System.Drawing.Point(160, 88)
		Me.Shape21.Name = "Shape21"
		Me.Shape21.Size = New System.Drawing.Size(9, 25)
		Me.Shape21.TabIndex = 16
		'
		'Shape20
		'
		Me.Shape20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Shape20.Location = New System.Drawing.Point(160, 56)
		Me.Shape20.Name = "Shape20"
		Me.Shape20.Size = New System.Drawing.Size(9, 25)
		Me.Shape20.TabIndex = 17
		'
		'Shape19
		'
		Me.Shape19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Shape19.Location = New System.Drawing.Point(160, 24)
		Me.Shape19.Name = "Shape19"
		Me.Shape19.Size = New System.Drawing.Size(9, 25)
		Me.Shape19.TabIndex = 18
		'
		'Frame2
		'
		Me.Frame2.BackColor = System.Drawing.SystemColors.Control
		Me.Frame2.Controls.Add(Me.tokei4)
		Me.Frame2.Controls.Add(Me.tokei3)
		Me.Frame2.Controls.Add(Me.tokei2)
		Me.Frame2.Controls.Add(Me.tokei1)
		Me.Frame2.Controls.Add(Me.Shape13)
		Me.Frame2.Controls.Add(Me.Shape12)
		Me.Frame2.Controls.Add(Me.Shape11)
		Me.Frame2.Controls.Add(Me.Shape10)
		Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame2.Location = New System.Drawing.Point(192, 8)
		Me.Frame2.Name = "Frame2"
		Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame2.Size = New System.Drawing.Size(177, 169)
		Me.Frame2.TabIndex = 39
		Me.Frame2.TabStop = False
		Me.Frame2.Text = "時計"
		'
		'tokei4
		'
		Me.tokei4.BackColor = System.Drawing.SystemColors.Control
		Me.tokei4.Cursor = System.Windows.Forms.Cursors.Default
		Me.tokei4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.tokei4.Location = New System.Drawing.Point(16, 120)
		Me.tokei4.Name = "tokei4"
		Me.tokei4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.tokei4.Size = New System.Drawing.Size(145, 25)
		Me.tokei4.TabIndex = 12
		Me.tokei4.Text = "時計の学習４"
		Me.tokei4.UseVisualStyleBackColor = False
		'
		'tokei3
		'
		Me.tokei3.BackColor = System.Drawing.SystemColors.Control
		Me.tokei3.Cursor = System.Windows.Forms.Cursors.Default
		Me.tokei3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.tokei3.Location = New System.Drawing.Point(16, 88)
		Me.tokei3.Name = "tokei3"
		Me.tokei3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.tokei3.Size = New System.Drawing.Size(145, 25)
		Me.tokei3.TabIndex = 11
		Me.tokei3.Text = "時計の学習３"
		Me.tokei3.UseVisualStyleBackColor = False
		'
		'tokei2
		'
		Me.tokei2.BackColor = System.Drawing.SystemColors.Control
		Me.tokei2.Cursor = System.Windows.Forms.Cursors.Default
		Me.tokei2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.tokei2.Location = New System.Drawing.Point(16, 56)
		Me.tokei2.Name = "tokei2"
		Me.tokei2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.tokei2.Size = New System.Drawing.Size(145, 25)
		Me.tokei2.TabIndex = 10
		Me.tokei2.Text = "時計の学習２"
		Me.tokei2.UseVisualStyleBackColor = False
		'
		'tokei1
		'
		Me.tokei1.BackColor = System.Drawing.SystemColors.Control
		Me.tokei1.Cursor = System.Windows.Forms.Cursors.Default
		Me.tokei1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.tokei1.Location = New System.Drawing.Point(16, 24)
		Me.tokei1.Name = "tokei1"
		Me.tokei1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.tokei1.Size = New System.Drawing.Size(145, 25)
		Me.tokei1.TabIndex = 9
		Me.tokei1.Text = "時計の学習１"
		Me.tokei1.UseVisualStyleBackColor = False
		'
		'Shape13
		'
		Me.Shape13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Shape13.Location = New System.Drawing.Point(160, 120)
		Me.Shape13.Name = "Shape13"
		Me.Shape13.Size = New System.Drawing.Size(9, 25)
		Me.Shape13.TabIndex = 13
		'
		'Shape12
		'
		Me.Shape12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Shape12.Location = New System.Drawing.Point(160, 88)
		Me.Shape12.Name = "Shape12"
		Me.Shape12.Size = New System.Drawing.Size(9, 25)
		Me.Shape12.TabIndex = 14
		'
		'Shape11
		'
		Me.Shape11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Shape11.Location = New System.Drawing.Point(160, 56)
		Me.Shape11.Name = "Shape11"
		Me.Shape11.Size = New System.Drawing.Size(9, 25)
		Me.Shape11.TabIndex = 15
		'
		'Shape10
		'
		Me.Shape10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Shape10.Location = New System.Drawing.Point(160, 24)
		Me.Shape10.Name = "Shape10"
		Me.Shape10.Size = New System.Drawing.Size(9, 25)
		Me.Shape10.TabIndex = 16
		'
		'Frame1
		'
		Me.Frame1.BackColor = System.Drawing.SystemColors.Control
		Me.Frame1.Controls.Add(Me.kakudo3)
		Me.Frame1.Controls.Add(Me.kakudo2)
		Me.Frame1.Controls.Add(Me.kakudo1)
		Me.Frame1.Controls.Add(Me.Shape37)
		Me.Frame1.Controls.Add(Me.Shape8)
		Me.Frame1.Controls.Add(Me.Shape7)
		Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame1.Location = New System.Drawing.Point(376, 8)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame1.Size = New System.Drawing.Size(177, 137)
		Me.Frame1.TabIndex = 42
		Me.Frame1.TabStop = False
		Me.Frame1.Text = "角度"
		'
		'kakudo3
		'
		Me.kakudo3.BackColor = System.Drawing.SystemColors.Control
		Me.kakudo3.Cursor = System.Windows.Forms.Cursors.Default
		Me.kakudo3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.kakudo3.Location = New System.Drawing.Point(16, 88)
		Me.kakudo3.Name = "kakudo3"
		Me.kakudo3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.kakudo3.Size = New System.Drawing.Size(145, 25)
		Me.kakudo3.TabIndex = 20
		Me.kakudo3.Text = "角度の学習３"
		Me.kakudo3.UseVisualStyleBackColor = False
		'
		'kakudo2
		'
		Me.kakudo2.BackColor = System.Drawing.SystemColors.Control
		Me.kakudo2.Cursor = System.Windows.Forms.Cursors.Default
		Me.kakudo2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.kakudo2.Location = New System.Drawing.Point(16, 56)
		Me.kakudo2.Name = "kakudo2"
		Me.kakudo2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.kakudo2.Size = New System.Drawing.Size(145, 25)
		Me.kakudo2.TabIndex = 19
		Me.kakudo2.Text = "角度の学習２"
		Me.kakudo2.UseVisualStyleBackColor = False
		'
		'kakudo1
		'
		Me.kakudo1.BackColor = System.Drawing.SystemColors.Control
		Me.kakudo1.Cursor = System.Windows.Forms.Cursors.Default
		Me.kakudo1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.kakudo1.Location = New System.Drawing.Point(16, 24)
		Me.kakudo1.Name = "kakudo1"
		Me.kakudo1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.kakudo1.Size = New System.Drawing.Size(145, 25)
		Me.kakudo1.TabIndex = 18
		Me.kakudo1.Text = "角度の学習１"
		Me.kakudo1.UseVisualStyleBackColor = False
		'
		'Shape37
		'
		Me.Shape37.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Shape37.Location = New System.Drawing.Point(160, 88)
		Me.Shape37.Name = "Shape37"
		Me.Shape37.Size = New System.Drawing.Size(9, 25)
		Me.Shape37.TabIndex = 21
		'
		'Shape8
		'
		Me.Shape8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Shape8.Location = New System.Drawing.Point(160, 56)
		Me.Shape8.Name = "Shape8"
		Me.Shape8.Size = New System.Drawing.Size(9, 25)
		Me.Shape8.TabIndex = 22
		'
		'Shape7
		'
		Me.Shape7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Shape7.Location = New System.Drawing.Point(160, 24)
		Me.Shape7.Name = "Shape7"
		Me.Shape7.Size = New System.Drawing.Size(9, 25)
		Me.Shape7.TabIndex = 23
		'
		'Label1
		'
		Me.Label1.AutoSize = True
		Me.Label1.BackColor = System.Drawing.SystemColors.ActiveCaption
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Label1.Location = New System.Drawing.Point(464, 452)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(272, 12)
		Me.Label1.TabIndex = 47
		Me.Label1.Text = "vba-start 1.01n   Sample Studio   http://vba.example"
		'
		'Shape1
		'
		Me.Shape1.BackColor = System.Drawing.SystemColors.ActiveCaption
		Me.Shape1.Location = New System.Drawing.Point(0, 448)
		Me.Shape1.Name = "Shape1"
		Me.Shape1.Size = New System.Drawing.Size(753, 33)
		Me.Shape1.TabIndex = 48
		'
		'vbastart
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(745, 468)
		Me.Controls.Add(Me.Frame12)
		Me.Controls.Add(Me.Frame10)
		Me.Controls.Add(Me.Frame9)
		Me.Controls.Add(Me.Frame8)
		Me.Controls.Add(Me.Frame7)
		Me.Controls.Add(Me.Frame6)
		Me.Controls.Add(Me.Frame5)
		Me.Controls.Add(Me.Frame4)
		Me.Controls.Add(Me.Frame3)
		Me.Controls.Add(Me.Frame2)
		Me.Controls.Add(Me.Frame1)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.Shape1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(3, 29)
		Me.MaximizeBox = False
		Me.Name = "vbastart"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Sample Studio  Excel VBA 起動メニュー"
		Me.Frame12.ResumeLayout(False)
		Me.Frame10.ResumeLayout(False)
		Me.Frame9.ResumeLayout(False)
		Me.Frame8.ResumeLayout(False)
		Me.Frame7.ResumeLayout(False)
		Me.Frame6.ResumeLayout(False)
		Me.Frame5.ResumeLayout(False)
		Me.Frame4.ResumeLayout(False)
		Me.Frame3.ResumeLayout(False)
		Me.Frame2.ResumeLayout(False)
		Me.Frame1.ResumeLayout(False)
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region 
End Class
