<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class Form1
#Region "Windows フォーム デザイナで生成されたコード "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		InitializeComponent()
	End Sub
	Public WithEvents List1 As System.Windows.Forms.ListBox
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents Command2 As System.Windows.Forms.Button
	Public WithEvents Command3 As System.Windows.Forms.Button
	Public WithEvents Command4 As System.Windows.Forms.Button
	Public WithEvents Command5 As System.Windows.Forms.Button
	Public WithEvents Command6 As System.Windows.Forms.Button
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.List1 = New System.Windows.Forms.ListBox
		Me.Command1 = New System.Windows.Forms.Button
		Me.Command2 = New System.Windows.Forms.Button
		Me.Command3 = New System.Windows.Forms.Button
		Me.Command4 = New System.Windows.Forms.Button
		Me.Command5 = New System.Windows.Forms.Button
		Me.Command6 = New System.Windows.Forms.Button
		Me.SuspendLayout()
		'
		'List1
		'
		Me.List1.Location = New System.Drawing.Point(8, 8)
		Me.List1.Name = "List1"
		Me.List1.Size = New System.Drawing.Size(560, 280)
		Me.List1.TabIndex = 0
		'
		'Command1
		'
		Me.Command1.Location = New System.Drawing.Point(580, 8)
		Me.Command1.Name = "Command1"
		Me.Command1.Size = New System.Drawing.Size(120, 28)
		Me.Command1.TabIndex = 1
		Me.Command1.Text = "ログ一覧"
		'
		'Command2
		'
		Me.Command2.Location = New System.Drawing.Point(580, 44)
		Me.Command2.Name = "Command2"
		Me.Command2.Size = New System.Drawing.Size(120, 28)
		Me.Command2.TabIndex = 2
		Me.Command2.Text = "登録件数"
		'
		'Command3
		'
		Me.Command3.Location = New System.Drawing.Point(580, 80)
		Me.Command3.Name = "Command3"
		Me.Command3.Size = New System.Drawing.Size(120, 28)
		Me.Command3.TabIndex = 3
		Me.Command3.Text = "ＱＳＬ印刷"
		'
		'Command4
		'
		Me.Command4.Location = New System.Drawing.Point(580, 116)
		Me.Command4.Name = "Command4"
		Me.Command4.Size = New System.Drawing.Size(120, 28)
		Me.Command4.TabIndex = 4
		Me.Command4.Text = "ログ入力"
		'
		'Command5
		'
		Me.Command5.Location = New System.Drawing.Point(580, 152)
		Me.Command5.Name = "Command5"
		Me.Command5.Size = New System.Drawing.Size(120, 28)
		Me.Command5.TabIndex = 5
		Me.Command5.Text = "バックアップ検索"
		'
		'Command6
		'
		Me.Command6.Location = New System.Drawing.Point(580, 188)
		Me.Command6.Name = "Command6"
		Me.Command6.Size = New System.Drawing.Size(120, 28)
		Me.Command6.TabIndex = 6
		Me.Command6.Text = "局情報設定"
		'
		'Form1
		'
		Me.ClientSize = New System.Drawing.Size(712, 300)
		Me.Controls.Add(Me.List1)
		Me.Controls.Add(Me.Command1)
		Me.Controls.Add(Me.Command2)
		Me.Controls.Add(Me.Command3)
		Me.Controls.Add(Me.Command4)
		Me.Controls.Add(Me.Command5)
		Me.Controls.Add(Me.Command6)
		Me.Name = "Form1"
		Me.Text = "klog"
		Me.ResumeLayout(False)
	End Sub
#End Region
End Class
