''' <summary>
''' Checks that the vbastart menu shows its buttons, that each of the 36 buttons opens the workbook
''' named for it, and that a missing workbook or a missing Excel.dll leads to the same message.
''' ClickOnMenu captures console output around one click, and the stub writes a line for Visible,
''' Open and Quit, so each expected string traces those calls in order. Workbook files are created
''' and deleted per case, and a timer closes the modal message box so the click can return.
''' </summary>
Public Class MenuTests
	''' <summary>
	''' The expected paths are built from this folder, so it must be the same folder the handlers
	''' read through My.Application.Info.DirectoryPath.
	''' </summary>
	Private Shared ReadOnly ProgramFolder As String = Path.GetDirectoryName(GetType(vbastart).Assembly.Location)

	<Fact>
	Public Sub MenuShowsWithItsIconAndElevenGroupsOfButtons()
		Using menu As New vbastart()
			menu.Show()
			Assert.Equal(16, menu.Icon.Width)
			Dim groups = menu.Controls.OfType(Of GroupBox)().ToList()
			Assert.Equal(11, groups.Count)
			Assert.All(groups, Sub(group) Assert.NotEmpty(group.Controls.OfType(Of Button)()))
			Assert.Equal(36, groups.Sum(Function(group) group.Controls.OfType(Of Button)().Count()))
		End Using
	End Sub

	<Theory>
	<InlineData("bingo", "bingo.xls")>
	<InlineData("ck", "サークル計算.xls")>
	<InlineData("flash", "フラッシュカード簡単作成.xls")>
	<InlineData("hiki10", "10回ひき算.xls")>
	<InlineData("hiki100", "百ます計算（ひき算）.xls")>
	<InlineData("hiki40", "ひき算40.xls")>
	<InlineData("hiki80", "ひき算80.xls")>
	<InlineData("ikutsuzu1", "いくつずつふえる.xls")>
	<InlineData("jigu1", "ジグザグ計算.xls")>
	<InlineData("jikoku1", "時刻の計算(vba).xls")>
	<InlineData("kake100", "百ます計算（かけ算）.xls")>
	<InlineData("kakudo1", "角度の学習１(vba).xls")>
	<InlineData("kakudo2", "角度の学習２(vba).xls")>
	<InlineData("kakudo3", "角度の学習３(vba).xls")>
	<InlineData("kanji", "漢字プリント1006.xls")>
	<InlineData("kuku40", "かけ算九九40.xls")>
	<InlineData("kuku80", "かけ算九九80.xls")>
	<InlineData("mitsumori1", "見積もり小数たし算.xls")>
	<InlineData("mitsumori2", "見積もり小数ひき算.xls")>
	<InlineData("nidantashi", "2段たし算.xls")>
	<InlineData("okane1", "お金の計算１(vba).xls")>
	<InlineData("okane2", "お金の計算２(vba).xls")>
	<InlineData("okane3", "お金の計算３(vba).xls")>
	<InlineData("sankaku", "三角計算.xls")>
	<InlineData("seitashihi", "整数たし算筆算.xls")>
	<InlineData("tashi10", "10回たし算.xls")>
	<InlineData("tashi100", "百ます計算（たし算）.xls")>
	<InlineData("tashi40", "たし算40.xls")>
	<InlineData("tashi80", "たし算80.xls")>
	<InlineData("tokei1", "時計の学習１(vba).xls")>
	<InlineData("tokei2", "時計の学習２(vba).xls")>
	<InlineData("tokei3", "時計の学習３(vba).xls")>
	<InlineData("tokei4", "時計の学習４(vba).xls")>
	<InlineData("waria100", "あまりのあるわり算100（あまりを出すとき繰り下がり）.xls")>
	<InlineData("waria30", "あまりのあるわり算30（あまりを出すとき繰り下がり）.xls")>
	<InlineData("warinashi", "わり算80（あまりなし）.xls")>
	Public Sub ButtonOpensItsWorkbookInTheSpreadsheetApplication(button As String, workbook As String)
		Dim workbookPath = Path.Combine(ProgramFolder, workbook)
		' An empty file is enough, because the stub only opens it for reading. Finally deletes it
		' so the next case starts without it.
		File.WriteAllText(workbookPath, "")
		Try
			Dim output = ClickOnMenu(button)
			' No quit line is expected, which shows that the success path leaves before reaching
			' the error label.
			Assert.Equal("Excel: Visible = True" & vbLf & "Excel: opened " & ProgramFolder & "\" & workbook & vbLf, output)
		Finally
			File.Delete(workbookPath)
		End Try
	End Sub

	<Theory>
	<InlineData(False, "Excel: Visible = True" & vbLf & "Excel: quit" & vbLf)>
	<InlineData(True, "")>
	Public Sub MissingWorkbookOrSpreadsheetApplicationGivesTheMessage(applicationMissing As Boolean, expectedOutput As String)
		Dim spreadsheetApplication = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Excel.dll")
		Dim shownMessage As String = Nothing
		' The timer's Tick runs while the modal message box is pumping messages, so it can close
		' the box and let the click return.
		Using closer As New Timer With {.Interval = 100}
			AddHandler closer.Tick,
				Sub()
					' ToList copies the forms first, because closing a form changes
					' Application.OpenForms while it is being walked.
					For Each box In Application.OpenForms.OfType(Of Form)().Where(Function(form) Not TypeOf form Is vbastart).ToList()
						box.Close()
						' Mono draws the message box's text itself and keeps it in this field.
						shownMessage = CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(box))
					Next
				End Sub
			closer.Start()
			' Without Excel.dll, CreateObject fails and nothing is printed. The Finally puts the
			' file back so later tests still find it.
			If applicationMissing Then File.Move(spreadsheetApplication, spreadsheetApplication & ".away")
			Try
				Assert.Equal(expectedOutput, ClickOnMenu("bingo"))
			Finally
				If applicationMissing Then File.Move(spreadsheetApplication & ".away", spreadsheetApplication)
			End Try
		End Using
		Assert.Equal("対象のExcelファイルが無いか、名前が変更された可能性があります。", shownMessage)
	End Sub

	Private Shared Function ClickOnMenu(button As String) As String
		' NewLine is vbLf so the stub's Console.WriteLine ends lines the same way the expected
		' strings do on every platform.
		Dim output As New StringWriter With {.NewLine = vbLf}
		Dim standardOutput = Console.Out
		Console.SetOut(output)
		Try
			Using menu As New vbastart()
				menu.Show()
				' Find also searches child controls, since the buttons sit inside group boxes.
				' Single fails unless exactly one button has the name.
				menu.Controls.Find(button, True).OfType(Of Button)().Single().PerformClick()
			End Using
		Finally
			Console.SetOut(standardOutput)
		End Try
		Return output.ToString()
	End Function
End Class
