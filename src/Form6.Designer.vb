<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class Form6
#Region "Windows フォーム デザイナで生成されたコード "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		InitializeComponent()
	End Sub
	Public WithEvents ListView1 As System.Windows.Forms.ListView
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents Command2 As System.Windows.Forms.Button
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.ListView1 = New System.Windows.Forms.ListView
		Me.Command1 = New System.Windows.Forms.Button
		Me.Command2 = New System.Windows.Forms.Button
		Me.SuspendLayout()
		'
		'ListView1
		'
		Me.ListView1.FullRowSelect = True
		Me.ListView1.GridLines = True
		Me.ListView1.HideSelection = False
		Me.ListView1.Location = New System.Drawing.Point(8, 8)
		Me.ListView1.Name = "ListView1"
		Me.ListView1.Size = New System.Drawing.Size(760, 360)
		Me.ListView1.TabIndex = 0
		Me.ListView1.View = System.Windows.Forms.View.Details
		'
		'Command1
		'
		Me.Command1.Location = New System.Drawing.Point(8, 376)
		Me.Command1.Name = "Command1"
		Me.Command1.Size = New System.Drawing.Size(120, 28)
		Me.Command1.TabIndex = 1
		Me.Command1.Text = "印刷"
		'
		'Command2
		'
		Me.Command2.Location = New System.Drawing.Point(136, 376)
		Me.Command2.Name = "Command2"
		Me.Command2.Size = New System.Drawing.Size(120, 28)
		Me.Command2.TabIndex = 2
		Me.Command2.Text = "終了"
		'
		'Form6
		'
		Me.ClientSize = New System.Drawing.Size(776, 412)
		Me.Controls.Add(Me.ListView1)
		Me.Controls.Add(Me.Command1)
		Me.Controls.Add(Me.Command2)
		Me.Name = "Form6"
		Me.Text = "ＱＳＬ印刷"
		Me.ResumeLayout(False)
	End Sub
#End Region
End Class
