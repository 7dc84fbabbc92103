<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class Form2
#Region "Windows フォーム デザイナで生成されたコード "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		InitializeComponent()
	End Sub
	Public WithEvents ListView1 As System.Windows.Forms.ListView
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Label18 As System.Windows.Forms.Label
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.ListView1 = New System.Windows.Forms.ListView
		Me.Label1 = New System.Windows.Forms.Label
		Me.Label18 = New System.Windows.Forms.Label
		Me.SuspendLayout()
		'
		'ListView1
		'
		Me.ListView1.Columns.Add("　　運用日", 119)
		Me.ListView1.Columns.Add("開始時間", 104)
		Me.ListView1.Columns.Add("終了時間", 104)
		Me.ListView1.Columns.Add("コールサイン", 139)
		Me.ListView1.Columns.Add("人工衛星", 106)
		Me.ListView1.Columns.Add("ＱＲＡ", 118)
		Me.ListView1.Columns.Add("ＱＴＨ", 170)
		Me.ListView1.Columns.Add("自局ＲＳＴ", 106)
		Me.ListView1.Columns.Add("相手局ＲＳＴ", 106)
		Me.ListView1.Columns.Add("備考", 170)
		Me.ListView1.Columns.Add("送信周波数", 153)
		Me.ListView1.Columns.Add("送信電波形式", 142)
		Me.ListView1.Columns.Add("受信周波数", 153)
		Me.ListView1.Columns.Add("受信電波形式", 142)
		Me.ListView1.Columns.Add("出力", 83)
		Me.ListView1.Columns.Add("ＱＳＬ送", 83)
		Me.ListView1.Columns.Add("ＱＳＬ受", 83)
		Me.ListView1.FullRowSelect = True
		Me.ListView1.GridLines = True
		Me.ListView1.Location = New System.Drawing.Point(8, 8)
		Me.ListView1.Name = "ListView1"
		Me.ListView1.Size = New System.Drawing.Size(760, 360)
		Me.ListView1.TabIndex = 0
		Me.ListView1.View = System.Windows.Forms.View.Details
		'
		'Label1
		'
		Me.Label1.Location = New System.Drawing.Point(8, 376)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(60, 16)
		Me.Label1.Text = "件数"
		'
		'Label18
		'
		Me.Label18.Location = New System.Drawing.Point(72, 376)
		Me.Label18.Name = "Label18"
		Me.Label18.Size = New System.Drawing.Size(80, 16)
		Me.Label18.Text = "0"
		'
		'Form2
		'
		Me.ClientSize = New System.Drawing.Size(776, 400)
		Me.Controls.Add(Me.ListView1)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.Label18)
		Me.Name = "Form2"
		Me.Text = "ログ一覧"
		Me.ResumeLayout(False)
	End Sub
#End Region
End Class
