' Partial form class that builds a Windows Forms window and releases its resources when it closes.
' The constructor builds the base Form first and then calls InitializeComponent to create the
' controls. Dispose frees the components container before handing control to the base Form. The
' public WithEvents fields hold the form's buttons, labels and group boxes, so other code can
' reach them and handlers can bind to them by name.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class vbastart
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        ' Visual Basic requires the base constructor call to come first, so the Form exists before
        ' InitializeComponent adds controls and sets properties on it.
        MyBase.New()

        'Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Disposing is True only for an explicit Dispose call. On the finalizer path it is False,
        ' and other managed objects may already be gone, so the container must not be touched.
        If Disposing Then
            ' The components field stays Nothing if no container was ever assigned. This check
            ' stops a NullReferenceException in that case.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base call runs whether Disposing is True or False, so the Form always frees its
        ' window handle and child controls.
        MyBase.Dispose(Disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' ToolTip1 is declared without WithEvents, so no Handles clause can bind to it. Its events
    ''' would need AddHandler instead.
    ''' </summary>
    Public ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' WithEvents lets handlers bind with Handles clauses on the field name, so renaming a field
    ''' also means renaming every Handles clause that uses it. These fields are Public, but the class
    ''' itself is Friend.
    ''' </summary>
    Public WithEvents jikoku1 As System.Windows.Forms.Button
    ''' <summary>
    ''' Every field with the Shape prefix is a Label, not a drawing shape, so code that uses these
    ''' fields gets Label members such as Text and BackColor.
    ''' </summary>
    Public WithEvents Shape14 As System.Windows.Forms.Label
    Public WithEvents Frame12 As System.Windows.Forms.GroupBox
    Public WithEvents bingo As System.Windows.Forms.Button
    Public WithEvents flash As System.Windows.Forms.Button
    Public WithEvents Shape18 As System.Windows.Forms.Label
    Public WithEvents Shape17 As System.Windows.Forms.Label
    Public WithEvents Frame10 As System.Windows.Forms.GroupBox
    Public WithEvents kanji As System.Windows.Forms.Button
    Public WithEvents Shape9 As System.Windows.Forms.Label
    Public WithEvents Frame9 As System.Windows.Forms.GroupBox
    Public WithEvents seitashihi As System.Windows.Forms.Button
    Public WithEvents waria30 As System.Windows.Forms.Button
    Public WithEvents waria100 As System.Windows.Forms.Button
    Public WithEvents warinashi As System.Windows.Forms.Button
    Public WithEvents kuku40 As System.Windows.Forms.Button
    Public WithEvents kuku80 As System.Windows.Forms.Button
    Public WithEvents hiki40 As System.Windows.Forms.Button
    Public WithEvents hiki80 As System.Windows.Forms.Button
    Public WithEvents tashi40 As System.Windows.Forms.Button
    Public WithEvents tashi80 As System.Windows.Forms.Button
    Public WithEvents Shape36 As System.Windows.Forms.Label
    Public WithEvents Shape35 As System.Windows.Forms.Label
    Public WithEvents Shape34 As System.Windows.Forms.Label
    Public WithEvents Shape33 As System.Windows.Forms.Label
    Public WithEvents Shape32 As System.Windows.Forms.Label
    Public WithEvents Shape31 As System.Windows.Forms.Label
    Public WithEvents Shape30 As System.Windows.Forms.Label
    Public WithEvents Shape29 As System.Windows.Forms.Label
    Public WithEvents Shape28 As System.Windows.Forms.Label
    Public WithEvents Shape27 As System.Windows.Forms.Label
    Public WithEvents Frame8 As System.Windows.Forms.GroupBox
    Public WithEvents kake100 As System.Windows.Forms.Button
    Public WithEvents hiki100 As System.Windows.Forms.Button
    Public WithEvents tashi100 As System.Windows.Forms.Button
    Public WithEvents Shape24 As System.Windows.Forms.Label
    Public WithEvents Shape23 As System.Windows.Forms.Label
    Public WithEvents Shape22 As System.Windows.Forms.Label
    Public WithEvents Frame7 As System.Windows.Forms.GroupBox
    Public WithEvents hiki10 As System.Windows.Forms.Button
    Public WithEvents tashi10 As System.Windows.Forms.Button
    Public WithEvents Shape16 As System.Windows.Forms.Label
    Public WithEvents Shape15 As System.Windows.Forms.Label
    Public WithEvents Frame6 As System.Windows.Forms.GroupBox
    Public WithEvents mitsumori2 As System.Windows.Forms.Button
    Public WithEvents mitsumori1 As System.Windows.Forms.Button
    Public WithEvents Shape26 As System.Windows.Forms.Label
    Public WithEvents Shape25 As System.Windows.Forms.Label

#End Region

End Class
