' Ten click handlers each start a separate, visible Excel instance through late-bound COM and open
' one fixed workbook stored in the application's own directory. Every handler runs the same steps
' in the same order: create the Excel application, build the path from
' My.Application.Info.DirectoryPath plus a literal file name, make the window visible, then open
' the workbook. Any error along the way jumps to the handler's local 失敗 label, which quits the
' Excel instance if one was created and shows the same message. The handlers share no state, and
' each click starts a new instance, so two clicks give two Excel windows.
Option Explicit On
Partial Friend Class vbastart
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Only the literal file name and the Handles clause differ between handlers, so another
	''' workbook button can be added by copying one handler and changing just those two parts.
	''' </summary>
	Private Sub tashi100_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tashi100.Click
		' Declared As Object so every Excel member is resolved at run time, which compiles only
		' while Option Strict is off and needs no Excel interop reference.
		Dim えくせるあぷり As Object

		' The handler is set before CreateObject so that a machine without Excel, where that call
		' raises, also lands in 失敗 instead of leaving the exception unhandled in the click event.
		On Error GoTo 失敗
		'Excelのアプリケーションオブジェクトを生成
		えくせるあぷり = CreateObject("Excel.Application")
		'取得に失敗した場合はExcelを起動したときのディレクトリにファイルが無いと
		'ここで失敗します。

		'ブックを開く場合はここのファイル名を修正してください
		Dim ファイル As String
		ファイル = My.Application.Info.DirectoryPath & "\百ます計算（たし算）.xls"

		' Visible is set before Open, so the window shows even when Open fails; the Quit under 失敗
		' then closes that instance rather than leaving it running. A failure to create the
		' application also jumps to 失敗, with no instance to quit.
		With えくせるあぷり
			'エクセルのウィンドウを可視状態
			.Application.Visible = True

			'ファイルを開く
			.Application.Workbooks.Open(FileName:=ファイル)
		End With
		' Without this exit a successful open would fall through into 失敗, quit the Excel window it
		' just showed and report a missing file.
		Exit Sub
失敗:
		' The Nothing test separates a failed CreateObject, where the variable was never assigned,
		' from a failed Open, where a visible instance exists; the lowercase quit still resolves
		' because late binding matches member names without regard to case.
		If Not えくせるあぷり Is Nothing Then えくせるあぷり.quit()
		MsgBox("対象のExcelファイルが無いか、名前が変更された可能性があります。")
	End Sub

	''' <summary>
	''' Same steps as tashi100_Click with a different workbook name.
	''' </summary>
	Private Sub tashi40_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tashi40.Click
		Dim えくせるあぷり As Object

		On Error GoTo 失敗
		'Excelのアプリケーションオブジェクトを生成
		えくせるあぷり = CreateObject("Excel.Application")
		'取得に失敗した場合はExcelを起動したときのディレクトリにファイルが無いと
		'ここで失敗します。

		'ブックを開く場合はここのファイル名を修正してください
		Dim ファイル As String
		ファイル = My.Application.Info.DirectoryPath & "\たし算40.xls"

		' On success the local reference is dropped when the handler returns, but the visible
		' Excel window stays open for the user; no code here closes it later.
		With えくせるあぷり
			'エクセルのウィンドウを可視状態
			.Application.Visible = True

			'ファイルを開く
			.Application.Workbooks.Open(FileName:=ファイル)
		End With
		Exit Sub
失敗:
		If Not えくせるあぷり Is Nothing Then えくせるあぷり.quit()
		MsgBox("対象のExcelファイルが無いか、名前が変更された可能性があります。")
	End Sub

	''' <summary>
	''' Same steps as tashi100_Click with a different workbook name.
	''' </summary>
	Private Sub tashi80_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tashi80.Click
		Dim えくせるあぷり As Object

		On Error GoTo 失敗
		'Excelのアプリケーションオブジェクトを生成
		えくせるあぷり = CreateObject("Excel.Application")
		'取得に失敗した場合はExcelを起動したときのディレクトリにファイルが無いと
		'ここで失敗します。

		'ブックを開く場合はここのファイル名を修正してください
		Dim ファイル As String
		ファイル = My.Application.Info.DirectoryPath & "\たし算80.xls"

		With えくせるあぷり
			'エクセルのウィンドウを可視状態
			.Application.Visible = True

			'ファイルを開く
			.Application.Workbooks.Open(FileName:=ファイル)
		End With
		Exit Sub
失敗:
		If Not えくせるあぷり Is Nothing Then えくせるあぷり.quit()
		MsgBox("対象のExcelファイルが無いか、名前が変更された可能性があります。")
	End Sub

	''' <summary>
	''' The path is DirectoryPath with a backslash and the name appended, since DirectoryPath is
	''' joined here without a separator of its own.
	''' </summary>
	Private Sub tokei1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tokei1.Click
		Dim えくせるあぷり As Object

		On Error GoTo 失敗
		'Excelのアプリケーションオブジェクトを生成
		えくせるあぷり = CreateObject("Excel.Application")
		'取得に失敗した場合はExcelを起動したときのディレクトリにファイルが無いと
		'ここで失敗します。

		'ブックを開く場合はここのファイル名を修正してください
		Dim ファイル As String
		ファイル = My.Application.Info.DirectoryPath & "\時計の学習１(vba).xls"

		With えくせるあぷり
			'エクセルのウィンドウを可視状態
			.Application.Visible = True

			'ファイルを開く
			.Application.Workbooks.Open(FileName:=ファイル)
		End With
		Exit Sub
失敗:
		If Not えくせるあぷり Is Nothing Then えくせるあぷり.quit()
		MsgBox("対象のExcelファイルが無いか、名前が変更された可能性があります。")
	End Sub

	''' <summary>
	''' The digit in this file name is full-width, so the literal has to match the name on disk
	''' character for character or Open fails into 失敗.
	''' </summary>
	Private Sub tokei2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tokei2.Click
		Dim えくせるあぷり As Object

		On Error GoTo 失敗
		'Excelのアプリケーションオブジェクトを生成
		えくせるあぷり = CreateObject("Excel.Application")
		'取得に失敗した場合はExcelを起動したときのディレクトリにファイルが無いと
		'ここで失敗します。

		'ブックを開く場合はここのファイル名を修正してください
		Dim ファイル As String
		ファイル = My.Application.Info.DirectoryPath & "\時計の学習２(vba).xls"

		With えくせるあぷり
			'エクセルのウィンドウを可視状態
			.Application.Visible = True

			'ファイルを開く
			.Application.Workbooks.Open(FileName:=ファイル)
		End With
		Exit Sub
失敗:
		If Not えくせるあぷり Is Nothing Then えくせるあぷり.quit()
		MsgBox("対象のExcelファイルが無いか、名前が変更された可能性があります。")
	End Sub

	Private Sub tokei3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tokei3.Click
		Dim えくせるあぷり As Object

		On Error GoTo 失敗
		'Excelのアプリケーションオブジェクトを生成
		えくせるあぷり = CreateObject("Excel.Application")
		'取得に失敗した場合はExcelを起動したときのディレクトリにファイルが無いと
		'ここで失敗します。

		'ブックを開く場合はここのファイル名を修正してください
		Dim ファイル As String
		ファイル = My.Application.Info.DirectoryPath & "\時計の学習３(vba).xls"

		With えくせるあぷり
			'エクセルのウィンドウを可視状態
			.Application.Visible = True

			'ファイルを開く
			.Application.Workbooks.Open(FileName:=ファイル)
		End With
		Exit Sub
失敗:
		If Not えくせるあぷり Is Nothing Then えくせるあぷり.quit()
		MsgBox("対象のExcelファイルが無いか、名前が変更された可能性があります。")
	End Sub

	Private Sub tokei4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tokei4.Click
		Dim えくせるあぷり As Object

		On Error GoTo 失敗
		'Excelのアプリケーションオブジェクトを生成
		えくせるあぷり = CreateObject("Excel.Application")
		'取得に失敗した場合はExcelを起動したときのディレクトリにファイルが無いと
		'ここで失敗します。

		'ブックを開く場合はここのファイル名を修正してください
		Dim ファイル As String
		ファイル = My.Application.Info.DirectoryPath & "\時計の学習４(vba).xls"

		With えくせるあぷり
			'エクセルのウィンドウを可視状態
			.Application.Visible = True

			'ファイルを開く
			.Application.Workbooks.Open(FileName:=ファイル)
		End With
		Exit Sub
失敗:
		If Not えくせるあぷり Is Nothing Then えくせるあぷり.quit()
		MsgBox("対象のExcelファイルが無いか、名前が変更された可能性があります。")
	End Sub

	''' <summary>
	''' The parentheses in this file name are full-width, like the one in tashi100_Click; ASCII
	''' parentheses would name a different file.
	''' </summary>
	Private Sub waria100_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles waria100.Click
		Dim えくせるあぷり As Object

		On Error GoTo 失敗
		'Excelのアプリケーションオブジェクトを生成
		えくせるあぷり = CreateObject("Excel.Application")
		'取得に失敗した場合はExcelを起動したときのディレクトリにファイルが無いと
		'ここで失敗します。

		'ブックを開く場合はここのファイル名を修正してください
		Dim ファイル As String
		ファイル = My.Application.Info.DirectoryPath & "\あまりのあるわり算100（あまりを出すとき繰り下がり）.xls"

		With えくせるあぷり
			'エクセルのウィンドウを可視状態
			.Application.Visible = True

			'ファイルを開く
			.Application.Workbooks.Open(FileName:=ファイル)
		End With
		Exit Sub
失敗:
		If Not えくせるあぷり Is Nothing Then えくせるあぷり.quit()
		MsgBox("対象のExcelファイルが無いか、名前が変更された可能性があります。")
	End Sub

	''' <summary>
	''' Same steps as tashi100_Click with a different workbook name.
	''' </summary>
	Private Sub waria30_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles waria30.Click
		Dim えくせるあぷり As Object

		On Error GoTo 失敗
		'Excelのアプリケーションオブジェクトを生成
		えくせるあぷり = CreateObject("Excel.Application")
		'取得に失敗した場合はExcelを起動したときのディレクトリにファイルが無いと
		'ここで失敗します。

		'ブックを開く場合はここのファイル名を修正してください
		Dim ファイル As String
		ファイル = My.Application.Info.DirectoryPath & "\あまりのあるわり算30（あまりを出すとき繰り下がり）.xls"

		With えくせるあぷり
			'エクセルのウィンドウを可視状態
			.Application.Visible = True

			'ファイルを開く
			.Application.Workbooks.Open(FileName:=ファイル)
		End With
		Exit Sub
失敗:
		If Not えくせるあぷり Is Nothing Then えくせるあぷり.quit()
		MsgBox("対象のExcelファイルが無いか、名前が変更された可能性があります。")
	End Sub

	Private Sub warinashi_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles warinashi.Click
		Dim えくせるあぷり As Object

		On Error GoTo 失敗
		'Excelのアプリケーションオブジェクトを生成
		えくせるあぷり = CreateObject("Excel.Application")
		'取得に失敗した場合はExcelを起動したときのディレクトリにファイルが無いと
		'ここで失敗します。

		'ブックを開く場合はここのファイル名を修正してください
		Dim ファイル As String
		ファイル = My.Application.Info.DirectoryPath & "\わり算80（あまりなし）.xls"

		With えくせるあぷり
			'エクセルのウィンドウを可視状態
			.Application.Visible = True

			'ファイルを開く
			.Application.Workbooks.Open(FileName:=ファイル)
		End With
		Exit Sub
失敗:
		' The same message is shown for every error caught here, whether CreateObject or Open
		' raised it.
		If Not えくせるあぷり Is Nothing Then えくせるあぷり.quit()
		MsgBox("対象のExcelファイルが無いか、名前が変更された可能性があります。")
	End Sub
End Class
