<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
#Region "Windows フォーム デザイナで生成されたコード "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'この呼び出しは Windows フォーム デザイナで必要です。
		InitializeComponent()
	End Sub
	'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Windows フォーム デザイナで必要です。
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents Command3 As System.Windows.Forms.Button
	Public WithEvents Command2 As System.Windows.Forms.Button
	Public WithEvents n1 As System.Windows.Forms.TextBox
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Frame2 As System.Windows.Forms.GroupBox
	Public WithEvents Text5 As System.Windows.Forms.TextBox
	Public WithEvents Text4 As System.Windows.Forms.TextBox
	Public WithEvents Text3 As System.Windows.Forms.TextBox
	Public WithEvents Text2 As System.Windows.Forms.TextBox
	Public WithEvents Text1 As System.Windows.Forms.TextBox
	Public WithEvents Label13 As System.Windows.Forms.Label
	Public WithEvents Label12 As System.Windows.Forms.Label
	Public WithEvents Label11 As System.Windows.Forms.Label
	Public WithEvents Label10 As System.Windows.Forms.Label
	Public WithEvents Label9 As System.Windows.Forms.Label
	Public WithEvents Frame3 As System.Windows.Forms.GroupBox
	Public WithEvents CheckDigit As System.Windows.Forms.TextBox
	Public WithEvents ReIssue As System.Windows.Forms.TextBox
	Public WithEvents FirstLicIssueYear As System.Windows.Forms.TextBox
	Public WithEvents FirstLicIssue As System.Windows.Forms.TextBox
	Public WithEvents Label8 As System.Windows.Forms.Label
	Public WithEvents Label7 As System.Windows.Forms.Label
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents Search As System.Windows.Forms.Button
	Public WithEvents Label16 As System.Windows.Forms.Label
	Public WithEvents Label18 As System.Windows.Forms.Label
	Public WithEvents Label17 As System.Windows.Forms.Label
	Public WithEvents Label15 As System.Windows.Forms.Label
	Public WithEvents Label14 As System.Windows.Forms.Label
	'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
	'Windows フォーム デザイナを使用して変更できます。
	'コード エディタを使って変更しないでください。
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.Command3 = New System.Windows.Forms.Button
		Me.Command2 = New System.Windows.Forms.Button
		Me.Frame2 = New System.Windows.Forms.GroupBox
		Me.n12 = New System.Windows.Forms.TextBox
		Me.n11 = New System.Windows.Forms.TextBox
		Me.n10 = New System.Windows.Forms.TextBox
		Me.n9 = New System.Windows.Forms.TextBox
		Me.n8 = New System.Windows.Forms.TextBox
		Me.n7 = New System.Windows.Forms.TextBox
		Me.n6 = New System.Windows.Forms.TextBox
		Me.n5 = New System.Windows.Forms.TextBox
		Me.n4 = New System.Windows.Forms.TextBox
		Me.n3 = New System.Windows.Forms.TextBox
		Me.n2 = New System.Windows.Forms.TextBox
		Me.n1 = New System.Windows.Forms.TextBox
		Me.Label5 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.Frame1 = New System.Windows.Forms.GroupBox
		Me.Frame3 = New System.Windows.Forms.GroupBox
		Me.Text5 = New System.Windows.Forms.TextBox
		Me.Text4 = New System.Windows.Forms.TextBox
		Me.Text3 = New System.Windows.Forms.TextBox
		Me.Text2 = New System.Windows.Forms.TextBox
		Me.Text1 = New System.Windows.Forms.TextBox
		Me.Label13 = New System.Windows.Forms.Label
		Me.Label12 = New System.Windows.Forms.Label
		Me.Label11 = New System.Windows.Forms.Label
		Me.Label10 = New System.Windows.Forms.Label
		Me.Label9 = New System.Windows.Forms.Label
		Me.CheckDigit = New System.Windows.Forms.TextBox
		Me.ReIssue = New System.Windows.Forms.TextBox
		Me.FirstLicIssueYear = New System.Windows.Forms.TextBox
		Me.FirstLicIssue = New System.Windows.Forms.TextBox
		Me.Label8 = New System.Windows.Forms.Label
		Me.Label7 = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.Search = New System.Windows.Forms.Button
		Me.Label16 = New System.Windows.Forms.Label
		Me.Label18 = New System.Windows.Forms.Label
		Me.Label17 = New System.Windows.Forms.Label
		Me.Label15 = New System.Windows.Forms.Label
		Me.Label14 = New System.Windows.Forms.Label
		Me.Frame2.SuspendLayout()
		Me.Frame1.SuspendLayout()
		Me.Frame3.SuspendLayout()
		Me.SuspendLayout()
		Me.Command3.BackColor = System.Drawing.SystemColors.Control
		Me.Command3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command3.Location = New System.Drawing.Point(184, 432)
		Me.Command3.Name = "Command3"
		Me.Command3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command3.Size = New System.Drawing.Size(97, 25)
		Me.Command3.TabIndex = 14
		Me.Command3.Text = "クリア (&C)"
		Me.Command3.UseVisualStyleBackColor = False
		Me.Command2.BackColor = System.Drawing.SystemColors.Control
		Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command2.Location = New System.Drawing.Point(296, 432)
		Me.Command2.Name = "Command2"
		Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command2.Size = New System.Drawing.Size(105, 25)
		Me.Command2.TabIndex = 15
		Me.Command2.Text = "終了 (&E)"
		Me.Command2.UseVisualStyleBackColor = False
		Me.Frame2.BackColor = System.Drawing.SystemColors.Control
		Me.Frame2.Controls.Add(Me.n12)
		Me.Frame2.Controls.Add(Me.n11)
		Me.Frame2.Controls.Add(Me.n10)
		Me.Frame2.Controls.Add(Me.n9)
		Me.Frame2.Controls.Add(Me.n8)
		Me.Frame2.Controls.Add(Me.n7)
		Me.Frame2.Controls.Add(Me.n6)
		Me.Frame2.Controls.Add(Me.n5)
		Me.Frame2.Controls.Add(Me.n4)
		Me.Frame2.Controls.Add(Me.n3)
		Me.Frame2.Controls.Add(Me.n2)
		Me.Frame2.Controls.Add(Me.n1)
		Me.Frame2.Controls.Add(Me.Label5)
		Me.Frame2.Controls.Add(Me.Label4)
		Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame2.Location = New System.Drawing.Point(24, 40)
		Me.Frame2.Name = "Frame2"
		Me.Frame2.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame2.Size = New System.Drawing.Size(377, 73)
		Me.Frame2.TabIndex = 20
		Me.Frame2.TabStop = False
		Me.Frame2.Text = "免許証番号"
		Me.n12.AcceptsReturn = True
		Me.n12.BackColor = System.Drawing.SystemColors.Window
		Me.n12.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.n12.ForeColor = System.Drawing.SystemColors.WindowText
		Me.n12.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.n12.Location = New System.Drawing.Point(299, 32)
		Me.n12.MaxLength = 1
		Me.n12.Name = "n12"
		Me.n12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.n12.Size = New System.Drawing.Size(17, 19)
		Me.n12.TabIndex = 12
		Me.n12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.n11.AcceptsReturn = True
		Me.n11.BackColor = System.Drawing.SystemColors.Window
		Me.n11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.n11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.n11.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.n11.Location = New System.Drawing.Point(276, 32)
		Me.n11.MaxLength = 1
		Me.n11.Name = "n11"
		Me.n11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.n11.Size = New System.Drawing.Size(17, 19)
		Me.n11.TabIndex = 11
		Me.n11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.n10.AcceptsReturn = True
		Me.n10.BackColor = System.Drawing.SystemColors.Window
		Me.n10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.n10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.n10.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.n10.Location = New System.Drawing.Point(253, 32)
		Me.n10.MaxLength = 1
		Me.n10.Name = "n10"
		Me.n10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.n10.Size = New System.Drawing.Size(17, 19)
		Me.n10.TabIndex = 10
		Me.n10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.n9.AcceptsReturn = True
		Me.n9.BackColor = System.Drawing.SystemColors.Window
		Me.n9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.n9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.n9.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.n9.Location = New System.Drawing.Point(230, 32)
		Me.n9.MaxLength = 1
		Me.n9.Name = "n9"
		Me.n9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.n9.Size = New System.Drawing.Size(17, 19)
		Me.n9.TabIndex = 9
		Me.n9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.n8.AcceptsReturn = True
		Me.n8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.n8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.n8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.n8.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.n8.Location = New System.Drawing.Point(207, 32)
		Me.n8.MaxLength = 1
		Me.n8.Name = "n8"
		Me.n8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.n8.Size = New System.Drawing.Size(17, 19)
		Me.n8.TabIndex = 8
		Me.n8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.n7.AcceptsReturn = True
		Me.n7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.n7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.n7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.n7.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.n7.Location = New System.Drawing.Point(184, 32)
		Me.n7.MaxLength = 1
		Me.n7.Name = "n7"
		Me.n7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.n7.Size = New System.Drawing.Size(17, 19)
		Me.n7.TabIndex = 7
		Me.n7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.n6.AcceptsReturn = True
		Me.n6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.n6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.n6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.n6.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.n6.Location = New System.Drawing.Point(162, 32)
		Me.n6.MaxLength = 1
		Me.n6.Name = "n6"
		Me.n6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.n6.Size = New System.Drawing.Size(17, 19)
		Me.n6.TabIndex = 6
		Me.n6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.n5.AcceptsReturn = True
		Me.n5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.n5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.n5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.n5.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.n5.Location = New System.Drawing.Point(140, 32)
		Me.n5.MaxLength = 1
		Me.n5.Name = "n5"
		Me.n5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.n5.Size = New System.Drawing.Size(17, 19)
		Me.n5.TabIndex = 5
		Me.n5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.n4.AcceptsReturn = True
		Me.n4.BackColor = System.Drawing.SystemColors.Window
		Me.n4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.n4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.n4.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.n4.Location = New System.Drawing.Point(117, 32)
		Me.n4.MaxLength = 1
		Me.n4.Name = "n4"
		Me.n4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.n4.Size = New System.Drawing.Size(17, 19)
		Me.n4.TabIndex = 4
		Me.n4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.n3.AcceptsReturn = True
		Me.n3.BackColor = System.Drawing.SystemColors.Window
		Me.n3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.n3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.n3.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.n3.Location = New System.Drawing.Point(94, 32)
		Me.n3.MaxLength = 1
		Me.n3.Name = "n3"
		Me.n3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.n3.Size = New System.Drawing.Size(17, 19)
		Me.n3.TabIndex = 3
		Me.n3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.n2.AcceptsReturn = True
		Me.n2.BackColor = System.Drawing.SystemColors.Window
		Me.n2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.n2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.n2.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.n2.Location = New System.Drawing.Point(71, 32)
		Me.n2.MaxLength = 1
		Me.n2.Name = "n2"
		Me.n2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.n2.Size = New System.Drawing.Size(17, 19)
		Me.n2.TabIndex = 2
		Me.n2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.n1.AcceptsReturn = True
		Me.n1.BackColor = System.Drawing.SystemColors.Window
		Me.n1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.n1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.n1.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.n1.Location = New System.Drawing.Point(48, 32)
		Me.n1.MaxLength = 1
		Me.n1.Name = "n1"
		Me.n1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.n1.Size = New System.Drawing.Size(17, 19)
		Me.n1.TabIndex = 1
		Me.n1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.Label5.BackColor = System.Drawing.SystemColors.Control
		Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.Location = New System.Drawing.Point(336, 32)
		Me.Label5.Name = "Label5"
		Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label5.Size = New System.Drawing.Size(17, 17)
		Me.Label5.TabIndex = 22
		Me.Label5.Text = "号"
		Me.Label4.BackColor = System.Drawing.SystemColors.Control
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label4.Location = New System.Drawing.Point(24, 32)
		Me.Label4.Name = "Label4"
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.Size = New System.Drawing.Size(17, 17)
		Me.Label4.TabIndex = 21
		Me.Label4.Text = "第"
		Me.Frame1.BackColor = System.Drawing.SystemColors.Control
		Me.Frame1.Controls.Add(Me.Frame3)
		Me.Frame1.Controls.Add(Me.CheckDigit)
		Me.Frame1.Controls.Add(Me.ReIssue)
		Me.Frame1.Controls.Add(Me.FirstLicIssueYear)
		Me.Frame1.Controls.Add(Me.FirstLicIssue)
		Me.Frame1.Controls.Add(Me.Label8)
		Me.Frame1.Controls.Add(Me.Label7)
		Me.Frame1.Controls.Add(Me.Label6)
		Me.Frame1.Controls.Add(Me.Label1)
		Me.Frame1.Controls.Add(Me.Label3)
		Me.Frame1.Controls.Add(Me.Label2)
		Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame1.Location = New System.Drawing.Point(24, 168)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame1.Size = New System.Drawing.Size(377, 249)
		Me.Frame1.TabIndex = 100
		Me.Frame1.TabStop = False
		Me.Frame1.Text = "情報詳細"
		Me.Frame3.BackColor = System.Drawing.SystemColors.Control
		Me.Frame3.Controls.Add(Me.Text5)
		Me.Frame3.Controls.Add(Me.Text4)
		Me.Frame3.Controls.Add(Me.Text3)
		Me.Frame3.Controls.Add(Me.Text2)
		Me.Frame3.Controls.Add(Me.Text1)
		Me.Frame3.Controls.Add(Me.Label13)
		Me.Frame3.Controls.Add(Me.Label12)
		Me.Frame3.Controls.Add(Me.Label11)
		Me.Frame3.Controls.Add(Me.Label10)
		Me.Frame3.Controls.Add(Me.Label9)
		Me.Frame3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame3.Location = New System.Drawing.Point(40, 120)
		Me.Frame3.Name = "Frame3"
		Me.Frame3.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame3.Size = New System.Drawing.Size(297, 121)
		Me.Frame3.TabIndex = 31
		Me.Frame3.TabStop = False
		Me.Frame3.Text = "チェックデジット詳細"
		Me.Text5.AcceptsReturn = True
		Me.Text5.BackColor = System.Drawing.SystemColors.Menu
		Me.Text5.Cursor = System.Windows.Forms.Cursors.Arrow
		Me.Text5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text5.Location = New System.Drawing.Point(112, 80)
		Me.Text5.MaxLength = 0
		Me.Text5.Name = "Text5"
		Me.Text5.ReadOnly = True
		Me.Text5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text5.Size = New System.Drawing.Size(41, 19)
		Me.Text5.TabIndex = 36
		Me.Text5.TabStop = False
		Me.Text5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.Text4.AcceptsReturn = True
		Me.Text4.BackColor = System.Drawing.SystemColors.Menu
		Me.Text4.Cursor = System.Windows.Forms.Cursors.Arrow
		Me.Text4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text4.Location = New System.Drawing.Point(24, 80)
		Me.Text4.MaxLength = 0
		Me.Text4.Name = "Text4"
		Me.Text4.ReadOnly = True
		Me.Text4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text4.Size = New System.Drawing.Size(41, 19)
		Me.Text4.TabIndex = 35
		Me.Text4.TabStop = False
		Me.Text4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.Text3.AcceptsReturn = True
		Me.Text3.BackColor = System.Drawing.SystemColors.Menu
		Me.Text3.Cursor = System.Windows.Forms.Cursors.Arrow
		Me.Text3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text3.Location = New System.Drawing.Point(208, 32)
		Me.Text3.MaxLength = 0
		Me.Text3.Name = "Text3"
		Me.Text3.ReadOnly = True
		Me.Text3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text3.Size = New System.Drawing.Size(41, 19)
		Me.Text3.TabIndex = 34
		Me.Text3.TabStop = False
		Me.Text3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.Text2.AcceptsReturn = True
		Me.Text2.BackColor = System.Drawing.SystemColors.Menu
		Me.Text2.Cursor = System.Windows.Forms.Cursors.Arrow
		Me.Text2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text2.Location = New System.Drawing.Point(112, 32)
		Me.Text2.MaxLength = 0
		Me.Text2.Name = "Text2"
		Me.Text2.ReadOnly = True
		Me.Text2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text2.Size = New System.Drawing.Size(41, 19)
		Me.Text2.TabIndex = 33
		Me.Text2.TabStop = False
		Me.Text2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.Text1.AcceptsReturn = True
		Me.Text1.BackColor = System.Drawing.SystemColors.Menu
		Me.Text1.Cursor = System.Windows.Forms.Cursors.Arrow
		Me.Text1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text1.Location = New System.Drawing.Point(24, 32)
		Me.Text1.MaxLength = 0
		Me.Text1.Name = "Text1"
		Me.Text1.ReadOnly = True
		Me.Text1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text1.Size = New System.Drawing.Size(41, 19)
		Me.Text1.TabIndex = 32
		Me.Text1.TabStop = False
		Me.Text1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.Label13.BackColor = System.Drawing.SystemColors.Control
		Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label13.Location = New System.Drawing.Point(120, 64)
		Me.Label13.Name = "Label13"
		Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label13.Size = New System.Drawing.Size(25, 17)
		Me.Label13.TabIndex = 41
		Me.Label13.Text = "値"
		Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.Label12.BackColor = System.Drawing.SystemColors.Control
		Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label12.Location = New System.Drawing.Point(16, 64)
		Me.Label12.Name = "Label12"
		Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label12.Size = New System.Drawing.Size(65, 17)
		Me.Label12.TabIndex = 40
		Me.Label12.Text = "総計との差"
		Me.Label11.BackColor = System.Drawing.SystemColors.Control
		Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label11.Location = New System.Drawing.Point(184, 16)
		Me.Label11.Name = "Label11"
		Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label11.Size = New System.Drawing.Size(97, 17)
		Me.Label11.TabIndex = 39
		Me.Label11.Text = "割り切れる数総計"
		Me.Label10.BackColor = System.Drawing.SystemColors.Control
		Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label10.Location = New System.Drawing.Point(96, 16)
		Me.Label10.Name = "Label10"
		Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label10.Size = New System.Drawing.Size(73, 17)
		Me.Label10.TabIndex = 38
		Me.Label10.Text = "割り切れる数"
		Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.Label9.BackColor = System.Drawing.SystemColors.Control
		Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.Location = New System.Drawing.Point(32, 16)
		Me.Label9.Name = "Label9"
		Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label9.Size = New System.Drawing.Size(39, 17)
		Me.Label9.TabIndex = 37
		Me.Label9.Text = "総計"
		Me.CheckDigit.AcceptsReturn = True
		Me.CheckDigit.BackColor = System.Drawing.SystemColors.Menu
		Me.CheckDigit.Cursor = System.Windows.Forms.Cursors.Arrow
		Me.CheckDigit.ForeColor = System.Drawing.SystemColors.WindowText
		Me.CheckDigit.Location = New System.Drawing.Point(184, 96)
		Me.CheckDigit.MaxLength = 0
		Me.CheckDigit.Name = "CheckDigit"
		Me.CheckDigit.ReadOnly = True
		Me.CheckDigit.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CheckDigit.Size = New System.Drawing.Size(169, 19)
		Me.CheckDigit.TabIndex = 26
		Me.CheckDigit.TabStop = False
		Me.CheckDigit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.ReIssue.AcceptsReturn = True
		Me.ReIssue.BackColor = System.Drawing.SystemColors.Menu
		Me.ReIssue.Cursor = System.Windows.Forms.Cursors.Arrow
		Me.ReIssue.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ReIssue.Location = New System.Drawing.Point(184, 72)
		Me.ReIssue.MaxLength = 0
		Me.ReIssue.Name = "ReIssue"
		Me.ReIssue.ReadOnly = True
		Me.ReIssue.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ReIssue.Size = New System.Drawing.Size(145, 19)
		Me.ReIssue.TabIndex = 25
		Me.ReIssue.TabStop = False
		Me.ReIssue.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.FirstLicIssueYear.AcceptsReturn = True
		Me.FirstLicIssueYear.BackColor = System.Drawing.SystemColors.Menu
		Me.FirstLicIssueYear.Cursor = System.Windows.Forms.Cursors.Arrow
		Me.FirstLicIssueYear.ForeColor = System.Drawing.SystemColors.WindowText
		Me.FirstLicIssueYear.Location = New System.Drawing.Point(184, 48)
		Me.FirstLicIssueYear.MaxLength = 0
		Me.FirstLicIssueYear.Name = "FirstLicIssueYear"
		Me.FirstLicIssueYear.ReadOnly = True
		Me.FirstLicIssueYear.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.FirstLicIssueYear.Size = New System.Drawing.Size(145, 19)
		Me.FirstLicIssueYear.TabIndex = 19
		Me.FirstLicIssueYear.TabStop = False
		Me.FirstLicIssueYear.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.FirstLicIssue.AcceptsReturn = True
		Me.FirstLicIssue.BackColor = System.Drawing.SystemColors.Menu
		Me.FirstLicIssue.Cursor = System.Windows.Forms.Cursors.Arrow
		Me.FirstLicIssue.ForeColor = System.Drawing.SystemColors.WindowText
		Me.FirstLicIssue.Location = New System.Drawing.Point(184, 24)
		Me.FirstLicIssue.MaxLength = 0
		Me.FirstLicIssue.Name = "FirstLicIssue"
		Me.FirstLicIssue.ReadOnly = True
		Me.FirstLicIssue.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.FirstLicIssue.Size = New System.Drawing.Size(169, 19)
		Me.FirstLicIssue.TabIndex = 17
		Me.FirstLicIssue.TabStop = False
		Me.FirstLicIssue.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.Label8.BackColor = System.Drawing.SystemColors.Control
		Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label8.Location = New System.Drawing.Point(336, 72)
		Me.Label8.Name = "Label8"
		Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label8.Size = New System.Drawing.Size(17, 17)
		Me.Label8.TabIndex = 28
		Me.Label8.Text = "回"
		Me.Label7.BackColor = System.Drawing.SystemColors.Control
		Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.Location = New System.Drawing.Point(336, 48)
		Me.Label7.Name = "Label7"
		Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label7.Size = New System.Drawing.Size(17, 17)
		Me.Label7.TabIndex = 27
		Me.Label7.Text = "年"
		Me.Label6.BackColor = System.Drawing.SystemColors.Control
		Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.Location = New System.Drawing.Point(16, 96)
		Me.Label6.Name = "Label6"
		Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label6.Size = New System.Drawing.Size(161, 17)
		Me.Label6.TabIndex = 24
		Me.Label6.Text = "番号の一意性(チェックデジット)"
		Me.Label1.BackColor = System.Drawing.SystemColors.Control
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Location = New System.Drawing.Point(16, 72)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(161, 17)
		Me.Label1.TabIndex = 23
		Me.Label1.Text = "再交付回数"
		Me.Label3.BackColor = System.Drawing.SystemColors.Control
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.Location = New System.Drawing.Point(16, 48)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(161, 17)
		Me.Label3.TabIndex = 18
		Me.Label3.Text = "初回免許証発行年度"
		Me.Label2.BackColor = System.Drawing.SystemColors.Control
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.Location = New System.Drawing.Point(16, 24)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(163, 17)
		Me.Label2.TabIndex = 16
		Me.Label2.Text = "初回免許証発行公安委員会"
		Me.Search.BackColor = System.Drawing.SystemColors.Control
		Me.Search.Cursor = System.Windows.Forms.Cursors.Default
		Me.Search.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me.Search.Enabled = False
		Me.Search.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Search.Location = New System.Drawing.Point(296, 128)
		Me.Search.Name = "Search"
		Me.Search.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Search.Size = New System.Drawing.Size(105, 25)
		Me.Search.TabIndex = 13
		Me.Search.Text = "照合実行 (&R)"
		Me.Search.UseVisualStyleBackColor = False
		Me.Label16.BackColor = System.Drawing.SystemColors.Control
		Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label16.Location = New System.Drawing.Point(192, 488)
		Me.Label16.Name = "Label16"
		Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label16.Size = New System.Drawing.Size(225, 17)
		Me.Label16.TabIndex = 44
		Me.Label16.Text = "VALRIREN コミュニケーションフィールディングス"
		Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label18.BackColor = System.Drawing.SystemColors.Control
		Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label18.Location = New System.Drawing.Point(24, 472)
		Me.Label18.Name = "Label18"
		Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label18.Size = New System.Drawing.Size(393, 17)
		Me.Label18.TabIndex = 43
		Me.Label18.Text = "運転免許証　免許番号情報解析システム Ver.1.01.0001 (.NET Framework)"
		Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label17.BackColor = System.Drawing.SystemColors.Control
		Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label17.Location = New System.Drawing.Point(264, 504)
		Me.Label17.Name = "Label17"
		Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label17.Size = New System.Drawing.Size(153, 17)
		Me.Label17.TabIndex = 42
		Me.Label17.Text = "http://valriren-cf.evletro.example/"
		Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label15.BackColor = System.Drawing.SystemColors.Control
		Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label15.Location = New System.Drawing.Point(96, 520)
		Me.Label15.Name = "Label15"
		Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label15.Size = New System.Drawing.Size(321, 17)
		Me.Label15.TabIndex = 30
		Me.Label15.Text = "Copyright (C) 2006-14 Dalmetix Evletro, All Rights Reserved."
		Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label14.BackColor = System.Drawing.SystemColors.Control
		Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label14.Location = New System.Drawing.Point(16, 8)
		Me.Label14.Name = "Label14"
		Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label14.Size = New System.Drawing.Size(217, 17)
		Me.Label14.TabIndex = 29
		Me.Label14.Text = "運転免許証　免許番号情報解析システム"
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.CancelButton = Me.Search
		Me.ClientSize = New System.Drawing.Size(430, 542)
		Me.Controls.Add(Me.Command3)
		Me.Controls.Add(Me.Command2)
		Me.Controls.Add(Me.Frame2)
		Me.Controls.Add(Me.Frame1)
		Me.Controls.Add(Me.Search)
		Me.Controls.Add(Me.Label16)
		Me.Controls.Add(Me.Label18)
		Me.Controls.Add(Me.Label17)
		Me.Controls.Add(Me.Label15)
		Me.Controls.Add(Me.Label14)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(4, 23)
		Me.MaximizeBox = False
		Me.Name = "MainForm"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "運転免許証　免許番号情報解析システム"
		Me.Frame2.ResumeLayout(False)
		Me.Frame2.PerformLayout()
		Me.Frame1.ResumeLayout(False)
		Me.Frame1.PerformLayout()
		Me.Frame3.ResumeLayout(False)
		Me.Frame3.PerformLayout()
		Me.ResumeLayout(False)

	End Sub

	Public WithEvents n12 As System.Windows.Forms.TextBox
	Public WithEvents n11 As System.Windows.Forms.TextBox
	Public WithEvents n10 As System.Windows.Forms.TextBox
	Public WithEvents n9 As System.Windows.Forms.TextBox
	Public WithEvents n8 As System.Windows.Forms.TextBox
	Public WithEvents n7 As System.Windows.Forms.TextBox
	Public WithEvents n6 As System.Windows.Forms.TextBox
	Public WithEvents n5 As System.Windows.Forms.TextBox
	Public WithEvents n4 As System.Windows.Forms.TextBox
	Public WithEvents n3 As System.Windows.Forms.TextBox
	Public WithEvents n2 As System.Windows.Forms.TextBox
#End Region
End Class
