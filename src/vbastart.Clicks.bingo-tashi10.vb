Option Strict Off
Option Explicit On
Partial Friend Class vbastart
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Every handler below repeats this create, show, open and quit-on-failure sequence; only the
	''' file name differs.
	''' </summary>
	Private Sub bingo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles bingo.Click
		' Excelもどき has the type Object, so calls on it are late bound and resolved at run time,
		' which depends on Option Strict Off.
		Dim Excelもどき As Object
		' From here on, any failure jumps to おしまい: creating the spreadsheet application, setting
		' Visible and Open.
		On Error GoTo おしまい
		' CreateObject looks up the class registered as Excel.Application at run time and raises
		' an error if none is found, so control reaches おしまい before Excelもどき is ever assigned.
		Excelもどき = CreateObject("Excel.Application")
		Dim myPath As String
		' The literal starts with a backslash to join it to the folder. For a program folder named
		' Menu, the result is Menu\bingo.xls, and the tests expect exactly folder, one backslash,
		' file name.
		myPath = My.Application.Info.DirectoryPath & "\bingo.xls"
		
		' With evaluates Excelもどき once, and each dotted member inside it is then a late-bound call
		' on that object.
		With Excelもどき
			' The stub's Application property returns the object itself, so .Application.Visible
			' and .Application.Workbooks reach the same object that CreateObject returned.
			.Application.Visible = True
			' On success the instance stays open for the user. The local reference is dropped and
			' the launcher never quits it.
			.Application.Workbooks.Open(FileName:=myPath)
		End With
		' Without this, a successful open falls through into おしまい and quits the application the
		' workbook just opened in.
		Exit Sub
		
おしまい: 
		' Visible is set before Open, so a failed open leaves an empty window showing. Quitting
		' here closes that instance instead of leaving it running; when the application could not
		' be created, there is none to quit.
		If Not Excelもどき Is Nothing Then Excelもどき.quit()
		' The text says the workbook is missing or may have been renamed, but it appears for every
		' error trapped above, whatever the real cause.
		Call MsgBox("対象のExcelファイルが無いか、名前が変更された可能性があります。")
	End Sub
	
	''' <summary>
	''' The Handles clause ties this sub to the Click of the ck button. The tests find the button by
	''' that name and expect サークル計算.xls to be opened, so renaming the control or the file means
	''' updating the tests too.
	''' </summary>
	Private Sub ck_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ck.Click
		' An Object local starts as Nothing, which lets the check under おしまい tell a failed
		' CreateObject from a failed Open.
		Dim Excelもどき As Object
		On Error GoTo おしまい
		Excelもどき = CreateObject("Excel.Application")
		Dim myPath As String
		myPath = My.Application.Info.DirectoryPath & "\サークル計算.xls"
		
		With Excelもどき
			.Application.Visible = True
			' FileName:= is a named argument on a late-bound call, so it is matched by name at run
			' time. The receiving Open must have a parameter called FileName, as the stub's
			' Workbooks.Open does.
			.Application.Workbooks.Open(FileName:=myPath)
		End With
		Exit Sub
		
おしまい: 
		' quit is written in lower case, but late binding looks names up without regard to case,
		' so it reaches Quit.
		If Not Excelもどき Is Nothing Then Excelもどき.quit()
		' MsgBox is modal and blocks this handler until the message box is closed. The tests close
		' it from a timer so they can get past this line.
		Call MsgBox("対象のExcelファイルが無いか、名前が変更された可能性があります。")
	End Sub
	
	Private Sub flash_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles flash.Click
		Dim Excelもどき As Object
		On Error GoTo おしまい
		' When Excel.dll is moved away, the tests show this call failing and the message appearing
		' with nothing printed, because there is no instance to make visible or quit.
		Excelもどき = CreateObject("Excel.Application")
		Dim myPath As String
		myPath = My.Application.Info.DirectoryPath & "\フラッシュカード簡単作成.xls"
		
		With Excelもどき
			.Application.Visible = True
			.Application.Workbooks.Open(FileName:=myPath)
		End With
		Exit Sub
		
おしまい: 
		' An error raised here, for example by quit itself, is not caught by おしまい again. An error
		' inside an active handler passes to whoever called this sub.
		If Not Excelもどき Is Nothing Then Excelもどき.quit()
		Call MsgBox("対象のExcelファイルが無いか、名前が変更された可能性があります。")
	End Sub
	
	Private Sub hiki10_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles hiki10.Click
		Dim Excelもどき As Object
		On Error GoTo おしまい
		Excelもどき = CreateObject("Excel.Application")
		Dim myPath As String
		myPath = My.Application.Info.DirectoryPath & "\10回ひき算.xls"
		
		With Excelもどき
			.Application.Visible = True
			.Application.Workbooks.Open(FileName:=myPath)
		End With
		Exit Sub
		
おしまい: 
		If Not Excelもどき Is Nothing Then Excelもどき.quit()
		Call MsgBox("対象のExcelファイルが無いか、名前が変更された可能性があります。")
	End Sub
	
	Private Sub hiki100_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles hiki100.Click
		Dim Excelもどき As Object
		On Error GoTo おしまい
		Excelもどき = CreateObject("Excel.Application")
		' myPath is declared after On Error, but a Dim without an initializer runs no code, so its
		' position does not change which lines the handler covers.
		Dim myPath As String
		' The name must match the file beside the executable character for character. For example,
		' 百ます計算（ひき算）.xls uses full-width parentheses, while 時刻の計算(vba).xls uses half-width ones.
		myPath = My.Application.Info.DirectoryPath & "\百ます計算（ひき算）.xls"
		
		With Excelもどき
			.Application.Visible = True
			.Application.Workbooks.Open(FileName:=myPath)
		End With
		Exit Sub
		
おしまい: 
		If Not Excelもどき Is Nothing Then Excelもどき.quit()
		Call MsgBox("対象のExcelファイルが無いか、名前が変更された可能性があります。")
	End Sub
	
	Private Sub hiki40_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles hiki40.Click
		Dim Excelもどき As Object
		On Error GoTo おしまい
		Excelもどき = CreateObject("Excel.Application")
		Dim myPath As String
		myPath = My.Application.Info.DirectoryPath & "\ひき算40.xls"
		
		With Excelもどき
			.Application.Visible = True
			' Open raises an error when the file cannot be read. In the stub that happens in
			' File.OpenRead, and control jumps to おしまい without reaching Exit Sub.
			.Application.Workbooks.Open(FileName:=myPath)
		End With
		Exit Sub
		
おしまい: 
		If Not Excelもどき Is Nothing Then Excelもどき.quit()
		Call MsgBox("対象のExcelファイルが無いか、名前が変更された可能性があります。")
	End Sub
	
	Private Sub hiki80_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles hiki80.Click
		Dim Excelもどき As Object
		On Error GoTo おしまい
		Excelもどき = CreateObject("Excel.Application")
		Dim myPath As String
		' ひき算40.xls and ひき算80.xls differ only in the number, so swapping the names between hiki40
		' and hiki80 would still open an existing workbook; only the per-button tests would
		' notice.
		myPath = My.Application.Info.DirectoryPath & "\ひき算80.xls"
		
		With Excelもどき
			.Application.Visible = True
			.Application.Workbooks.Open(FileName:=myPath)
		End With
		Exit Sub
		
おしまい: 
		If Not Excelもどき Is Nothing Then Excelもどき.quit()
		Call MsgBox("対象のExcelファイルが無いか、名前が変更された可能性があります。")
	End Sub
	
	Private Sub ikutsuzu1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ikutsuzu1.Click
		Dim Excelもどき As Object
		On Error GoTo おしまい
		Excelもどき = CreateObject("Excel.Application")
		Dim myPath As String
		' Like every handler here, this one receives eventSender and eventArgs but uses neither;
		' the Handles clause alone decides which button it serves.
		myPath = My.Application.Info.DirectoryPath & "\いくつずつふえる.xls"
		
		With Excelもどき
			.Application.Visible = True
			.Application.Workbooks.Open(FileName:=myPath)
		End With
		Exit Sub
		
おしまい: 
		If Not Excelもどき Is Nothing Then Excelもどき.quit()
		Call MsgBox("対象のExcelファイルが無いか、名前が変更された可能性があります。")
	End Sub
	
	Private Sub jigu1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles jigu1.Click
		Dim Excelもどき As Object
		On Error GoTo おしまい
		Excelもどき = CreateObject("Excel.Application")
		Dim myPath As String
		' ジグザグ計算.xls is written in full-width katakana, and the file on disk must use the same
		' forms, not half-width ones.
		myPath = My.Application.Info.DirectoryPath & "\ジグザグ計算.xls"
		
		With Excelもどき
			.Application.Visible = True
			.Application.Workbooks.Open(FileName:=myPath)
		End With
		Exit Sub
		
おしまい: 
		If Not Excelもどき Is Nothing Then Excelもどき.quit()
		' The message text is the same in every handler. Changing it means changing each copy, and
		' the test compares it character for character.
		Call MsgBox("対象のExcelファイルが無いか、名前が変更された可能性があります。")
	End Sub
	
	Private Sub jikoku1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles jikoku1.Click
		Dim Excelもどき As Object
		On Error GoTo おしまい
		Excelもどき = CreateObject("Excel.Application")
		Dim myPath As String
		myPath = My.Application.Info.DirectoryPath & "\時刻の計算(vba).xls"
		
		With Excelもどき
			.Application.Visible = True
			.Application.Workbooks.Open(FileName:=myPath)
		End With
		Exit Sub
		
おしまい: 
		If Not Excelもどき Is Nothing Then Excelもどき.quit()
		Call MsgBox("対象のExcelファイルが無いか、名前が変更された可能性があります。")
	End Sub
	
	Private Sub kake100_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles kake100.Click
		Dim Excelもどき As Object
		On Error GoTo おしまい
		Excelもどき = CreateObject("Excel.Application")
		Dim myPath As String
		' Like hiki100, this name puts full-width parentheses around the operation; only the word
		' inside them differs from the subtraction sheet.
		myPath = My.Application.Info.DirectoryPath & "\百ます計算（かけ算）.xls"
		
		With Excelもどき
			.Application.Visible = True
			.Application.Workbooks.Open(FileName:=myPath)
		End With
		Exit Sub
		
おしまい: 
		If Not Excelもどき Is Nothing Then Excelもどき.quit()
		Call MsgBox("対象のExcelファイルが無いか、名前が変更された可能性があります。")
	End Sub
	
	Private Sub kakudo1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles kakudo1.Click
		Dim Excelもどき As Object
		On Error GoTo おしまい
		Excelもどき = CreateObject("Excel.Application")
		Dim myPath As String
		' The １ here is a full-width digit, and kakudo1 to kakudo3 differ only in that digit. A
		' half-width 1 would point at a file that is not there and end in the message.
		myPath = My.Application.Info.DirectoryPath & "\角度の学習１(vba).xls"
		
		With Excelもどき
			.Application.Visible = True
			.Application.Workbooks.Open(FileName:=myPath)
		End With
		Exit Sub
		
おしまい: 
		If Not Excelもどき Is Nothing Then Excelもどき.quit()
		Call MsgBox("対象のExcelファイルが無いか、名前が変更された可能性があります。")
	End Sub
	
	Private Sub kakudo2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles kakudo2.Click
		Dim Excelもどき As Object
		On Error GoTo おしまい
		Excelもどき = CreateObject("Excel.Application")
		Dim myPath As String
		myPath = My.Application.Info.DirectoryPath & "\角度の学習２(vba).xls"
		
		With Excelもどき
			.Application.Visible = True
			.Application.Workbooks.Open(FileName:=myPath)
		End With
		Exit Sub
		
おしまい: 
		If Not Excelもどき Is Nothing Then Excelもどき.quit()
		Call MsgBox("対象のExcelファイルが無いか、名前が変更された可能性があります。")
	End Sub
	
	Private Sub kakudo3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles kakudo3.Click
		Dim Excelもどき As Object
		On Error GoTo おしまい
		Excelもどき = CreateObject("Excel.Application")
		Dim myPath As String
		myPath = My.Application.Info.DirectoryPath & "\角度の学習３(vba).xls"
		
		With Excelもどき
			.Application.Visible = True
			.Application.Workbooks.Open(FileName:=myPath)
		End With
		Exit Sub
		
おしまい: 
		If Not Excelもどき Is Nothing Then Excelもどき.quit()
		Call MsgBox("対象のExcelファイルが無いか、名前が変更された可能性があります。")
	End Sub
	
	Private Sub kanji_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles kanji.Click
		Dim Excelもどき As Object
		On Error GoTo おしまい
		Excelもどき = CreateObject("Excel.Application")
		Dim myPath As String
		' The digits in 漢字プリント1006 are half-width, unlike the full-width numerals in the kakudo
		' and okane names.
		myPath = My.Application.Info.DirectoryPath & "\漢字プリント1006.xls"
		
		With Excelもどき
			.Application.Visible = True
			.Application.Workbooks.Open(FileName:=myPath)
		End With
		Exit Sub
		
おしまい: 
		If Not Excelもどき Is Nothing Then Excelもどき.quit()
		Call MsgBox("対象のExcelファイルが無いか、名前が変更された可能性があります。")
	End Sub
	
	Private Sub kuku40_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles kuku40.Click
		Dim Excelもどき As Object
		On Error GoTo おしまい
		Excelもどき = CreateObject("Excel.Application")
		Dim myPath As String
		myPath = My.Application.Info.DirectoryPath & "\かけ算九九40.xls"
		
		With Excelもどき
			.Application.Visible = True
			.Application.Workbooks.Open(FileName:=myPath)
		End With
		Exit Sub
		
おしまい: 
		If Not Excelもどき Is Nothing Then Excelもどき.quit()
		Call MsgBox("対象のExcelファイルが無いか、名前が変更された可能性があります。")
	End Sub
	
	Private Sub kuku80_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles kuku80.Click
		Dim Excelもどき As Object
		On Error GoTo おしまい
		Excelもどき = CreateObject("Excel.Application")
		Dim myPath As String
		myPath = My.Application.Info.DirectoryPath & "\かけ算九九80.xls"
		
		With Excelもどき
			.Application.Visible = True
			.Application.Workbooks.Open(FileName:=myPath)
		End With
		Exit Sub
		
おしまい: 
		If Not Excelもどき Is Nothing Then Excelもどき.quit()
		Call MsgBox("対象のExcelファイルが無いか、名前が変更された可能性があります。")
	End Sub
	
	Private Sub mitsumori1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mitsumori1.Click
		Dim Excelもどき As Object
		On Error GoTo おしまい
		Excelもどき = CreateObject("Excel.Application")
		Dim myPath As String
		myPath = My.Application.Info.DirectoryPath & "\見積もり小数たし算.xls"
		
		With Excelもどき
			.Application.Visible = True
			.Application.Workbooks.Open(FileName:=myPath)
		End With
		Exit Sub
		
おしまい: 
		If Not Excelもどき Is Nothing Then Excelもどき.quit()
		Call MsgBox("対象のExcelファイルが無いか、名前が変更された可能性があります。")
	End Sub
	
	Private Sub mitsumori2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mitsumori2.Click
		Dim Excelもどき As Object
		On Error GoTo おしまい
		Excelもどき = CreateObject("Excel.Application")
		Dim myPath As String
		' 見積もり小数たし算 and 見積もり小数ひき算 differ only in たし and ひき. Each button opens its own workbook,
		' and the tests check them pair by pair.
		myPath = My.Application.Info.DirectoryPath & "\見積もり小数ひき算.xls"
		
		With Excelもどき
			.Application.Visible = True
			.Application.Workbooks.Open(FileName:=myPath)
		End With
		Exit Sub
		
おしまい: 
		If Not Excelもどき Is Nothing Then Excelもどき.quit()
		Call MsgBox("対象のExcelファイルが無いか、名前が変更された可能性があります。")
	End Sub
	
	Private Sub nidantashi_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles nidantashi.Click
		Dim Excelもどき As Object
		On Error GoTo おしまい
		Excelもどき = CreateObject("Excel.Application")
		Dim myPath As String
		myPath = My.Application.Info.DirectoryPath & "\2段たし算.xls"
		
		With Excelもどき
			.Application.Visible = True
			.Application.Workbooks.Open(FileName:=myPath)
		End With
		Exit Sub
		
おしまい: 
		If Not Excelもどき Is Nothing Then Excelもどき.quit()
		Call MsgBox("対象のExcelファイルが無いか、名前が変更された可能性があります。")
	End Sub
	
	Private Sub okane1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles okane1.Click
		Dim Excelもどき As Object
		On Error GoTo おしまい
		Excelもどき = CreateObject("Excel.Application")
		Dim myPath As String
		' お金の計算１(vba) combines a full-width digit with half-width parentheses. Both widths must
		' match the shipped file, and okane2 and okane3 differ from this name only in that digit.
		myPath = My.Application.Info.DirectoryPath & "\お金の計算１(vba).xls"
		
		With Excelもどき
			.Application.Visible = True
			.Application.Workbooks.Open(FileName:=myPath)
		End With
		Exit Sub
		
おしまい: 
		If Not Excelもどき Is Nothing Then Excelもどき.quit()
		Call MsgBox("対象のExcelファイルが無いか、名前が変更された可能性があります。")
	End Sub
	
	Private Sub okane2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles okane2.Click
		Dim Excelもどき As Object
		On Error GoTo おしまい
		Excelもどき = CreateObject("Excel.Application")
		Dim myPath As String
		myPath = My.Application.Info.DirectoryPath & "\お金の計算２(vba).xls"
		
		With Excelもどき
			.Application.Visible = True
			.Application.Workbooks.Open(FileName:=myPath)
		End With
		Exit Sub
		
おしまい: 
		If Not Excelもどき Is Nothing Then Excelもどき.quit()
		Call MsgBox("対象のExcelファイルが無いか、名前が変更された可能性があります。")
	End Sub
	
	Private Sub okane3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles okane3.Click
		Dim Excelもどき As Object
		On Error GoTo おしまい
		Excelもどき = CreateObject("Excel.Application")
		Dim myPath As String
		myPath = My.Application.Info.DirectoryPath & "\お金の計算３(vba).xls"
		
		With Excelもどき
			.Application.Visible = True
			.Application.Workbooks.Open(FileName:=myPath)
		End With
		Exit Sub
		
おしまい: 
		If Not Excelもどき Is Nothing Then Excelもどき.quit()
		Call MsgBox("対象のExcelファイルが無いか、名前が変更された可能性があります。")
	End Sub
	
	Private Sub sankaku_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles sankaku.Click
		Dim Excelもどき As Object
		On Error GoTo おしまい
		Excelもどき = CreateObject("Excel.Application")
		Dim myPath As String
		myPath = My.Application.Info.DirectoryPath & "\三角計算.xls"
		
		With Excelもどき
			.Application.Visible = True
			.Application.Workbooks.Open(FileName:=myPath)
		End With
		Exit Sub
		
おしまい: 
		If Not Excelもどき Is Nothing Then Excelもどき.quit()
		Call MsgBox("対象のExcelファイルが無いか、名前が変更された可能性があります。")
	End Sub
	
	Private Sub seitashihi_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles seitashihi.Click
		Dim Excelもどき As Object
		On Error GoTo おしまい
		Excelもどき = CreateObject("Excel.Application")
		Dim myPath As String
		myPath = My.Application.Info.DirectoryPath & "\整数たし算筆算.xls"
		
		With Excelもどき
			.Application.Visible = True
			.Application.Workbooks.Open(FileName:=myPath)
		End With
		Exit Sub
		
おしまい: 
		If Not Excelもどき Is Nothing Then Excelもどき.quit()
		Call MsgBox("対象のExcelファイルが無いか、名前が変更された可能性があります。")
	End Sub
	
	Private Sub tashi10_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tashi10.Click
		Dim Excelもどき As Object
		On Error GoTo おしまい
		Excelもどき = CreateObject("Excel.Application")
		Dim myPath As String
		' 10回たし算.xls is the addition counterpart of 10回ひき算.xls opened by hiki10. The two handlers
		' share every step except this name.
		myPath = My.Application.Info.DirectoryPath & "\10回たし算.xls"
		
		With Excelもどき
			.Application.Visible = True
			.Application.Workbooks.Open(FileName:=myPath)
		End With
		Exit Sub
		
おしまい: 
		If Not Excelもどき Is Nothing Then Excelもどき.quit()
		Call MsgBox("対象のExcelファイルが無いか、名前が変更された可能性があります。")
	End Sub
End Class
