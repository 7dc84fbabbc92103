<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class Form4
#Region "Windows フォーム デザイナで生成されたコード "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		InitializeComponent()
	End Sub
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Label6 As System.Windows.Forms.Label
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.Label1 = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me.SuspendLayout()
		'
		'Label1
		'
		Me.Label1.Location = New System.Drawing.Point(16, 16)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(80, 16)
		Me.Label1.Text = "総件数"
		'
		'Label6
		'
		Me.Label6.Location = New System.Drawing.Point(100, 16)
		Me.Label6.Name = "Label6"
		Me.Label6.Size = New System.Drawing.Size(80, 16)
		Me.Label6.Text = "0"
		'
		'Form4
		'
		Me.ClientSize = New System.Drawing.Size(200, 48)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.Label6)
		Me.Name = "Form4"
		Me.Text = "登録件数"
		Me.ResumeLayout(False)
	End Sub
#End Region
End Class
