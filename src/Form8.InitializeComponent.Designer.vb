Partial Class Form8
    Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナによって生成されたコード "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form8))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ShapeContainer4 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.Line23 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line22 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line21 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line20 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line19 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line18 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line17 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line16 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line15 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line14 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Shape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.ShapeContainer3 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.Line1 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line2 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line3 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line4 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line5 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line6 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line7 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line8 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line9 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Shape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.Line10 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line11 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line12 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.Line13 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Frame4 = New System.Windows.Forms.GroupBox
        Me.Check2 = New System.Windows.Forms.CheckBox
        Me.Command3 = New System.Windows.Forms.Button
        Me.Frame3 = New System.Windows.Forms.GroupBox
        Me.Text1 = New System.Windows.Forms.TextBox
        Me.Text2 = New System.Windows.Forms.TextBox
        Me.Text3 = New System.Windows.Forms.TextBox
        Me.Text4 = New System.Windows.Forms.TextBox
        Me.Text5 = New System.Windows.Forms.TextBox
        Me.Text6 = New System.Windows.Forms.TextBox
        Me.Text7 = New System.Windows.Forms.TextBox
        Me.Text8 = New System.Windows.Forms.TextBox
        Me.Text9 = New System.Windows.Forms.TextBox
        Me.Text10 = New System.Windows.Forms.TextBox
        Me.Text11 = New System.Windows.Forms.TextBox
        Me.Text12 = New System.Windows.Forms.TextBox
        Me.Text13 = New System.Windows.Forms.TextBox
        Me.Text14 = New System.Windows.Forms.TextBox
        Me.Text15 = New System.Windows.Forms.TextBox
        Me.Text16 = New System.Windows.Forms.TextBox
        Me.Text17 = New System.Windows.Forms.TextBox
        Me.Text18 = New System.Windows.Forms.TextBox
        Me.Text19 = New System.Windows.Forms.TextBox
        Me.Text20 = New System.Windows.Forms.TextBox
        Me.Text21 = New System.Windows.Forms.TextBox
        Me.Text22 = New System.Windows.Forms.TextBox
        Me.Text23 = New System.Windows.Forms.TextBox
        Me.Text24 = New System.Windows.Forms.TextBox
        Me.Text25 = New System.Windows.Forms.TextBox
        Me.Text26 = New System.Windows.Forms.TextBox
        Me.Text27 = New System.Windows.Forms.TextBox
        Me.Text28 = New System.Windows.Forms.TextBox
        Me.Text29 = New System.Windows.Forms.TextBox
        Me.Text30 = New System.Windows.Forms.TextBox
        Me.Text31 = New System.Windows.Forms.TextBox
        Me.Text32 = New System.Windows.Forms.TextBox
        Me.Text33 = New System.Windows.Forms.TextBox
        Me.Text34 = New System.Windows.Forms.TextBox
        Me.Text35 = New System.Windows.Forms.TextBox
        Me.Text36 = New System.Windows.Forms.TextBox
        Me.Text37 = New System.Windows.Forms.TextBox
        Me.Text38 = New System.Windows.Forms.TextBox
        Me.Text39 = New System.Windows.Forms.TextBox
        Me.Text40 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Frame2 = New System.Windows.Forms.GroupBox
        Me.Text83 = New System.Windows.Forms.TextBox
        Me.Text82 = New System.Windows.Forms.TextBox
        Me.Text81 = New System.Windows.Forms.TextBox
        Me.Text59 = New System.Windows.Forms.TextBox
        Me.Text69 = New System.Windows.Forms.TextBox
        Me.Text79 = New System.Windows.Forms.TextBox
        Me.Text78 = New System.Windows.Forms.TextBox
        Me.Text77 = New System.Windows.Forms.TextBox
        Me.Text76 = New System.Windows.Forms.TextBox
        Me.Text75 = New System.Windows.Forms.TextBox
        Me.Text74 = New System.Windows.Forms.TextBox
        Me.Text73 = New System.Windows.Forms.TextBox
        Me.Text72 = New System.Windows.Forms.TextBox
        Me.Text71 = New System.Windows.Forms.TextBox
        Me.Text70 = New System.Windows.Forms.TextBox
        Me.Text68 = New System.Windows.Forms.TextBox
        Me.Text67 = New System.Windows.Forms.TextBox
        Me.Text66 = New System.Windows.Forms.TextBox
        Me.Text65 = New System.Windows.Forms.TextBox
        Me.Text64 = New System.Windows.Forms.TextBox
        Me.Text63 = New System.Windows.Forms.TextBox
        Me.Text62 = New System.Windows.Forms.TextBox
        Me.Text61 = New System.Windows.Forms.TextBox
        Me.Text60 = New System.Windows.Forms.TextBox
        Me.Text58 = New System.Windows.Forms.TextBox
        Me.Text57 = New System.Windows.Forms.TextBox
        Me.Text56 = New System.Windows.Forms.TextBox
        Me.Text55 = New System.Windows.Forms.TextBox
        Me.Text54 = New System.Windows.Forms.TextBox
        Me.Text53 = New System.Windows.Forms.TextBox
        Me.Text52 = New System.Windows.Forms.TextBox
        Me.Text51 = New System.Windows.Forms.TextBox
        Me.Text50 = New System.Windows.Forms.TextBox
        Me.Text49 = New System.Windows.Forms.TextBox
        Me.Text48 = New System.Windows.Forms.TextBox
        Me.Text47 = New System.Windows.Forms.TextBox
        Me.Text46 = New System.Windows.Forms.TextBox
        Me.Text45 = New System.Windows.Forms.TextBox
        Me.Text44 = New System.Windows.Forms.TextBox
        Me.Text43 = New System.Windows.Forms.TextBox
        Me.Text42 = New System.Windows.Forms.TextBox
        Me.Text41 = New System.Windows.Forms.TextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.Frame5 = New System.Windows.Forms.GroupBox
        Me.Text80 = New System.Windows.Forms.TextBox
        Me.Command2 = New System.Windows.Forms.Button
        Me.Combo1 = New System.Windows.Forms.ComboBox
        Me.Option2 = New System.Windows.Forms.RadioButton
        Me.Option1 = New System.Windows.Forms.RadioButton
        Me.Check1 = New System.Windows.Forms.CheckBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.Command1 = New System.Windows.Forms.Button
        Me._Label29_10 = New System.Windows.Forms.Label
        Me._Label29_9 = New System.Windows.Forms.Label
        Me._Label29_8 = New System.Windows.Forms.Label
        Me._Label29_7 = New System.Windows.Forms.Label
        Me._Label29_6 = New System.Windows.Forms.Label
        Me._Label29_5 = New System.Windows.Forms.Label
        Me._Label29_4 = New System.Windows.Forms.Label
        Me._Label29_3 = New System.Windows.Forms.Label
        Me._Label29_2 = New System.Windows.Forms.Label
        Me._Label29_1 = New System.Windows.Forms.Label
        Me._Label29_0 = New System.Windows.Forms.Label
        Me.Label29 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Picture1 = New System.Windows.Forms.PictureBox
        Me.Frame4.SuspendLayout()
        Me.Frame3.SuspendLayout()
        Me.Frame2.SuspendLayout()
        Me.Frame1.SuspendLayout()
        Me.Frame5.SuspendLayout()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ShapeContainer4
        '
        Me.ShapeContainer4.Location = New System.Drawing.Point(0, 12)
        Me.ShapeContainer4.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer4.Name = "ShapeContainer4"
        Me.ShapeContainer4.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.Line23, Me.Line22, Me.Line21, Me.Line20, Me.Line19, Me.Line18, Me.Line17, Me.Line16, Me.Line15, Me.Line14, Me.Shape2})
        Me.ShapeContainer4.Size = New System.Drawing.Size(607, 151)
        Me.ShapeContainer4.TabIndex = 137
        Me.ShapeContainer4.TabStop = False
        '
        'Line23
        '
        Me.Line23.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line23.Name = "Line23"
        Me.Line23.X1 = 481
        Me.Line23.X2 = 481
        Me.Line23.Y1 = 14
        Me.Line23.Y2 = 143
        '
        'Line22
        '
        Me.Line22.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line22.BorderWidth = 2
        Me.Line22.Name = "Line22"
        Me.Line22.X1 = 423
        Me.Line22.X2 = 423
        Me.Line22.Y1 = 14
        Me.Line22.Y2 = 143
        '
        'Line21
        '
        Me.Line21.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line21.Name = "Line21"
        Me.Line21.X1 = 294
        Me.Line21.X2 = 294
        Me.Line21.Y1 = 14
        Me.Line21.Y2 = 143
        '
        'Line20
        '
        Me.Line20.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line20.Name = "Line20"
        Me.Line20.X1 = 87
        Me.Line20.X2 = 87
        Me.Line20.Y1 = 14
        Me.Line20.Y2 = 143
        '
        'Line19
        '
        Me.Line19.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line19.BorderWidth = 2
        Me.Line19.Name = "Line19"
        Me.Line19.X1 = 213
        Me.Line19.X2 = 213
        Me.Line19.Y1 = 14
        Me.Line19.Y2 = 143
        '
        'Line18
        '
        Me.Line18.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line18.Name = "Line18"
        Me.Line18.X1 = 12
        Me.Line18.X2 = 600
        Me.Line18.Y1 = 119
        Me.Line18.Y2 = 119
        '
        'Line17
        '
        Me.Line17.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line17.Name = "Line17"
        Me.Line17.X1 = 12
        Me.Line17.X2 = 600
        Me.Line17.Y1 = 98
        Me.Line17.Y2 = 98
        '
        'Line16
        '
        Me.Line16.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line16.Name = "Line16"
        Me.Line16.X1 = 12
        Me.Line16.X2 = 600
        Me.Line16.Y1 = 77
        Me.Line16.Y2 = 77
        '
        'Line15
        '
        Me.Line15.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line15.Name = "Line15"
        Me.Line15.X1 = 12
        Me.Line15.X2 = 600
        Me.Line15.Y1 = 56
        Me.Line15.Y2 = 56
        '
        'Line14
        '
        Me.Line14.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line14.Name = "Line14"
        Me.Line14.X1 = 12
        Me.Line14.X2 = 600
        Me.Line14.Y1 = 35
        Me.Line14.Y2 = 35
        '
        'Shape2
        '
        Me.Shape2.BackColor = System.Drawing.SystemColors.Window
        Me.Shape2.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Shape2.FillColor = System.Drawing.Color.Black
        Me.Shape2.Location = New System.Drawing.Point(12, 15)
        Me.Shape2.Name = "Shape2"
        Me.Shape2.Size = New System.Drawing.Size(589, 130)
        '
        'ShapeContainer3
        '
        Me.ShapeContainer3.Location = New System.Drawing.Point(0, 12)
        Me.ShapeContainer3.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer3.Name = "ShapeContainer3"
        Me.ShapeContainer3.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.Line1, Me.Line2, Me.Line3, Me.Line4, Me.Line5, Me.Line6, Me.Line7, Me.Line8, Me.Line9, Me.Shape1, Me.Line10, Me.Line11, Me.Line12})
        Me.ShapeContainer3.Size = New System.Drawing.Size(607, 292)
        Me.ShapeContainer3.TabIndex = 113
        Me.ShapeContainer3.TabStop = False
        '
        'Line1
        '
        Me.Line1.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line1.Name = "Line1"
        Me.Line1.X1 = 9
        Me.Line1.X2 = 600
        Me.Line1.Y1 = 47
        Me.Line1.Y2 = 47
        '
        'Line2
        '
        Me.Line2.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line2.Name = "Line2"
        Me.Line2.X1 = 9
        Me.Line2.X2 = 600
        Me.Line2.Y1 = 71
        Me.Line2.Y2 = 71
        '
        'Line3
        '
        Me.Line3.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line3.Name = "Line3"
        Me.Line3.X1 = 9
        Me.Line3.X2 = 600
        Me.Line3.Y1 = 98
        Me.Line3.Y2 = 98
        '
        'Line4
        '
        Me.Line4.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line4.Name = "Line4"
        Me.Line4.X1 = 9
        Me.Line4.X2 = 600
        Me.Line4.Y1 = 128
        Me.Line4.Y2 = 128
        '
        'Line5
        '
        Me.Line5.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line5.Name = "Line5"
        Me.Line5.X1 = 9
        Me.Line5.X2 = 600
        Me.Line5.Y1 = 155
        Me.Line5.Y2 = 155
        '
        'Line6
        '
        Me.Line6.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line6.Name = "Line6"
        Me.Line6.X1 = 9
        Me.Line6.X2 = 600
        Me.Line6.Y1 = 182
        Me.Line6.Y2 = 182
        '
        'Line7
        '
        Me.Line7.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line7.Name = "Line7"
        Me.Line7.X1 = 9
        Me.Line7.X2 = 600
        Me.Line7.Y1 = 233
        Me.Line7.Y2 = 233
        '
        'Line8
        '
        Me.Line8.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line8.Name = "Line8"
        Me.Line8.X1 = 600
        Me.Line8.X2 = 9
        Me.Line8.Y1 = 209
        Me.Line8.Y2 = 209
        '
        'Line9
        '
        Me.Line9.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line9.Name = "Line9"
        Me.Line9.X1 = 600
        Me.Line9.X2 = 9
        Me.Line9.Y1 = 257
        Me.Line9.Y2 = 257
        '
        'Shape1
        '
        Me.Shape1.BackColor = System.Drawing.SystemColors.Window
        Me.Shape1.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Shape1.FillColor = System.Drawing.Color.Black
        Me.Shape1.Location = New System.Drawing.Point(9, 17)
        Me.Shape1.Name = "Shape1"
        Me.Shape1.Size = New System.Drawing.Size(592, 268)
        '
        'Line10
        '
        Me.Line10.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line10.Name = "Line10"
        Me.Line10.X1 = 96
        Me.Line10.X2 = 96
        Me.Line10.Y1 = 17
        Me.Line10.Y2 = 284
        '
        'Line11
        '
        Me.Line11.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line11.Name = "Line11"
        Me.Line11.X1 = 189
        Me.Line11.X2 = 189
        Me.Line11.Y1 = 17
        Me.Line11.Y2 = 284
        '
        'Line12
        '
        Me.Line12.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line12.Name = "Line12"
        Me.Line12.X1 = 249
        Me.Line12.X2 = 249
        Me.Line12.Y1 = 17
        Me.Line12.Y2 = 284
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.Line13})
        Me.ShapeContainer1.Size = New System.Drawing.Size(983, 562)
        Me.ShapeContainer1.TabIndex = 131
        Me.ShapeContainer1.TabStop = False
        '
        'Line13
        '
        Me.Line13.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line13.BorderWidth = 2
        Me.Line13.Name = "Line13"
        Me.Line13.X1 = 0
        Me.Line13.X2 = 624
        Me.Line13.Y1 = 387
        Me.Line13.Y2 = 387
        '
        'Frame4
        '
        Me.Frame4.BackColor = System.Drawing.Color.DodgerBlue
        Me.Frame4.Controls.Add(Me.Check2)
        Me.Frame4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame4.Location = New System.Drawing.Point(722, 4)
        Me.Frame4.Name = "Frame4"
        Me.Frame4.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame4.Size = New System.Drawing.Size(119, 33)
        Me.Frame4.TabIndex = 118
        Me.Frame4.TabStop = False
        Me.Frame4.Text = "メッシュ"
        '
        'Check2
        '
        Me.Check2.BackColor = System.Drawing.SystemColors.Highlight
        Me.Check2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check2.Location = New System.Drawing.Point(8, 14)
        Me.Check2.Name = "Check2"
        Me.Check2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check2.Size = New System.Drawing.Size(105, 16)
        Me.Check2.TabIndex = 119
        Me.Check2.Text = "メッシュＯＮ"
        Me.Check2.UseVisualStyleBackColor = False
        '
        'Command3
        '
        Me.Command3.BackColor = System.Drawing.SystemColors.Control
        Me.Command3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command3.Location = New System.Drawing.Point(628, 10)
        Me.Command3.Name = "Command3"
        Me.Command3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command3.Size = New System.Drawing.Size(83, 27)
        Me.Command3.TabIndex = 116
        Me.Command3.Text = "印刷プレビュ"
        Me.Command3.UseVisualStyleBackColor = False
        '
        'Frame3
        '
        Me.Frame3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Frame3.Controls.Add(Me.Text1)
        Me.Frame3.Controls.Add(Me.Text2)
        Me.Frame3.Controls.Add(Me.Text3)
        Me.Frame3.Controls.Add(Me.Text4)
        Me.Frame3.Controls.Add(Me.Text5)
        Me.Frame3.Controls.Add(Me.Text6)
        Me.Frame3.Controls.Add(Me.Text7)
        Me.Frame3.Controls.Add(Me.Text8)
        Me.Frame3.Controls.Add(Me.Text9)
        Me.Frame3.Controls.Add(Me.Text10)
        Me.Frame3.Controls.Add(Me.Text11)
        Me.Frame3.Controls.Add(Me.Text12)
        Me.Frame3.Controls.Add(Me.Text13)
        Me.Frame3.Controls.Add(Me.Text14)
        Me.Frame3.Controls.Add(Me.Text15)
        Me.Frame3.Controls.Add(Me.Text16)
        Me.Frame3.Controls.Add(Me.Text17)
        Me.Frame3.Controls.Add(Me.Text18)
        Me.Frame3.Controls.Add(Me.Text19)
        Me.Frame3.Controls.Add(Me.Text20)
        Me.Frame3.Controls.Add(Me.Text21)
        Me.Frame3.Controls.Add(Me.Text22)
        Me.Frame3.Controls.Add(Me.Text23)
        Me.Frame3.Controls.Add(Me.Text24)
        Me.Frame3.Controls.Add(Me.Text25)
        Me.Frame3.Controls.Add(Me.Text26)
        Me.Frame3.Controls.Add(Me.Text27)
        Me.Frame3.Controls.Add(Me.Text28)
        Me.Frame3.Controls.Add(Me.Text29)
        Me.Frame3.Controls.Add(Me.Text30)
        Me.Frame3.Controls.Add(Me.Text31)
        Me.Frame3.Controls.Add(Me.Text32)
        Me.Frame3.Controls.Add(Me.Text33)
        Me.Frame3.Controls.Add(Me.Text34)
        Me.Frame3.Controls.Add(Me.Text35)
        Me.Frame3.Controls.Add(Me.Text36)
        Me.Frame3.Controls.Add(Me.Text37)
        Me.Frame3.Controls.Add(Me.Text38)
        Me.Frame3.Controls.Add(Me.Text39)
        Me.Frame3.Controls.Add(Me.Text40)
        Me.Frame3.Controls.Add(Me.Label1)
        Me.Frame3.Controls.Add(Me.Label2)
        Me.Frame3.Controls.Add(Me.Label3)
        Me.Frame3.Controls.Add(Me.Label4)
        Me.Frame3.Controls.Add(Me.Label5)
        Me.Frame3.Controls.Add(Me.Label6)
        Me.Frame3.Controls.Add(Me.Label7)
        Me.Frame3.Controls.Add(Me.Label8)
        Me.Frame3.Controls.Add(Me.Label9)
        Me.Frame3.Controls.Add(Me.Label10)
        Me.Frame3.Controls.Add(Me.Label11)
        Me.Frame3.Controls.Add(Me.ShapeContainer3)
        Me.Frame3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame3.Location = New System.Drawing.Point(9, 6)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame3.Size = New System.Drawing.Size(607, 304)
        Me.Frame3.TabIndex = 61
        Me.Frame3.TabStop = False
        Me.Frame3.Text = "自局の印刷情報"
        '
        'Text1
        '
        Me.Text1.AcceptsReturn = True
        Me.Text1.BackColor = System.Drawing.SystemColors.Window
        Me.Text1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.Location = New System.Drawing.Point(258, 36)
        Me.Text1.MaxLength = 0
        Me.Text1.Name = "Text1"
        Me.Text1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text1.Size = New System.Drawing.Size(109, 19)
        Me.Text1.TabIndex = 101
        '
        'Text2
        '
        Me.Text2.AcceptsReturn = True
        Me.Text2.BackColor = System.Drawing.SystemColors.Window
        Me.Text2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text2.Location = New System.Drawing.Point(258, 63)
        Me.Text2.MaxLength = 0
        Me.Text2.Name = "Text2"
        Me.Text2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text2.Size = New System.Drawing.Size(109, 19)
        Me.Text2.TabIndex = 100
        '
        'Text3
        '
        Me.Text3.AcceptsReturn = True
        Me.Text3.BackColor = System.Drawing.SystemColors.Window
        Me.Text3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text3.Location = New System.Drawing.Point(258, 87)
        Me.Text3.MaxLength = 0
        Me.Text3.Name = "Text3"
        Me.Text3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text3.Size = New System.Drawing.Size(331, 19)
        Me.Text3.TabIndex = 99
        '
        'Text4
        '
        Me.Text4.AcceptsReturn = True
        Me.Text4.BackColor = System.Drawing.SystemColors.Window
        Me.Text4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text4.Location = New System.Drawing.Point(258, 114)
        Me.Text4.MaxLength = 0
        Me.Text4.Name = "Text4"
        Me.Text4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text4.Size = New System.Drawing.Size(331, 19)
        Me.Text4.TabIndex = 98
        '
        'Text5
        '
        Me.Text5.AcceptsReturn = True
        Me.Text5.BackColor = System.Drawing.SystemColors.Window
        Me.Text5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text5.Location = New System.Drawing.Point(258, 144)
        Me.Text5.MaxLength = 0
        Me.Text5.Name = "Text5"
        Me.Text5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text5.Size = New System.Drawing.Size(112, 19)
        Me.Text5.TabIndex = 97
        '
        'Text6
        '
        Me.Text6.AcceptsReturn = True
        Me.Text6.BackColor = System.Drawing.SystemColors.Window
        Me.Text6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text6.Location = New System.Drawing.Point(258, 174)
        Me.Text6.MaxLength = 0
        Me.Text6.Name = "Text6"
        Me.Text6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text6.Size = New System.Drawing.Size(331, 19)
        Me.Text6.TabIndex = 96
        '
        'Text7
        '
        Me.Text7.AcceptsReturn = True
        Me.Text7.BackColor = System.Drawing.SystemColors.Window
        Me.Text7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text7.Location = New System.Drawing.Point(258, 201)
        Me.Text7.MaxLength = 0
        Me.Text7.Name = "Text7"
        Me.Text7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text7.Size = New System.Drawing.Size(331, 19)
        Me.Text7.TabIndex = 95
        '
        'Text8
        '
        Me.Text8.AcceptsReturn = True
        Me.Text8.BackColor = System.Drawing.SystemColors.Window
        Me.Text8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text8.Location = New System.Drawing.Point(258, 225)
        Me.Text8.MaxLength = 0
        Me.Text8.Name = "Text8"
        Me.Text8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text8.Size = New System.Drawing.Size(331, 19)
        Me.Text8.TabIndex = 94
        '
        'Text9
        '
        Me.Text9.AcceptsReturn = True
        Me.Text9.BackColor = System.Drawing.SystemColors.Window
        Me.Text9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text9.Location = New System.Drawing.Point(258, 249)
        Me.Text9.MaxLength = 0
        Me.Text9.Name = "Text9"
        Me.Text9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text9.Size = New System.Drawing.Size(331, 19)
        Me.Text9.TabIndex = 93
        '
        'Text10
        '
        Me.Text10.AcceptsReturn = True
        Me.Text10.BackColor = System.Drawing.SystemColors.Window
        Me.Text10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text10.Location = New System.Drawing.Point(258, 273)
        Me.Text10.MaxLength = 0
        Me.Text10.Name = "Text10"
        Me.Text10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text10.Size = New System.Drawing.Size(331, 19)
        Me.Text10.TabIndex = 92
        '
        'Text11
        '
        Me.Text11.AcceptsReturn = True
        Me.Text11.BackColor = System.Drawing.SystemColors.Window
        Me.Text11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text11.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text11.Location = New System.Drawing.Point(105, 36)
        Me.Text11.MaxLength = 0
        Me.Text11.Name = "Text11"
        Me.Text11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text11.Size = New System.Drawing.Size(37, 19)
        Me.Text11.TabIndex = 91
        '
        'Text12
        '
        Me.Text12.AcceptsReturn = True
        Me.Text12.BackColor = System.Drawing.SystemColors.Window
        Me.Text12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text12.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text12.Location = New System.Drawing.Point(150, 36)
        Me.Text12.MaxLength = 0
        Me.Text12.Name = "Text12"
        Me.Text12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text12.Size = New System.Drawing.Size(34, 19)
        Me.Text12.TabIndex = 90
        '
        'Text13
        '
        Me.Text13.AcceptsReturn = True
        Me.Text13.BackColor = System.Drawing.SystemColors.Window
        Me.Text13.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text13.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text13.Location = New System.Drawing.Point(195, 36)
        Me.Text13.MaxLength = 0
        Me.Text13.Name = "Text13"
        Me.Text13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text13.Size = New System.Drawing.Size(37, 19)
        Me.Text13.TabIndex = 89
        '
        'Text14
        '
        Me.Text14.AcceptsReturn = True
        Me.Text14.BackColor = System.Drawing.SystemColors.Window
        Me.Text14.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text14.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text14.Location = New System.Drawing.Point(105, 63)
        Me.Text14.MaxLength = 0
        Me.Text14.Name = "Text14"
        Me.Text14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text14.Size = New System.Drawing.Size(37, 19)
        Me.Text14.TabIndex = 88
        '
        'Text15
        '
        Me.Text15.AcceptsReturn = True
        Me.Text15.BackColor = System.Drawing.SystemColors.Window
        Me.Text15.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text15.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text15.Location = New System.Drawing.Point(150, 63)
        Me.Text15.MaxLength = 0
        Me.Text15.Name = "Text15"
        Me.Text15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text15.Size = New System.Drawing.Size(37, 19)
        Me.Text15.TabIndex = 87
        '
        'Text16
        '
        Me.Text16.AcceptsReturn = True
        Me.Text16.BackColor = System.Drawing.SystemColors.Window
        Me.Text16.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text16.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text16.Location = New System.Drawing.Point(195, 63)
        Me.Text16.MaxLength = 0
        Me.Text16.Name = "Text16"
        Me.Text16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text16.Size = New System.Drawing.Size(37, 19)
        Me.Text16.TabIndex = 86
        '
        'Text17
        '
        Me.Text17.AcceptsReturn = True
        Me.Text17.BackColor = System.Drawing.SystemColors.Window
        Me.Text17.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text17.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text17.Location = New System.Drawing.Point(105, 87)
        Me.Text17.MaxLength = 0
        Me.Text17.Name = "Text17"
        Me.Text17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text17.Size = New System.Drawing.Size(37, 19)
        Me.Text17.TabIndex = 85
        '
        'Text18
        '
        Me.Text18.AcceptsReturn = True
        Me.Text18.BackColor = System.Drawing.SystemColors.Window
        Me.Text18.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text18.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text18.Location = New System.Drawing.Point(150, 87)
        Me.Text18.MaxLength = 0
        Me.Text18.Name = "Text18"
        Me.Text18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text18.Size = New System.Drawing.Size(37, 19)
        Me.Text18.TabIndex = 84
        '
        'Text19
        '
        Me.Text19.AcceptsReturn = True
        Me.Text19.BackColor = System.Drawing.SystemColors.Window
        Me.Text19.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text19.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text19.Location = New System.Drawing.Point(195, 87)
        Me.Text19.MaxLength = 0
        Me.Text19.Name = "Text19"
        Me.Text19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text19.Size = New System.Drawing.Size(37, 19)
        Me.Text19.TabIndex = 83
        '
        'Text20
        '
        Me.Text20.AcceptsReturn = True
        Me.Text20.BackColor = System.Drawing.SystemColors.Window
        Me.Text20.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text20.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text20.Location = New System.Drawing.Point(105, 117)
        Me.Text20.MaxLength = 0
        Me.Text20.Name = "Text20"
        Me.Text20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text20.Size = New System.Drawing.Size(37, 19)
        Me.Text20.TabIndex = 82
        '
        'Text21
        '
        Me.Text21.AcceptsReturn = True
        Me.Text21.BackColor = System.Drawing.SystemColors.Window
        Me.Text21.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text21.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text21.Location = New System.Drawing.Point(150, 117)
        Me.Text21.MaxLength = 0
        Me.Text21.Name = "Text21"
        Me.Text21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text21.Size = New System.Drawing.Size(37, 19)
        Me.Text21.TabIndex = 81
        '
        'Text22
        '
        Me.Text22.AcceptsReturn = True
        Me.Text22.BackColor = System.Drawing.SystemColors.Window
        Me.Text22.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text22.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text22.Location = New System.Drawing.Point(195, 117)
        Me.Text22.MaxLength = 0
        Me.Text22.Name = "Text22"
        Me.Text22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text22.Size = New System.Drawing.Size(37, 19)
        Me.Text22.TabIndex = 80
        '
        'Text23
        '
        Me.Text23.AcceptsReturn = True
        Me.Text23.BackColor = System.Drawing.SystemColors.Window
        Me.Text23.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text23.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text23.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text23.Location = New System.Drawing.Point(105, 144)
        Me.Text23.MaxLength = 0
        Me.Text23.Name = "Text23"
        Me.Text23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text23.Size = New System.Drawing.Size(37, 19)
        Me.Text23.TabIndex = 79
        '
        'Text24
        '
        Me.Text24.AcceptsReturn = True
        Me.Text24.BackColor = System.Drawing.SystemColors.Window
        Me.Text24.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text24.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text24.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text24.Location = New System.Drawing.Point(150, 144)
        Me.Text24.MaxLength = 0
        Me.Text24.Name = "Text24"
        Me.Text24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text24.Size = New System.Drawing.Size(37, 19)
        Me.Text24.TabIndex = 78
        '
        'Text25
        '
        Me.Text25.AcceptsReturn = True
        Me.Text25.BackColor = System.Drawing.SystemColors.Window
        Me.Text25.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text25.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text25.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text25.Location = New System.Drawing.Point(195, 144)
        Me.Text25.MaxLength = 0
        Me.Text25.Name = "Text25"
        Me.Text25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text25.Size = New System.Drawing.Size(37, 19)
        Me.Text25.TabIndex = 77
        '
        'Text26
        '
        Me.Text26.AcceptsReturn = True
        Me.Text26.BackColor = System.Drawing.SystemColors.Window
        Me.Text26.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text26.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text26.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text26.Location = New System.Drawing.Point(105, 171)
        Me.Text26.MaxLength = 0
        Me.Text26.Name = "Text26"
        Me.Text26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text26.Size = New System.Drawing.Size(37, 19)
        Me.Text26.TabIndex = 76
        '
        'Text27
        '
        Me.Text27.AcceptsReturn = True
        Me.Text27.BackColor = System.Drawing.SystemColors.Window
        Me.Text27.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text27.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text27.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text27.Location = New System.Drawing.Point(150, 171)
        Me.Text27.MaxLength = 0
        Me.Text27.Name = "Text27"
        Me.Text27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text27.Size = New System.Drawing.Size(37, 19)
        Me.Text27.TabIndex = 75
        '
        'Text28
        '
        Me.Text28.AcceptsReturn = True
        Me.Text28.BackColor = System.Drawing.SystemColors.Window
        Me.Text28.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text28.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text28.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text28.Location = New System.Drawing.Point(195, 171)
        Me.Text28.MaxLength = 0
        Me.Text28.Name = "Text28"
        Me.Text28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text28.Size = New System.Drawing.Size(37, 19)
        Me.Text28.TabIndex = 74
        '
        'Text29
        '
        Me.Text29.AcceptsReturn = True
        Me.Text29.BackColor = System.Drawing.SystemColors.Window
        Me.Text29.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text29.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text29.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text29.Location = New System.Drawing.Point(105, 198)
        Me.Text29.MaxLength = 0
        Me.Text29.Name = "Text29"
        Me.Text29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text29.Size = New System.Drawing.Size(37, 19)
        Me.Text29.TabIndex = 73
        '
        'Text30
        '
        Me.Text30.AcceptsReturn = True
        Me.Text30.BackColor = System.Drawing.SystemColors.Window
        Me.Text30.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text30.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text30.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text30.Location = New System.Drawing.Point(150, 198)
        Me.Text30.MaxLength = 0
        Me.Text30.Name = "Text30"
        Me.Text30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text30.Size = New System.Drawing.Size(37, 19)
        Me.Text30.TabIndex = 72
        '
        'Text31
        '
        Me.Text31.AcceptsReturn = True
        Me.Text31.BackColor = System.Drawing.SystemColors.Window
        Me.Text31.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text31.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text31.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text31.Location = New System.Drawing.Point(195, 198)
        Me.Text31.MaxLength = 0
        Me.Text31.Name = "Text31"
        Me.Text31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text31.Size = New System.Drawing.Size(37, 19)
        Me.Text31.TabIndex = 71
        '
        'Text32
        '
        Me.Text32.AcceptsReturn = True
        Me.Text32.BackColor = System.Drawing.SystemColors.Window
        Me.Text32.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text32.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text32.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text32.Location = New System.Drawing.Point(105, 225)
        Me.Text32.MaxLength = 0
        Me.Text32.Name = "Text32"
        Me.Text32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text32.Size = New System.Drawing.Size(37, 19)
        Me.Text32.TabIndex = 70
        '
        'Text33
        '
        Me.Text33.AcceptsReturn = True
        Me.Text33.BackColor = System.Drawing.SystemColors.Window
        Me.Text33.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text33.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text33.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text33.Location = New System.Drawing.Point(150, 225)
        Me.Text33.MaxLength = 0
        Me.Text33.Name = "Text33"
        Me.Text33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text33.Size = New System.Drawing.Size(37, 19)
        Me.Text33.TabIndex = 69
        '
        'Text34
        '
        Me.Text34.AcceptsReturn = True
        Me.Text34.BackColor = System.Drawing.SystemColors.Window
        Me.Text34.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text34.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text34.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text34.Location = New System.Drawing.Point(195, 225)
        Me.Text34.MaxLength = 0
        Me.Text34.Name = "Text34"
        Me.Text34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text34.Size = New System.Drawing.Size(37, 19)
        Me.Text34.TabIndex = 68
        '
        'Text35
        '
        Me.Text35.AcceptsReturn = True
        Me.Text35.BackColor = System.Drawing.SystemColors.Window
        Me.Text35.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text35.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text35.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text35.Location = New System.Drawing.Point(105, 249)
        Me.Text35.MaxLength = 0
        Me.Text35.Name = "Text35"
        Me.Text35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text35.Size = New System.Drawing.Size(37, 19)
        Me.Text35.TabIndex = 67
        '
        'Text36
        '
        Me.Text36.AcceptsReturn = True
        Me.Text36.BackColor = System.Drawing.SystemColors.Window
        Me.Text36.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text36.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text36.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text36.Location = New System.Drawing.Point(147, 249)
        Me.Text36.MaxLength = 0
        Me.Text36.Name = "Text36"
        Me.Text36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text36.Size = New System.Drawing.Size(37, 19)
        Me.Text36.TabIndex = 66
        '
        'Text37
        '
        Me.Text37.AcceptsReturn = True
        Me.Text37.BackColor = System.Drawing.SystemColors.Window
        Me.Text37.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text37.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text37.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text37.Location = New System.Drawing.Point(195, 249)
        Me.Text37.MaxLength = 0
        Me.Text37.Name = "Text37"
        Me.Text37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text37.Size = New System.Drawing.Size(37, 19)
        Me.Text37.TabIndex = 65
        '
        'Text38
        '
        Me.Text38.AcceptsReturn = True
        Me.Text38.BackColor = System.Drawing.SystemColors.Window
        Me.Text38.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text38.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text38.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text38.Location = New System.Drawing.Point(105, 273)
        Me.Text38.MaxLength = 0
        Me.Text38.Name = "Text38"
        Me.Text38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text38.Size = New System.Drawing.Size(37, 19)
        Me.Text38.TabIndex = 64
        '
        'Text39
        '
        Me.Text39.AcceptsReturn = True
        Me.Text39.BackColor = System.Drawing.SystemColors.Window
        Me.Text39.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text39.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text39.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text39.Location = New System.Drawing.Point(147, 273)
        Me.Text39.MaxLength = 0
        Me.Text39.Name = "Text39"
        Me.Text39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text39.Size = New System.Drawing.Size(37, 19)
        Me.Text39.TabIndex = 63
        '
        'Text40
        '
        Me.Text40.AcceptsReturn = True
        Me.Text40.BackColor = System.Drawing.SystemColors.Window
        Me.Text40.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text40.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text40.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text40.Location = New System.Drawing.Point(195, 273)
        Me.Text40.MaxLength = 0
        Me.Text40.Name = "Text40"
        Me.Text40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text40.Size = New System.Drawing.Size(37, 19)
        Me.Text40.TabIndex = 62
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(15, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(76, 19)
        Me.Label1.TabIndex = 112
        Me.Label1.Text = "コールサイン"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(18, 90)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(46, 16)
        Me.Label2.TabIndex = 111
        Me.Label2.Text = "住所１"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(18, 114)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(49, 16)
        Me.Label3.TabIndex = 110
        Me.Label3.Text = "住所２"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(18, 144)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(46, 19)
        Me.Label4.TabIndex = 109
        Me.Label4.Text = "名前"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(18, 66)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(60, 16)
        Me.Label5.TabIndex = 108
        Me.Label5.Text = "郵便番号"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(18, 174)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(46, 16)
        Me.Label6.TabIndex = 107
        Me.Label6.Text = "ＲＩＧ"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(15, 201)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(52, 13)
        Me.Label7.TabIndex = 106
        Me.Label7.Text = "アンテナ１"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(18, 252)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(55, 13)
        Me.Label8.TabIndex = 105
        Me.Label8.Text = "ＲＭＫＳ１"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(15, 225)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(52, 13)
        Me.Label9.TabIndex = 104
        Me.Label9.Text = "アンテナ２"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(18, 273)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(52, 13)
        Me.Label10.TabIndex = 103
        Me.Label10.Text = "ＲＭＫＳ２"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(117, 12)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(439, 16)
        Me.Label11.TabIndex = 102
        Me.Label11.Text = "行　　カラム  　ポイント     　　　　   印刷情報"
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Frame2.Controls.Add(Me.Text83)
        Me.Frame2.Controls.Add(Me.Text82)
        Me.Frame2.Controls.Add(Me.Text81)
        Me.Frame2.Controls.Add(Me.Text59)
        Me.Frame2.Controls.Add(Me.Text69)
        Me.Frame2.Controls.Add(Me.Text79)
        Me.Frame2.Controls.Add(Me.Text78)
        Me.Frame2.Controls.Add(Me.Text77)
        Me.Frame2.Controls.Add(Me.Text76)
        Me.Frame2.Controls.Add(Me.Text75)
        Me.Frame2.Controls.Add(Me.Text74)
        Me.Frame2.Controls.Add(Me.Text73)
        Me.Frame2.Controls.Add(Me.Text72)
        Me.Frame2.Controls.Add(Me.Text71)
        Me.Frame2.Controls.Add(Me.Text70)
        Me.Frame2.Controls.Add(Me.Text68)
        Me.Frame2.Controls.Add(Me.Text67)
        Me.Frame2.Controls.Add(Me.Text66)
        Me.Frame2.Controls.Add(Me.Text65)
        Me.Frame2.Controls.Add(Me.Text64)
        Me.Frame2.Controls.Add(Me.Text63)
        Me.Frame2.Controls.Add(Me.Text62)
        Me.Frame2.Controls.Add(Me.Text61)
        Me.Frame2.Controls.Add(Me.Text60)
        Me.Frame2.Controls.Add(Me.Text58)
        Me.Frame2.Controls.Add(Me.Text57)
        Me.Frame2.Controls.Add(Me.Text56)
        Me.Frame2.Controls.Add(Me.Text55)
        Me.Frame2.Controls.Add(Me.Text54)
        Me.Frame2.Controls.Add(Me.Text53)
        Me.Frame2.Controls.Add(Me.Text52)
        Me.Frame2.Controls.Add(Me.Text51)
        Me.Frame2.Controls.Add(Me.Text50)
        Me.Frame2.Controls.Add(Me.Text49)
        Me.Frame2.Controls.Add(Me.Text48)
        Me.Frame2.Controls.Add(Me.Text47)
        Me.Frame2.Controls.Add(Me.Text46)
        Me.Frame2.Controls.Add(Me.Text45)
        Me.Frame2.Controls.Add(Me.Text44)
        Me.Frame2.Controls.Add(Me.Text43)
        Me.Frame2.Controls.Add(Me.Text42)
        Me.Frame2.Controls.Add(Me.Text41)
        Me.Frame2.Controls.Add(Me.Label30)
        Me.Frame2.Controls.Add(Me.Label27)
        Me.Frame2.Controls.Add(Me.Label26)
        Me.Frame2.Controls.Add(Me.Label25)
        Me.Frame2.Controls.Add(Me.Label24)
        Me.Frame2.Controls.Add(Me.Label23)
        Me.Frame2.Controls.Add(Me.Label22)
        Me.Frame2.Controls.Add(Me.Label21)
        Me.Frame2.Controls.Add(Me.Label20)
        Me.Frame2.Controls.Add(Me.Label19)
        Me.Frame2.Controls.Add(Me.Label18)
        Me.Frame2.Controls.Add(Me.Label17)
        Me.Frame2.Controls.Add(Me.Label16)
        Me.Frame2.Controls.Add(Me.Label15)
        Me.Frame2.Controls.Add(Me.Label14)
        Me.Frame2.Controls.Add(Me.Label13)
        Me.Frame2.Controls.Add(Me.Label12)
        Me.Frame2.Controls.Add(Me.ShapeContainer4)
        Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame2.Location = New System.Drawing.Point(9, 393)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(607, 163)
        Me.Frame2.TabIndex = 5
        Me.Frame2.TabStop = False
        Me.Frame2.Text = "相手局の交信記録印刷位置の設定"
        '
        'Text83
        '
        Me.Text83.AcceptsReturn = True
        Me.Text83.BackColor = System.Drawing.SystemColors.Window
        Me.Text83.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text83.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text83.Location = New System.Drawing.Point(563, 135)
        Me.Text83.MaxLength = 0
        Me.Text83.Name = "Text83"
        Me.Text83.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text83.Size = New System.Drawing.Size(35, 19)
        Me.Text83.TabIndex = 136
        '
        'Text82
        '
        Me.Text82.AcceptsReturn = True
        Me.Text82.BackColor = System.Drawing.SystemColors.Window
        Me.Text82.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text82.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text82.Location = New System.Drawing.Point(522, 134)
        Me.Text82.MaxLength = 0
        Me.Text82.Name = "Text82"
        Me.Text82.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text82.Size = New System.Drawing.Size(37, 19)
        Me.Text82.TabIndex = 135
        '
        'Text81
        '
        Me.Text81.AcceptsReturn = True
        Me.Text81.BackColor = System.Drawing.SystemColors.Window
        Me.Text81.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text81.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text81.Location = New System.Drawing.Point(484, 134)
        Me.Text81.MaxLength = 0
        Me.Text81.Name = "Text81"
        Me.Text81.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text81.Size = New System.Drawing.Size(35, 19)
        Me.Text81.TabIndex = 134
        '
        'Text59
        '
        Me.Text59.AcceptsReturn = True
        Me.Text59.BackColor = System.Drawing.SystemColors.Window
        Me.Text59.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text59.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text59.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text59.Location = New System.Drawing.Point(297, 28)
        Me.Text59.MaxLength = 0
        Me.Text59.Name = "Text59"
        Me.Text59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text59.Size = New System.Drawing.Size(43, 19)
        Me.Text59.TabIndex = 60
        '
        'Text69
        '
        Me.Text69.AcceptsReturn = True
        Me.Text69.BackColor = System.Drawing.SystemColors.Window
        Me.Text69.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text69.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text69.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text69.Location = New System.Drawing.Point(343, 90)
        Me.Text69.MaxLength = 0
        Me.Text69.Name = "Text69"
        Me.Text69.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text69.Size = New System.Drawing.Size(37, 19)
        Me.Text69.TabIndex = 56
        '
        'Text79
        '
        Me.Text79.AcceptsReturn = True
        Me.Text79.BackColor = System.Drawing.SystemColors.Window
        Me.Text79.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text79.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text79.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text79.Location = New System.Drawing.Point(563, 28)
        Me.Text79.MaxLength = 0
        Me.Text79.Name = "Text79"
        Me.Text79.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text79.Size = New System.Drawing.Size(34, 19)
        Me.Text79.TabIndex = 55
        '
        'Text78
        '
        Me.Text78.AcceptsReturn = True
        Me.Text78.BackColor = System.Drawing.SystemColors.Window
        Me.Text78.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text78.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text78.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text78.Location = New System.Drawing.Point(519, 28)
        Me.Text78.MaxLength = 0
        Me.Text78.Name = "Text78"
        Me.Text78.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text78.Size = New System.Drawing.Size(37, 19)
        Me.Text78.TabIndex = 54
        '
        'Text77
        '
        Me.Text77.AcceptsReturn = True
        Me.Text77.BackColor = System.Drawing.SystemColors.Window
        Me.Text77.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text77.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text77.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text77.Location = New System.Drawing.Point(483, 28)
        Me.Text77.MaxLength = 0
        Me.Text77.Name = "Text77"
        Me.Text77.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text77.Size = New System.Drawing.Size(34, 19)
        Me.Text77.TabIndex = 52
        '
        'Text76
        '
        Me.Text76.AcceptsReturn = True
        Me.Text76.BackColor = System.Drawing.SystemColors.Window
        Me.Text76.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text76.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text76.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text76.Location = New System.Drawing.Point(383, 134)
        Me.Text76.MaxLength = 0
        Me.Text76.Name = "Text76"
        Me.Text76.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text76.Size = New System.Drawing.Size(37, 19)
        Me.Text76.TabIndex = 51
        '
        'Text75
        '
        Me.Text75.AcceptsReturn = True
        Me.Text75.BackColor = System.Drawing.SystemColors.Window
        Me.Text75.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text75.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text75.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text75.Location = New System.Drawing.Point(342, 134)
        Me.Text75.MaxLength = 0
        Me.Text75.Name = "Text75"
        Me.Text75.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text75.Size = New System.Drawing.Size(37, 19)
        Me.Text75.TabIndex = 50
        '
        'Text74
        '
        Me.Text74.AcceptsReturn = True
        Me.Text74.BackColor = System.Drawing.SystemColors.Window
        Me.Text74.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text74.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text74.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text74.Location = New System.Drawing.Point(297, 134)
        Me.Text74.MaxLength = 0
        Me.Text74.Name = "Text74"
        Me.Text74.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text74.Size = New System.Drawing.Size(43, 19)
        Me.Text74.TabIndex = 49
        '
        'Text73
        '
        Me.Text73.AcceptsReturn = True
        Me.Text73.BackColor = System.Drawing.SystemColors.Window
        Me.Text73.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text73.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text73.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text73.Location = New System.Drawing.Point(384, 111)
        Me.Text73.MaxLength = 0
        Me.Text73.Name = "Text73"
        Me.Text73.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text73.Size = New System.Drawing.Size(37, 19)
        Me.Text73.TabIndex = 48
        '
        'Text72
        '
        Me.Text72.AcceptsReturn = True
        Me.Text72.BackColor = System.Drawing.SystemColors.Window
        Me.Text72.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text72.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text72.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text72.Location = New System.Drawing.Point(342, 111)
        Me.Text72.MaxLength = 0
        Me.Text72.Name = "Text72"
        Me.Text72.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text72.Size = New System.Drawing.Size(37, 19)
        Me.Text72.TabIndex = 47
        '
        'Text71
        '
        Me.Text71.AcceptsReturn = True
        Me.Text71.BackColor = System.Drawing.SystemColors.Window
        Me.Text71.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text71.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text71.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text71.Location = New System.Drawing.Point(297, 112)
        Me.Text71.MaxLength = 0
        Me.Text71.Name = "Text71"
        Me.Text71.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text71.Size = New System.Drawing.Size(43, 19)
        Me.Text71.TabIndex = 46
        '
        'Text70
        '
        Me.Text70.AcceptsReturn = True
        Me.Text70.BackColor = System.Drawing.SystemColors.Window
        Me.Text70.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text70.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text70.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text70.Location = New System.Drawing.Point(384, 91)
        Me.Text70.MaxLength = 0
        Me.Text70.Name = "Text70"
        Me.Text70.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text70.Size = New System.Drawing.Size(37, 19)
        Me.Text70.TabIndex = 45
        '
        'Text68
        '
        Me.Text68.AcceptsReturn = True
        Me.Text68.BackColor = System.Drawing.SystemColors.Window
        Me.Text68.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text68.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text68.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text68.Location = New System.Drawing.Point(297, 91)
        Me.Text68.MaxLength = 0
        Me.Text68.Name = "Text68"
        Me.Text68.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text68.Size = New System.Drawing.Size(43, 19)
        Me.Text68.TabIndex = 44
        '
        'Text67
        '
        Me.Text67.AcceptsReturn = True
        Me.Text67.BackColor = System.Drawing.SystemColors.Window
        Me.Text67.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text67.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text67.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text67.Location = New System.Drawing.Point(385, 70)
        Me.Text67.MaxLength = 0
        Me.Text67.Name = "Text67"
        Me.Text67.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text67.Size = New System.Drawing.Size(34, 19)
        Me.Text67.TabIndex = 43
        '
        'Text66
        '
        Me.Text66.AcceptsReturn = True
        Me.Text66.BackColor = System.Drawing.SystemColors.Window
        Me.Text66.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text66.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text66.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text66.Location = New System.Drawing.Point(342, 70)
        Me.Text66.MaxLength = 0
        Me.Text66.Name = "Text66"
        Me.Text66.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text66.Size = New System.Drawing.Size(37, 19)
        Me.Text66.TabIndex = 42
        '
        'Text65
        '
        Me.Text65.AcceptsReturn = True
        Me.Text65.BackColor = System.Drawing.SystemColors.Window
        Me.Text65.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text65.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text65.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text65.Location = New System.Drawing.Point(297, 69)
        Me.Text65.MaxLength = 0
        Me.Text65.Name = "Text65"
        Me.Text65.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text65.Size = New System.Drawing.Size(43, 19)
        Me.Text65.TabIndex = 41
        '
        'Text64
        '
        Me.Text64.AcceptsReturn = True
        Me.Text64.BackColor = System.Drawing.SystemColors.Window
        Me.Text64.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text64.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text64.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text64.Location = New System.Drawing.Point(385, 49)
        Me.Text64.MaxLength = 0
        Me.Text64.Name = "Text64"
        Me.Text64.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text64.Size = New System.Drawing.Size(34, 19)
        Me.Text64.TabIndex = 40
        '
        'Text63
        '
        Me.Text63.AcceptsReturn = True
        Me.Text63.BackColor = System.Drawing.SystemColors.Window
        Me.Text63.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text63.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text63.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text63.Location = New System.Drawing.Point(342, 49)
        Me.Text63.MaxLength = 0
        Me.Text63.Name = "Text63"
        Me.Text63.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text63.Size = New System.Drawing.Size(37, 19)
        Me.Text63.TabIndex = 39
        '
        'Text62
        '
        Me.Text62.AcceptsReturn = True
        Me.Text62.BackColor = System.Drawing.SystemColors.Window
        Me.Text62.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text62.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text62.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text62.Location = New System.Drawing.Point(297, 49)
        Me.Text62.MaxLength = 0
        Me.Text62.Name = "Text62"
        Me.Text62.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text62.Size = New System.Drawing.Size(43, 19)
        Me.Text62.TabIndex = 38
        '
        'Text61
        '
        Me.Text61.AcceptsReturn = True
        Me.Text61.BackColor = System.Drawing.SystemColors.Window
        Me.Text61.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text61.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text61.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text61.Location = New System.Drawing.Point(385, 28)
        Me.Text61.MaxLength = 0
        Me.Text61.Name = "Text61"
        Me.Text61.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text61.Size = New System.Drawing.Size(34, 19)
        Me.Text61.TabIndex = 37
        '
        'Text60
        '
        Me.Text60.AcceptsReturn = True
        Me.Text60.BackColor = System.Drawing.SystemColors.Window
        Me.Text60.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text60.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text60.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text60.Location = New System.Drawing.Point(342, 28)
        Me.Text60.MaxLength = 0
        Me.Text60.Name = "Text60"
        Me.Text60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text60.Size = New System.Drawing.Size(37, 19)
        Me.Text60.TabIndex = 36
        '
        'Text58
        '
        Me.Text58.AcceptsReturn = True
        Me.Text58.BackColor = System.Drawing.SystemColors.Window
        Me.Text58.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text58.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text58.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text58.Location = New System.Drawing.Point(178, 134)
        Me.Text58.MaxLength = 0
        Me.Text58.Name = "Text58"
        Me.Text58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text58.Size = New System.Drawing.Size(34, 19)
        Me.Text58.TabIndex = 35
        '
        'Text57
        '
        Me.Text57.AcceptsReturn = True
        Me.Text57.BackColor = System.Drawing.SystemColors.Window
        Me.Text57.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text57.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text57.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text57.Location = New System.Drawing.Point(135, 134)
        Me.Text57.MaxLength = 0
        Me.Text57.Name = "Text57"
        Me.Text57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text57.Size = New System.Drawing.Size(37, 19)
        Me.Text57.TabIndex = 34
        '
        'Text56
        '
        Me.Text56.AcceptsReturn = True
        Me.Text56.BackColor = System.Drawing.SystemColors.Window
        Me.Text56.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text56.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text56.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text56.Location = New System.Drawing.Point(90, 134)
        Me.Text56.MaxLength = 0
        Me.Text56.Name = "Text56"
        Me.Text56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text56.Size = New System.Drawing.Size(43, 19)
        Me.Text56.TabIndex = 33
        '
        'Text55
        '
        Me.Text55.AcceptsReturn = True
        Me.Text55.BackColor = System.Drawing.SystemColors.Window
        Me.Text55.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text55.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text55.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text55.Location = New System.Drawing.Point(177, 111)
        Me.Text55.MaxLength = 0
        Me.Text55.Name = "Text55"
        Me.Text55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text55.Size = New System.Drawing.Size(34, 19)
        Me.Text55.TabIndex = 32
        '
        'Text54
        '
        Me.Text54.AcceptsReturn = True
        Me.Text54.BackColor = System.Drawing.SystemColors.Window
        Me.Text54.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text54.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text54.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text54.Location = New System.Drawing.Point(135, 111)
        Me.Text54.MaxLength = 0
        Me.Text54.Name = "Text54"
        Me.Text54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text54.Size = New System.Drawing.Size(37, 19)
        Me.Text54.TabIndex = 31
        '
        'Text53
        '
        Me.Text53.AcceptsReturn = True
        Me.Text53.BackColor = System.Drawing.SystemColors.Window
        Me.Text53.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text53.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text53.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text53.Location = New System.Drawing.Point(90, 111)
        Me.Text53.MaxLength = 0
        Me.Text53.Name = "Text53"
        Me.Text53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text53.Size = New System.Drawing.Size(40, 19)
        Me.Text53.TabIndex = 30
        '
        'Text52
        '
        Me.Text52.AcceptsReturn = True
        Me.Text52.BackColor = System.Drawing.SystemColors.Window
        Me.Text52.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text52.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text52.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text52.Location = New System.Drawing.Point(178, 91)
        Me.Text52.MaxLength = 0
        Me.Text52.Name = "Text52"
        Me.Text52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text52.Size = New System.Drawing.Size(34, 19)
        Me.Text52.TabIndex = 29
        '
        'Text51
        '
        Me.Text51.AcceptsReturn = True
        Me.Text51.BackColor = System.Drawing.SystemColors.Window
        Me.Text51.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text51.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text51.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text51.Location = New System.Drawing.Point(135, 91)
        Me.Text51.MaxLength = 0
        Me.Text51.Name = "Text51"
        Me.Text51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text51.Size = New System.Drawing.Size(37, 19)
        Me.Text51.TabIndex = 28
        '
        'Text50
        '
        Me.Text50.AcceptsReturn = True
        Me.Text50.BackColor = System.Drawing.SystemColors.Window
        Me.Text50.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text50.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text50.Location = New System.Drawing.Point(90, 90)
        Me.Text50.MaxLength = 0
        Me.Text50.Name = "Text50"
        Me.Text50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text50.Size = New System.Drawing.Size(40, 19)
        Me.Text50.TabIndex = 27
        '
        'Text49
        '
        Me.Text49.AcceptsReturn = True
        Me.Text49.BackColor = System.Drawing.SystemColors.Window
        Me.Text49.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text49.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text49.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text49.Location = New System.Drawing.Point(179, 70)
        Me.Text49.MaxLength = 0
        Me.Text49.Name = "Text49"
        Me.Text49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text49.Size = New System.Drawing.Size(31, 19)
        Me.Text49.TabIndex = 26
        '
        'Text48
        '
        Me.Text48.AcceptsReturn = True
        Me.Text48.BackColor = System.Drawing.SystemColors.Window
        Me.Text48.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text48.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text48.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text48.Location = New System.Drawing.Point(135, 69)
        Me.Text48.MaxLength = 0
        Me.Text48.Name = "Text48"
        Me.Text48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text48.Size = New System.Drawing.Size(37, 19)
        Me.Text48.TabIndex = 25
        '
        'Text47
        '
        Me.Text47.AcceptsReturn = True
        Me.Text47.BackColor = System.Drawing.SystemColors.Window
        Me.Text47.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text47.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text47.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text47.Location = New System.Drawing.Point(90, 70)
        Me.Text47.MaxLength = 0
        Me.Text47.Name = "Text47"
        Me.Text47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text47.Size = New System.Drawing.Size(40, 19)
        Me.Text47.TabIndex = 24
        '
        'Text46
        '
        Me.Text46.AcceptsReturn = True
        Me.Text46.BackColor = System.Drawing.SystemColors.Window
        Me.Text46.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text46.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text46.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text46.Location = New System.Drawing.Point(178, 48)
        Me.Text46.MaxLength = 0
        Me.Text46.Name = "Text46"
        Me.Text46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text46.Size = New System.Drawing.Size(31, 19)
        Me.Text46.TabIndex = 18
        '
        'Text45
        '
        Me.Text45.AcceptsReturn = True
        Me.Text45.BackColor = System.Drawing.SystemColors.Window
        Me.Text45.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text45.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text45.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text45.Location = New System.Drawing.Point(135, 48)
        Me.Text45.MaxLength = 0
        Me.Text45.Name = "Text45"
        Me.Text45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text45.Size = New System.Drawing.Size(37, 19)
        Me.Text45.TabIndex = 17
        '
        'Text44
        '
        Me.Text44.AcceptsReturn = True
        Me.Text44.BackColor = System.Drawing.SystemColors.Window
        Me.Text44.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text44.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text44.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text44.Location = New System.Drawing.Point(90, 49)
        Me.Text44.MaxLength = 0
        Me.Text44.Name = "Text44"
        Me.Text44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text44.Size = New System.Drawing.Size(40, 19)
        Me.Text44.TabIndex = 16
        '
        'Text43
        '
        Me.Text43.AcceptsReturn = True
        Me.Text43.BackColor = System.Drawing.SystemColors.Window
        Me.Text43.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text43.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text43.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text43.Location = New System.Drawing.Point(177, 28)
        Me.Text43.MaxLength = 0
        Me.Text43.Name = "Text43"
        Me.Text43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text43.Size = New System.Drawing.Size(31, 19)
        Me.Text43.TabIndex = 15
        '
        'Text42
        '
        Me.Text42.AcceptsReturn = True
        Me.Text42.BackColor = System.Drawing.SystemColors.Window
        Me.Text42.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text42.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text42.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text42.Location = New System.Drawing.Point(135, 28)
        Me.Text42.MaxLength = 0
        Me.Text42.Name = "Text42"
        Me.Text42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text42.Size = New System.Drawing.Size(37, 19)
        Me.Text42.TabIndex = 14
        '
        'Text41
        '
        Me.Text41.AcceptsReturn = True
        Me.Text41.BackColor = System.Drawing.SystemColors.Window
        Me.Text41.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text41.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text41.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text41.Location = New System.Drawing.Point(90, 28)
        Me.Text41.MaxLength = 0
        Me.Text41.Name = "Text41"
        Me.Text41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text41.Size = New System.Drawing.Size(40, 19)
        Me.Text41.TabIndex = 13
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label30.Location = New System.Drawing.Point(424, 138)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label30.Size = New System.Drawing.Size(57, 17)
        Me.Label30.TabIndex = 133
        Me.Label30.Text = "カード番号"
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label27.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label27.Location = New System.Drawing.Point(105, 15)
        Me.Label27.Name = "Label27"
        Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label27.Size = New System.Drawing.Size(112, 10)
        Me.Label27.TabIndex = 59
        Me.Label27.Text = "行　　　カラム　ポイント"
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label26.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label26.Location = New System.Drawing.Point(312, 15)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label26.Size = New System.Drawing.Size(115, 10)
        Me.Label26.TabIndex = 58
        Me.Label26.Text = "行　　　カラム　ポイント"
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Location = New System.Drawing.Point(492, 15)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label25.Size = New System.Drawing.Size(106, 10)
        Me.Label25.TabIndex = 57
        Me.Label25.Text = "行　　　カラム　ポイント"
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Location = New System.Drawing.Point(426, 30)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(40, 16)
        Me.Label24.TabIndex = 53
        Me.Label24.Text = "備考"
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(18, 135)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(60, 16)
        Me.Label23.TabIndex = 23
        Me.Label23.Text = "衛星名称"
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(219, 138)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(52, 13)
        Me.Label22.TabIndex = 22
        Me.Label22.Text = "出力"
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(219, 114)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(73, 13)
        Me.Label21.TabIndex = 21
        Me.Label21.Text = "送信ＲＳＴ"
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(18, 114)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(46, 16)
        Me.Label20.TabIndex = 20
        Me.Label20.Text = "ＱＴＨ"
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(18, 94)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(49, 16)
        Me.Label19.TabIndex = 19
        Me.Label19.Text = "ＱＲＡ"
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(216, 96)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(77, 13)
        Me.Label18.TabIndex = 12
        Me.Label18.Text = "受信電波形式"
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(219, 75)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(73, 13)
        Me.Label17.TabIndex = 11
        Me.Label17.Text = "受信周波数"
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(217, 53)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(77, 14)
        Me.Label16.TabIndex = 10
        Me.Label16.Text = "送信電波形式"
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(216, 33)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(73, 13)
        Me.Label15.TabIndex = 9
        Me.Label15.Text = "送信周波数"
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(18, 75)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(58, 13)
        Me.Label14.TabIndex = 8
        Me.Label14.Text = "開始時間"
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(18, 52)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(58, 16)
        Me.Label13.TabIndex = 7
        Me.Label13.Text = "日付"
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(16, 33)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(70, 13)
        Me.Label12.TabIndex = 6
        Me.Label12.Text = "コールサイン"
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Frame1.Controls.Add(Me.Frame5)
        Me.Frame1.Controls.Add(Me.Command2)
        Me.Frame1.Controls.Add(Me.Combo1)
        Me.Frame1.Controls.Add(Me.Option2)
        Me.Frame1.Controls.Add(Me.Option1)
        Me.Frame1.Controls.Add(Me.Check1)
        Me.Frame1.Controls.Add(Me.Label28)
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(8, 314)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(607, 70)
        Me.Frame1.TabIndex = 1
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "印刷オプション"
        '
        'Frame5
        '
        Me.Frame5.BackColor = System.Drawing.Color.Yellow
        Me.Frame5.Controls.Add(Me.Text80)
        Me.Frame5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame5.Location = New System.Drawing.Point(426, 8)
        Me.Frame5.Name = "Frame5"
        Me.Frame5.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame5.Size = New System.Drawing.Size(169, 27)
        Me.Frame5.TabIndex = 131
        Me.Frame5.TabStop = False
        Me.Frame5.Text = "カード番号"
        '
        'Text80
        '
        Me.Text80.AcceptsReturn = True
        Me.Text80.BackColor = System.Drawing.SystemColors.Window
        Me.Text80.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text80.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text80.Location = New System.Drawing.Point(68, 6)
        Me.Text80.MaxLength = 0
        Me.Text80.Name = "Text80"
        Me.Text80.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text80.Size = New System.Drawing.Size(93, 19)
        Me.Text80.TabIndex = 132
        '
        'Command2
        '
        Me.Command2.BackColor = System.Drawing.SystemColors.Control
        Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command2.Location = New System.Drawing.Point(476, 36)
        Me.Command2.Name = "Command2"
        Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command2.Size = New System.Drawing.Size(97, 31)
        Me.Command2.TabIndex = 115
        Me.Command2.Text = "罫線／固定部分設定"
        Me.Command2.UseVisualStyleBackColor = False
        '
        'Combo1
        '
        Me.Combo1.BackColor = System.Drawing.SystemColors.Window
        Me.Combo1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Combo1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo1.Location = New System.Drawing.Point(264, 15)
        Me.Combo1.Name = "Combo1"
        Me.Combo1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Combo1.Size = New System.Drawing.Size(133, 20)
        Me.Combo1.TabIndex = 113
        Me.Combo1.Text = "ＭＳ 明朝"
        '
        'Option2
        '
        Me.Option2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Option2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option2.Location = New System.Drawing.Point(6, 46)
        Me.Option2.Name = "Option2"
        Me.Option2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option2.Size = New System.Drawing.Size(175, 16)
        Me.Option2.TabIndex = 4
        Me.Option2.TabStop = True
        Me.Option2.Text = "サンプルフォーマットで印刷"
        Me.Option2.UseVisualStyleBackColor = False
        '
        'Option1
        '
        Me.Option1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Option1.Checked = True
        Me.Option1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option1.Location = New System.Drawing.Point(6, 18)
        Me.Option1.Name = "Option1"
        Me.Option1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option1.Size = New System.Drawing.Size(181, 18)
        Me.Option1.TabIndex = 3
        Me.Option1.TabStop = True
        Me.Option1.Text = "定義フォーマットで印刷"
        Me.Option1.UseVisualStyleBackColor = False
        '
        'Check1
        '
        Me.Check1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Check1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.Location = New System.Drawing.Point(198, 39)
        Me.Check1.Name = "Check1"
        Me.Check1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check1.Size = New System.Drawing.Size(151, 25)
        Me.Check1.TabIndex = 2
        Me.Check1.Text = "ＱＳＬ印刷時　罫線印刷"
        Me.Check1.UseVisualStyleBackColor = False
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label28.Location = New System.Drawing.Point(198, 18)
        Me.Label28.Name = "Label28"
        Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label28.Size = New System.Drawing.Size(64, 16)
        Me.Label28.TabIndex = 114
        Me.Label28.Text = "印刷フォント"
        '
        'Command1
        '
        Me.Command1.BackColor = System.Drawing.SystemColors.Control
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Location = New System.Drawing.Point(627, 532)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(82, 25)
        Me.Command1.TabIndex = 0
        Me.Command1.Text = "登録"
        Me.Command1.UseVisualStyleBackColor = False
        '
        '_Label29_10
        '
        Me._Label29_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._Label29_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label29_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.SetIndex(Me._Label29_10, CType(10, Short))
        Me._Label29_10.Location = New System.Drawing.Point(943, 38)
        Me._Label29_10.Name = "_Label29_10"
        Me._Label29_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label29_10.Size = New System.Drawing.Size(18, 11)
        Me._Label29_10.TabIndex = 130
        Me._Label29_10.Text = "40"
        '
        '_Label29_9
        '
        Me._Label29_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._Label29_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label29_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.SetIndex(Me._Label29_9, CType(9, Short))
        Me._Label29_9.Location = New System.Drawing.Point(864, 37)
        Me._Label29_9.Name = "_Label29_9"
        Me._Label29_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label29_9.Size = New System.Drawing.Size(17, 13)
        Me._Label29_9.TabIndex = 129
        Me._Label29_9.Text = "30"
        '
        '_Label29_8
        '
        Me._Label29_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._Label29_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label29_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.SetIndex(Me._Label29_8, CType(8, Short))
        Me._Label29_8.Location = New System.Drawing.Point(784, 37)
        Me._Label29_8.Name = "_Label29_8"
        Me._Label29_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label29_8.Size = New System.Drawing.Size(17, 11)
        Me._Label29_8.TabIndex = 128
        Me._Label29_8.Text = "20"
        '
        '_Label29_7
        '
        Me._Label29_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._Label29_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label29_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.SetIndex(Me._Label29_7, CType(7, Short))
        Me._Label29_7.Location = New System.Drawing.Point(702, 37)
        Me._Label29_7.Name = "_Label29_7"
        Me._Label29_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label29_7.Size = New System.Drawing.Size(19, 12)
        Me._Label29_7.TabIndex = 127
        Me._Label29_7.Text = "10"
        '
        '_Label29_6
        '
        Me._Label29_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._Label29_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label29_6.ForeColor = System.Drawing.Color.Black
        Me.Label29.SetIndex(Me._Label29_6, CType(6, Short))
        Me._Label29_6.Location = New System.Drawing.Point(615, 510)
        Me._Label29_6.Name = "_Label29_6"
        Me._Label29_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label29_6.Size = New System.Drawing.Size(17, 13)
        Me._Label29_6.TabIndex = 126
        Me._Label29_6.Text = "29"
        '
        '_Label29_5
        '
        Me._Label29_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._Label29_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label29_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.SetIndex(Me._Label29_5, CType(5, Short))
        Me._Label29_5.Location = New System.Drawing.Point(615, 445)
        Me._Label29_5.Name = "_Label29_5"
        Me._Label29_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label29_5.Size = New System.Drawing.Size(17, 13)
        Me._Label29_5.TabIndex = 125
        Me._Label29_5.Text = "25"
        '
        '_Label29_4
        '
        Me._Label29_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._Label29_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label29_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.SetIndex(Me._Label29_4, CType(4, Short))
        Me._Label29_4.Location = New System.Drawing.Point(615, 365)
        Me._Label29_4.Name = "_Label29_4"
        Me._Label29_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label29_4.Size = New System.Drawing.Size(17, 13)
        Me._Label29_4.TabIndex = 124
        Me._Label29_4.Text = "20"
        '
        '_Label29_3
        '
        Me._Label29_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._Label29_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label29_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.SetIndex(Me._Label29_3, CType(3, Short))
        Me._Label29_3.Location = New System.Drawing.Point(615, 286)
        Me._Label29_3.Name = "_Label29_3"
        Me._Label29_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label29_3.Size = New System.Drawing.Size(17, 13)
        Me._Label29_3.TabIndex = 123
        Me._Label29_3.Text = "15"
        '
        '_Label29_2
        '
        Me._Label29_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._Label29_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label29_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.SetIndex(Me._Label29_2, CType(2, Short))
        Me._Label29_2.Location = New System.Drawing.Point(616, 207)
        Me._Label29_2.Name = "_Label29_2"
        Me._Label29_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label29_2.Size = New System.Drawing.Size(18, 13)
        Me._Label29_2.TabIndex = 122
        Me._Label29_2.Text = "10"
        '
        '_Label29_1
        '
        Me._Label29_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._Label29_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label29_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.SetIndex(Me._Label29_1, CType(1, Short))
        Me._Label29_1.Location = New System.Drawing.Point(622, 126)
        Me._Label29_1.Name = "_Label29_1"
        Me._Label29_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label29_1.Size = New System.Drawing.Size(7, 13)
        Me._Label29_1.TabIndex = 121
        Me._Label29_1.Text = "5"
        '
        '_Label29_0
        '
        Me._Label29_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._Label29_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label29_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.SetIndex(Me._Label29_0, CType(0, Short))
        Me._Label29_0.Location = New System.Drawing.Point(622, 46)
        Me._Label29_0.Name = "_Label29_0"
        Me._Label29_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label29_0.Size = New System.Drawing.Size(7, 13)
        Me._Label29_0.TabIndex = 120
        Me._Label29_0.Text = "0"
        '
        'Picture1
        '
        Me.Picture1.BackColor = System.Drawing.Color.White
        Me.Picture1.Location = New System.Drawing.Point(633, 49)
        Me.Picture1.Name = "Picture1"
        Me.Picture1.Size = New System.Drawing.Size(347, 471)
        Me.Picture1.TabIndex = 132
        Me.Picture1.TabStop = False
        '
        'Form8
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(983, 562)
        Me.Controls.Add(Me.Picture1)
        Me.Controls.Add(Me.Frame4)
        Me.Controls.Add(Me.Command3)
        Me.Controls.Add(Me.Frame3)
        Me.Controls.Add(Me.Frame2)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.Command1)
        Me.Controls.Add(Me._Label29_10)
        Me.Controls.Add(Me._Label29_9)
        Me.Controls.Add(Me._Label29_8)
        Me.Controls.Add(Me._Label29_7)
        Me.Controls.Add(Me._Label29_6)
        Me.Controls.Add(Me._Label29_5)
        Me.Controls.Add(Me._Label29_4)
        Me.Controls.Add(Me._Label29_3)
        Me.Controls.Add(Me._Label29_2)
        Me.Controls.Add(Me._Label29_1)
        Me.Controls.Add(Me._Label29_0)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(4, 73)
        Me.Name = "Form8"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "自局情報の設定"
        Me.Frame4.ResumeLayout(False)
        Me.Frame3.ResumeLayout(False)
        Me.Frame3.PerformLayout()
        Me.Frame2.ResumeLayout(False)
        Me.Frame2.PerformLayout()
        Me.Frame1.ResumeLayout(False)
        Me.Frame5.ResumeLayout(False)
        Me.Frame5.PerformLayout()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region 

End Class
