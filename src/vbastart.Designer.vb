Partial Friend Class vbastart
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "

	Public WithEvents Frame5 As System.Windows.Forms.GroupBox
	Public WithEvents nidantashi As System.Windows.Forms.Button
	Public WithEvents sankaku As System.Windows.Forms.Button
	Public WithEvents ck As System.Windows.Forms.Button
	Public WithEvents ikutsuzu1 As System.Windows.Forms.Button
	Public WithEvents jigu1 As System.Windows.Forms.Button
	Public WithEvents Shape6 As System.Windows.Forms.Label
	Public WithEvents Shape5 As System.Windows.Forms.Label
	Public WithEvents Shape4 As System.Windows.Forms.Label
	Public WithEvents Shape3 As System.Windows.Forms.Label
	Public WithEvents Shape2 As System.Windows.Forms.Label
	Public WithEvents Frame4 As System.Windows.Forms.GroupBox
	Public WithEvents okane3 As System.Windows.Forms.Button
	Public WithEvents okane2 As System.Windows.Forms.Button
	Public WithEvents okane1 As System.Windows.Forms.Button
	Public WithEvents Shape21 As System.Windows.Forms.Label
	Public WithEvents Shape20 As System.Windows.Forms.Label
	Public WithEvents Shape19 As System.Windows.Forms.Label
	Public WithEvents Frame3 As System.Windows.Forms.GroupBox
	Public WithEvents tokei4 As System.Windows.Forms.Button
	Public WithEvents tokei3 As System.Windows.Forms.Button
	Public WithEvents tokei2 As System.Windows.Forms.Button
	Public WithEvents tokei1 As System.Windows.Forms.Button
	Public WithEvents Shape13 As System.Windows.Forms.Label
	Public WithEvents Shape12 As System.Windows.Forms.Label
	Public WithEvents Shape11 As System.Windows.Forms.Label
	Public WithEvents Shape10 As System.Windows.Forms.Label
	Public WithEvents Frame2 As System.Windows.Forms.GroupBox
	Public WithEvents kakudo3 As System.Windows.Forms.Button
	Public WithEvents kakudo2 As System.Windows.Forms.Button
	Public WithEvents kakudo1 As System.Windows.Forms.Button
	Public WithEvents Shape37 As System.Windows.Forms.Label
	Public WithEvents Shape8 As System.Windows.Forms.Label
	Public WithEvents Shape7 As System.Windows.Forms.Label
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Shape1 As System.Windows.Forms.Label
#End Region 
End Class
