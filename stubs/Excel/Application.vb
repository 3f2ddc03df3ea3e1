' A plain stand-in for the spreadsheet application, which these machines lack. The menu's
' CreateObject("Excel.Application") makes this class when Excel.dll lies beside vbastart.exe.
' It opens a workbook only far enough to show that the file is there and readable.
Namespace Excel
	Public Class Application
		Public ReadOnly Property Application() As Application
			Get
				Return Me
			End Get
		End Property

		Public WriteOnly Property Visible() As Boolean
			Set(ByVal value As Boolean)
				Console.WriteLine("Excel: Visible = " & value)
			End Set
		End Property

		Public ReadOnly Property Workbooks() As New Workbooks

		Public Sub Quit()
			Console.WriteLine("Excel: quit")
		End Sub
	End Class

	Public Class Workbooks
		Public Sub Open(ByVal FileName As String)
			Using file As System.IO.Stream = System.IO.File.OpenRead(FileName)
			End Using
			Console.WriteLine("Excel: opened " & FileName)
		End Sub
	End Class
End Namespace
