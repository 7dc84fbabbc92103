Partial Class Form9
    Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナ生成コード "

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form9))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.Line12 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line11 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line10 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Shape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.Line9 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line8 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line7 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line6 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line5 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line4 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line3 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line2 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line1 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.Line15 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line14 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line13 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Shape3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.Line25 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line29 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line30 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line31 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line32 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line33 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line34 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line35 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line36 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line37 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line38 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line39 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line40 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line41 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line42 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line44 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line45 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Command1 = New System.Windows.Forms.Button
        Me.Frame4 = New System.Windows.Forms.GroupBox
        Me.Text80 = New System.Windows.Forms.TextBox
        Me.Text81 = New System.Windows.Forms.TextBox
        Me.Text82 = New System.Windows.Forms.TextBox
        Me.Text83 = New System.Windows.Forms.TextBox
        Me.Text84 = New System.Windows.Forms.TextBox
        Me.Text85 = New System.Windows.Forms.TextBox
        Me.Text86 = New System.Windows.Forms.TextBox
        Me.Text87 = New System.Windows.Forms.TextBox
        Me.Text88 = New System.Windows.Forms.TextBox
        Me.Text89 = New System.Windows.Forms.TextBox
        Me.Text90 = New System.Windows.Forms.TextBox
        Me.Text91 = New System.Windows.Forms.TextBox
        Me.Text92 = New System.Windows.Forms.TextBox
        Me.Text93 = New System.Windows.Forms.TextBox
        Me.Text94 = New System.Windows.Forms.TextBox
        Me.Text95 = New System.Windows.Forms.TextBox
        Me.Text96 = New System.Windows.Forms.TextBox
        Me.Text97 = New System.Windows.Forms.TextBox
        Me.Text98 = New System.Windows.Forms.TextBox
        Me.Text99 = New System.Windows.Forms.TextBox
        Me.Text100 = New System.Windows.Forms.TextBox
        Me.Text101 = New System.Windows.Forms.TextBox
        Me.Text102 = New System.Windows.Forms.TextBox
        Me.Text103 = New System.Windows.Forms.TextBox
        Me.Text104 = New System.Windows.Forms.TextBox
        Me.Text105 = New System.Windows.Forms.TextBox
        Me.Text106 = New System.Windows.Forms.TextBox
        Me.Text107 = New System.Windows.Forms.TextBox
        Me.Text108 = New System.Windows.Forms.TextBox
        Me.Text109 = New System.Windows.Forms.TextBox
        Me.Text110 = New System.Windows.Forms.TextBox
        Me.Text111 = New System.Windows.Forms.TextBox
        Me.Text112 = New System.Windows.Forms.TextBox
        Me.Text113 = New System.Windows.Forms.TextBox
        Me.Text114 = New System.Windows.Forms.TextBox
        Me.Text115 = New System.Windows.Forms.TextBox
        Me.Text116 = New System.Windows.Forms.TextBox
        Me.Text117 = New System.Windows.Forms.TextBox
        Me.Text118 = New System.Windows.Forms.TextBox
        Me.Text119 = New System.Windows.Forms.TextBox
        Me.Text120 = New System.Windows.Forms.TextBox
        Me.Text121 = New System.Windows.Forms.TextBox
        Me.Text122 = New System.Windows.Forms.TextBox
        Me.Text123 = New System.Windows.Forms.TextBox
        Me.Text124 = New System.Windows.Forms.TextBox
        Me.Text125 = New System.Windows.Forms.TextBox
        Me.Text126 = New System.Windows.Forms.TextBox
        Me.Text127 = New System.Windows.Forms.TextBox
        Me.Text128 = New System.Windows.Forms.TextBox
        Me.Text129 = New System.Windows.Forms.TextBox
        Me.Text130 = New System.Windows.Forms.TextBox
        Me.Text131 = New System.Windows.Forms.TextBox
        Me.Text132 = New System.Windows.Forms.TextBox
        Me.Text133 = New System.Windows.Forms.TextBox
        Me.Text134 = New System.Windows.Forms.TextBox
        Me.Text135 = New System.Windows.Forms.TextBox
        Me.Text136 = New System.Windows.Forms.TextBox
        Me.Text137 = New System.Windows.Forms.TextBox
        Me.Text138 = New System.Windows.Forms.TextBox
        Me.Text139 = New System.Windows.Forms.TextBox
        Me.Text140 = New System.Windows.Forms.TextBox
        Me.Text141 = New System.Windows.Forms.TextBox
        Me.Text142 = New System.Windows.Forms.TextBox
        Me.Text143 = New System.Windows.Forms.TextBox
        Me.Text144 = New System.Windows.Forms.TextBox
        Me.Text145 = New System.Windows.Forms.TextBox
        Me.Text146 = New System.Windows.Forms.TextBox
        Me.Text147 = New System.Windows.Forms.TextBox
        Me.Text148 = New System.Windows.Forms.TextBox
        Me.Text149 = New System.Windows.Forms.TextBox
        Me.Text150 = New System.Windows.Forms.TextBox
        Me.Text151 = New System.Windows.Forms.TextBox
        Me.Text152 = New System.Windows.Forms.TextBox
        Me.Text153 = New System.Windows.Forms.TextBox
        Me.Text154 = New System.Windows.Forms.TextBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Frame3 = New System.Windows.Forms.GroupBox
        Me.Text40 = New System.Windows.Forms.TextBox
        Me.Text39 = New System.Windows.Forms.TextBox
        Me.Text38 = New System.Windows.Forms.TextBox
        Me.Text37 = New System.Windows.Forms.TextBox
        Me.Text36 = New System.Windows.Forms.TextBox
        Me.Text35 = New System.Windows.Forms.TextBox
        Me.Text34 = New System.Windows.Forms.TextBox
        Me.Text33 = New System.Windows.Forms.TextBox
        Me.Text32 = New System.Windows.Forms.TextBox
        Me.Text31 = New System.Windows.Forms.TextBox
        Me.Text30 = New System.Windows.Forms.TextBox
        Me.Text29 = New System.Windows.Forms.TextBox
        Me.Text28 = New System.Windows.Forms.TextBox
        Me.Text27 = New System.Windows.Forms.TextBox
        Me.Text26 = New System.Windows.Forms.TextBox
        Me.Text25 = New System.Windows.Forms.TextBox
        Me.Text24 = New System.Windows.Forms.TextBox
        Me.Text23 = New System.Windows.Forms.TextBox
        Me.Text22 = New System.Windows.Forms.TextBox
        Me.Text21 = New System.Windows.Forms.TextBox
        Me.Text20 = New System.Windows.Forms.TextBox
        Me.Text19 = New System.Windows.Forms.TextBox
        Me.Text18 = New System.Windows.Forms.TextBox
        Me.Text17 = New System.Windows.Forms.TextBox
        Me.Text16 = New System.Windows.Forms.TextBox
        Me.Text15 = New System.Windows.Forms.TextBox
        Me.Text14 = New System.Windows.Forms.TextBox
        Me.Text13 = New System.Windows.Forms.TextBox
        Me.Text12 = New System.Windows.Forms.TextBox
        Me.Text11 = New System.Windows.Forms.TextBox
        Me.Text10 = New System.Windows.Forms.TextBox
        Me.Text9 = New System.Windows.Forms.TextBox
        Me.Text8 = New System.Windows.Forms.TextBox
        Me.Text7 = New System.Windows.Forms.TextBox
        Me.Text6 = New System.Windows.Forms.TextBox
        Me.Text5 = New System.Windows.Forms.TextBox
        Me.Text4 = New System.Windows.Forms.TextBox
        Me.Text3 = New System.Windows.Forms.TextBox
        Me.Text2 = New System.Windows.Forms.TextBox
        Me.Text1 = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Frame4.SuspendLayout()
        Me.Frame3.SuspendLayout()
        Me.SuspendLayout()
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 12)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.Line12, Me.Line11, Me.Line10, Me.Shape1, Me.Line9, Me.Line8, Me.Line7, Me.Line6, Me.Line5, Me.Line4, Me.Line3, Me.Line2, Me.Line1})
        Me.ShapeContainer2.Size = New System.Drawing.Size(607, 316)
        Me.ShapeContainer2.TabIndex = 52
        Me.ShapeContainer2.TabStop = False
        '
        'Line12
        '
        Me.Line12.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line12.Name = "Line12"
        Me.Line12.X1 = 249
        Me.Line12.X2 = 249
        Me.Line12.Y1 = 17
        Me.Line12.Y2 = 287
        '
        'Line11
        '
        Me.Line11.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line11.Name = "Line11"
        Me.Line11.X1 = 189
        Me.Line11.X2 = 189
        Me.Line11.Y1 = 17
        Me.Line11.Y2 = 287
        '
        'Line10
        '
        Me.Line10.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line10.Name = "Line10"
        Me.Line10.X1 = 96
        Me.Line10.X2 = 96
        Me.Line10.Y1 = 17
        Me.Line10.Y2 = 287
        '
        'Shape1
        '
        Me.Shape1.BackColor = System.Drawing.SystemColors.Window
        Me.Shape1.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Shape1.FillColor = System.Drawing.Color.Black
        Me.Shape1.Location = New System.Drawing.Point(9, 17)
        Me.Shape1.Name = "Shape1"
        Me.Shape1.Size = New System.Drawing.Size(592, 271)
        '
        'Line9
        '
        Me.Line9.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line9.Name = "Line9"
        Me.Line9.X1 = 600
        Me.Line9.X2 = 9
        Me.Line9.Y1 = 260
        Me.Line9.Y2 = 260
        '
        'Line8
        '
        Me.Line8.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line8.Name = "Line8"
        Me.Line8.X1 = 600
        Me.Line8.X2 = 9
        Me.Line8.Y1 = 206
        Me.Line8.Y2 = 206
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
        'Line6
        '
        Me.Line6.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line6.Name = "Line6"
        Me.Line6.X1 = 9
        Me.Line6.X2 = 600
        Me.Line6.Y1 = 179
        Me.Line6.Y2 = 179
        '
        'Line5
        '
        Me.Line5.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line5.Name = "Line5"
        Me.Line5.X1 = 9
        Me.Line5.X2 = 600
        Me.Line5.Y1 = 152
        Me.Line5.Y2 = 152
        '
        'Line4
        '
        Me.Line4.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line4.Name = "Line4"
        Me.Line4.X1 = 9
        Me.Line4.X2 = 600
        Me.Line4.Y1 = 125
        Me.Line4.Y2 = 125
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
        'Line2
        '
        Me.Line2.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line2.Name = "Line2"
        Me.Line2.X1 = 9
        Me.Line2.X2 = 600
        Me.Line2.Y1 = 71
        Me.Line2.Y2 = 71
        '
        'Line1
        '
        Me.Line1.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line1.Name = "Line1"
        Me.Line1.X1 = 9
        Me.Line1.X2 = 600
        Me.Line1.Y1 = 44
        Me.Line1.Y2 = 44
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 12)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.Line15, Me.Line14, Me.Line13, Me.Shape3, Me.Line25, Me.Line29, Me.Line30, Me.Line31, Me.Line32, Me.Line33, Me.Line34, Me.Line35, Me.Line36, Me.Line37, Me.Line38, Me.Line39, Me.Line40, Me.Line41, Me.Line42, Me.Line44, Me.Line45})
        Me.ShapeContainer1.Size = New System.Drawing.Size(244, 370)
        Me.ShapeContainer1.TabIndex = 145
        Me.ShapeContainer1.TabStop = False
        '
        'Line15
        '
        Me.Line15.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line15.Name = "Line15"
        Me.Line15.X1 = 6
        Me.Line15.X2 = 237
        Me.Line15.Y1 = 32
        Me.Line15.Y2 = 32
        '
        'Line14
        '
        Me.Line14.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line14.Name = "Line14"
        Me.Line14.X1 = 204
        Me.Line14.X2 = 204
        Me.Line14.Y1 = 2
        Me.Line14.Y2 = 347
        '
        'Line13
        '
        Me.Line13.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line13.Name = "Line13"
        Me.Line13.X1 = 132
        Me.Line13.X2 = 132
        Me.Line13.Y1 = 2
        Me.Line13.Y2 = 347
        '
        'Shape3
        '
        Me.Shape3.BackColor = System.Drawing.SystemColors.Window
        Me.Shape3.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Shape3.FillColor = System.Drawing.Color.Black
        Me.Shape3.Location = New System.Drawing.Point(6, 2)
        Me.Shape3.Name = "Shape3"
        Me.Shape3.Size = New System.Drawing.Size(232, 346)
        '
        'Line25
        '
        Me.Line25.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line25.Name = "Line25"
        Me.Line25.X1 = 60
        Me.Line25.X2 = 60
        Me.Line25.Y1 = 2
        Me.Line25.Y2 = 347
        '
        'Line29
        '
        Me.Line29.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line29.Name = "Line29"
        Me.Line29.X1 = 96
        Me.Line29.X2 = 96
        Me.Line29.Y1 = 32
        Me.Line29.Y2 = 347
        '
        'Line30
        '
        Me.Line30.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line30.Name = "Line30"
        Me.Line30.X1 = 168
        Me.Line30.X2 = 168
        Me.Line30.Y1 = 32
        Me.Line30.Y2 = 347
        '
        'Line31
        '
        Me.Line31.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line31.Name = "Line31"
        Me.Line31.X1 = 6
        Me.Line31.X2 = 237
        Me.Line31.Y1 = 53
        Me.Line31.Y2 = 53
        '
        'Line32
        '
        Me.Line32.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line32.Name = "Line32"
        Me.Line32.X1 = 6
        Me.Line32.X2 = 237
        Me.Line32.Y1 = 74
        Me.Line32.Y2 = 74
        '
        'Line33
        '
        Me.Line33.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line33.Name = "Line33"
        Me.Line33.X1 = 6
        Me.Line33.X2 = 237
        Me.Line33.Y1 = 95
        Me.Line33.Y2 = 95
        '
        'Line34
        '
        Me.Line34.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line34.Name = "Line34"
        Me.Line34.X1 = 6
        Me.Line34.X2 = 237
        Me.Line34.Y1 = 116
        Me.Line34.Y2 = 116
        '
        'Line35
        '
        Me.Line35.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line35.Name = "Line35"
        Me.Line35.X1 = 6
        Me.Line35.X2 = 237
        Me.Line35.Y1 = 137
        Me.Line35.Y2 = 137
        '
        'Line36
        '
        Me.Line36.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line36.Name = "Line36"
        Me.Line36.X1 = 237
        Me.Line36.X2 = 6
        Me.Line36.Y1 = 158
        Me.Line36.Y2 = 158
        '
        'Line37
        '
        Me.Line37.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line37.Name = "Line37"
        Me.Line37.X1 = 6
        Me.Line37.X2 = 237
        Me.Line37.Y1 = 179
        Me.Line37.Y2 = 179
        '
        'Line38
        '
        Me.Line38.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line38.Name = "Line38"
        Me.Line38.X1 = 6
        Me.Line38.X2 = 237
        Me.Line38.Y1 = 200
        Me.Line38.Y2 = 200
        '
        'Line39
        '
        Me.Line39.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line39.Name = "Line39"
        Me.Line39.X1 = 6
        Me.Line39.X2 = 237
        Me.Line39.Y1 = 221
        Me.Line39.Y2 = 221
        '
        'Line40
        '
        Me.Line40.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line40.Name = "Line40"
        Me.Line40.X1 = 6
        Me.Line40.X2 = 237
        Me.Line40.Y1 = 242
        Me.Line40.Y2 = 242
        '
        'Line41
        '
        Me.Line41.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line41.Name = "Line41"
        Me.Line41.X1 = 6
        Me.Line41.X2 = 237
        Me.Line41.Y1 = 263
        Me.Line41.Y2 = 263
        '
        'Line42
        '
        Me.Line42.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line42.Name = "Line42"
        Me.Line42.X1 = 6
        Me.Line42.X2 = 237
        Me.Line42.Y1 = 284
        Me.Line42.Y2 = 284
        '
        'Line44
        '
        Me.Line44.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line44.Name = "Line44"
        Me.Line44.X1 = 6
        Me.Line44.X2 = 237
        Me.Line44.Y1 = 305
        Me.Line44.Y2 = 305
        '
        'Line45
        '
        Me.Line45.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line45.Name = "Line45"
        Me.Line45.X1 = 6
        Me.Line45.X2 = 237
        Me.Line45.Y1 = 326
        Me.Line45.Y2 = 326
        '
        'Command1
        '
        Me.Command1.BackColor = System.Drawing.SystemColors.Control
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Location = New System.Drawing.Point(702, 447)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(82, 25)
        Me.Command1.TabIndex = 145
        Me.Command1.Text = "登録"
        Me.Command1.UseVisualStyleBackColor = False
        '
        'Frame4
        '
        Me.Frame4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Frame4.Controls.Add(Me.Text80)
        Me.Frame4.Controls.Add(Me.Text81)
        Me.Frame4.Controls.Add(Me.Text82)
        Me.Frame4.Controls.Add(Me.Text83)
        Me.Frame4.Controls.Add(Me.Text84)
        Me.Frame4.Controls.Add(Me.Text85)
        Me.Frame4.Controls.Add(Me.Text86)
        Me.Frame4.Controls.Add(Me.Text87)
        Me.Frame4.Controls.Add(Me.Text88)
        Me.Frame4.Controls.Add(Me.Text89)
        Me.Frame4.Controls.Add(Me.Text90)
        Me.Frame4.Controls.Add(Me.Text91)
        Me.Frame4.Controls.Add(Me.Text92)
        Me.Frame4.Controls.Add(Me.Text93)
        Me.Frame4.Controls.Add(Me.Text94)
        Me.Frame4.Controls.Add(Me.Text95)
        Me.Frame4.Controls.Add(Me.Text96)
        Me.Frame4.Controls.Add(Me.Text97)
        Me.Frame4.Controls.Add(Me.Text98)
        Me.Frame4.Controls.Add(Me.Text99)
        Me.Frame4.Controls.Add(Me.Text100)
        Me.Frame4.Controls.Add(Me.Text101)
        Me.Frame4.Controls.Add(Me.Text102)
        Me.Frame4.Controls.Add(Me.Text103)
        Me.Frame4.Controls.Add(Me.Text104)
        Me.Frame4.Controls.Add(Me.Text105)
        Me.Frame4.Controls.Add(Me.Text106)
        Me.Frame4.Controls.Add(Me.Text107)
        Me.Frame4.Controls.Add(Me.Text108)
        Me.Frame4.Controls.Add(Me.Text109)
        Me.Frame4.Controls.Add(Me.Text110)
        Me.Frame4.Controls.Add(Me.Text111)
        Me.Frame4.Controls.Add(Me.Text112)
        Me.Frame4.Controls.Add(Me.Text113)
        Me.Frame4.Controls.Add(Me.Text114)
        Me.Frame4.Controls.Add(Me.Text115)
        Me.Frame4.Controls.Add(Me.Text116)
        Me.Frame4.Controls.Add(Me.Text117)
        Me.Frame4.Controls.Add(Me.Text118)
        Me.Frame4.Controls.Add(Me.Text119)
        Me.Frame4.Controls.Add(Me.Text120)
        Me.Frame4.Controls.Add(Me.Text121)
        Me.Frame4.Controls.Add(Me.Text122)
        Me.Frame4.Controls.Add(Me.Text123)
        Me.Frame4.Controls.Add(Me.Text124)
        Me.Frame4.Controls.Add(Me.Text125)
        Me.Frame4.Controls.Add(Me.Text126)
        Me.Frame4.Controls.Add(Me.Text127)
        Me.Frame4.Controls.Add(Me.Text128)
        Me.Frame4.Controls.Add(Me.Text129)
        Me.Frame4.Controls.Add(Me.Text130)
        Me.Frame4.Controls.Add(Me.Text131)
        Me.Frame4.Controls.Add(Me.Text132)
        Me.Frame4.Controls.Add(Me.Text133)
        Me.Frame4.Controls.Add(Me.Text134)
        Me.Frame4.Controls.Add(Me.Text135)
        Me.Frame4.Controls.Add(Me.Text136)
        Me.Frame4.Controls.Add(Me.Text137)
        Me.Frame4.Controls.Add(Me.Text138)
        Me.Frame4.Controls.Add(Me.Text139)
        Me.Frame4.Controls.Add(Me.Text140)
        Me.Frame4.Controls.Add(Me.Text141)
        Me.Frame4.Controls.Add(Me.Text142)
        Me.Frame4.Controls.Add(Me.Text143)
        Me.Frame4.Controls.Add(Me.Text144)
        Me.Frame4.Controls.Add(Me.Text145)
        Me.Frame4.Controls.Add(Me.Text146)
        Me.Frame4.Controls.Add(Me.Text147)
        Me.Frame4.Controls.Add(Me.Text148)
        Me.Frame4.Controls.Add(Me.Text149)
        Me.Frame4.Controls.Add(Me.Text150)
        Me.Frame4.Controls.Add(Me.Text151)
        Me.Frame4.Controls.Add(Me.Text152)
        Me.Frame4.Controls.Add(Me.Text153)
        Me.Frame4.Controls.Add(Me.Text154)
        Me.Frame4.Controls.Add(Me.Label29)
        Me.Frame4.Controls.Add(Me.Label30)
        Me.Frame4.Controls.Add(Me.Label31)
        Me.Frame4.Controls.Add(Me.Label32)
        Me.Frame4.Controls.Add(Me.Label33)
        Me.Frame4.Controls.Add(Me.Label34)
        Me.Frame4.Controls.Add(Me.Label35)
        Me.Frame4.Controls.Add(Me.Label36)
        Me.Frame4.Controls.Add(Me.Label37)
        Me.Frame4.Controls.Add(Me.Label38)
        Me.Frame4.Controls.Add(Me.Label39)
        Me.Frame4.Controls.Add(Me.Label40)
        Me.Frame4.Controls.Add(Me.Label41)
        Me.Frame4.Controls.Add(Me.Label42)
        Me.Frame4.Controls.Add(Me.Label43)
        Me.Frame4.Controls.Add(Me.Label44)
        Me.Frame4.Controls.Add(Me.Label45)
        Me.Frame4.Controls.Add(Me.ShapeContainer1)
        Me.Frame4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame4.Location = New System.Drawing.Point(612, 21)
        Me.Frame4.Name = "Frame4"
        Me.Frame4.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame4.Size = New System.Drawing.Size(244, 382)
        Me.Frame4.TabIndex = 52
        Me.Frame4.TabStop = False
        Me.Frame4.Text = "罫線の設定"
        '
        'Text80
        '
        Me.Text80.AcceptsReturn = True
        Me.Text80.BackColor = System.Drawing.SystemColors.Window
        Me.Text80.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text80.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text80.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text80.Location = New System.Drawing.Point(63, 46)
        Me.Text80.MaxLength = 0
        Me.Text80.Name = "Text80"
        Me.Text80.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text80.Size = New System.Drawing.Size(29, 19)
        Me.Text80.TabIndex = 127
        '
        'Text81
        '
        Me.Text81.AcceptsReturn = True
        Me.Text81.BackColor = System.Drawing.SystemColors.Window
        Me.Text81.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text81.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text81.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text81.Location = New System.Drawing.Point(99, 46)
        Me.Text81.MaxLength = 0
        Me.Text81.Name = "Text81"
        Me.Text81.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text81.Size = New System.Drawing.Size(28, 19)
        Me.Text81.TabIndex = 126
        '
        'Text82
        '
        Me.Text82.AcceptsReturn = True
        Me.Text82.BackColor = System.Drawing.SystemColors.Window
        Me.Text82.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text82.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text82.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text82.Location = New System.Drawing.Point(135, 46)
        Me.Text82.MaxLength = 0
        Me.Text82.Name = "Text82"
        Me.Text82.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text82.Size = New System.Drawing.Size(28, 19)
        Me.Text82.TabIndex = 125
        '
        'Text83
        '
        Me.Text83.AcceptsReturn = True
        Me.Text83.BackColor = System.Drawing.SystemColors.Window
        Me.Text83.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text83.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text83.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text83.Location = New System.Drawing.Point(171, 46)
        Me.Text83.MaxLength = 0
        Me.Text83.Name = "Text83"
        Me.Text83.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text83.Size = New System.Drawing.Size(28, 19)
        Me.Text83.TabIndex = 124
        '
        'Text84
        '
        Me.Text84.AcceptsReturn = True
        Me.Text84.BackColor = System.Drawing.SystemColors.Window
        Me.Text84.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text84.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text84.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text84.Location = New System.Drawing.Point(207, 46)
        Me.Text84.MaxLength = 0
        Me.Text84.Name = "Text84"
        Me.Text84.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text84.Size = New System.Drawing.Size(28, 19)
        Me.Text84.TabIndex = 123
        '
        'Text85
        '
        Me.Text85.AcceptsReturn = True
        Me.Text85.BackColor = System.Drawing.SystemColors.Window
        Me.Text85.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text85.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text85.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text85.Location = New System.Drawing.Point(63, 67)
        Me.Text85.MaxLength = 0
        Me.Text85.Name = "Text85"
        Me.Text85.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text85.Size = New System.Drawing.Size(29, 19)
        Me.Text85.TabIndex = 122
        '
        'Text86
        '
        Me.Text86.AcceptsReturn = True
        Me.Text86.BackColor = System.Drawing.SystemColors.Window
        Me.Text86.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text86.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text86.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text86.Location = New System.Drawing.Point(99, 67)
        Me.Text86.MaxLength = 0
        Me.Text86.Name = "Text86"
        Me.Text86.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text86.Size = New System.Drawing.Size(28, 19)
        Me.Text86.TabIndex = 121
        '
        'Text87
        '
        Me.Text87.AcceptsReturn = True
        Me.Text87.BackColor = System.Drawing.SystemColors.Window
        Me.Text87.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text87.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text87.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text87.Location = New System.Drawing.Point(135, 67)
        Me.Text87.MaxLength = 0
        Me.Text87.Name = "Text87"
        Me.Text87.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text87.Size = New System.Drawing.Size(28, 19)
        Me.Text87.TabIndex = 120
        '
        'Text88
        '
        Me.Text88.AcceptsReturn = True
        Me.Text88.BackColor = System.Drawing.SystemColors.Window
        Me.Text88.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text88.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text88.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text88.Location = New System.Drawing.Point(171, 67)
        Me.Text88.MaxLength = 0
        Me.Text88.Name = "Text88"
        Me.Text88.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text88.Size = New System.Drawing.Size(28, 19)
        Me.Text88.TabIndex = 119
        '
        'Text89
        '
        Me.Text89.AcceptsReturn = True
        Me.Text89.BackColor = System.Drawing.SystemColors.Window
        Me.Text89.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text89.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text89.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text89.Location = New System.Drawing.Point(207, 67)
        Me.Text89.MaxLength = 0
        Me.Text89.Name = "Text89"
        Me.Text89.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text89.Size = New System.Drawing.Size(28, 19)
        Me.Text89.TabIndex = 118
        '
        'Text90
        '
        Me.Text90.AcceptsReturn = True
        Me.Text90.BackColor = System.Drawing.SystemColors.Window
        Me.Text90.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text90.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text90.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text90.Location = New System.Drawing.Point(63, 88)
        Me.Text90.MaxLength = 0
        Me.Text90.Name = "Text90"
        Me.Text90.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text90.Size = New System.Drawing.Size(28, 19)
        Me.Text90.TabIndex = 117
        '
        'Text91
        '
        Me.Text91.AcceptsReturn = True
        Me.Text91.BackColor = System.Drawing.SystemColors.Window
        Me.Text91.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text91.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text91.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text91.Location = New System.Drawing.Point(99, 88)
        Me.Text91.MaxLength = 0
        Me.Text91.Name = "Text91"
        Me.Text91.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text91.Size = New System.Drawing.Size(28, 19)
        Me.Text91.TabIndex = 116
        '
        'Text92
        '
        Me.Text92.AcceptsReturn = True
        Me.Text92.BackColor = System.Drawing.SystemColors.Window
        Me.Text92.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text92.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text92.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text92.Location = New System.Drawing.Point(135, 88)
        Me.Text92.MaxLength = 0
        Me.Text92.Name = "Text92"
        Me.Text92.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text92.Size = New System.Drawing.Size(28, 19)
        Me.Text92.TabIndex = 115
        '
        'Text93
        '
        Me.Text93.AcceptsReturn = True
        Me.Text93.BackColor = System.Drawing.SystemColors.Window
        Me.Text93.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text93.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text93.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text93.Location = New System.Drawing.Point(171, 88)
        Me.Text93.MaxLength = 0
        Me.Text93.Name = "Text93"
        Me.Text93.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text93.Size = New System.Drawing.Size(28, 19)
        Me.Text93.TabIndex = 114
        '
        'Text94
        '
        Me.Text94.AcceptsReturn = True
        Me.Text94.BackColor = System.Drawing.SystemColors.Window
        Me.Text94.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text94.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text94.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text94.Location = New System.Drawing.Point(207, 88)
        Me.Text94.MaxLength = 0
        Me.Text94.Name = "Text94"
        Me.Text94.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text94.Size = New System.Drawing.Size(28, 19)
        Me.Text94.TabIndex = 113
        '
        'Text95
        '
        Me.Text95.AcceptsReturn = True
        Me.Text95.BackColor = System.Drawing.SystemColors.Window
        Me.Text95.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text95.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text95.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text95.Location = New System.Drawing.Point(63, 109)
        Me.Text95.MaxLength = 0
        Me.Text95.Name = "Text95"
        Me.Text95.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text95.Size = New System.Drawing.Size(28, 19)
        Me.Text95.TabIndex = 112
        '
        'Text96
        '
        Me.Text96.AcceptsReturn = True
        Me.Text96.BackColor = System.Drawing.SystemColors.Window
        Me.Text96.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text96.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text96.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text96.Location = New System.Drawing.Point(99, 109)
        Me.Text96.MaxLength = 0
        Me.Text96.Name = "Text96"
        Me.Text96.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text96.Size = New System.Drawing.Size(28, 19)
        Me.Text96.TabIndex = 111
        '
        'Text97
        '
        Me.Text97.AcceptsReturn = True
        Me.Text97.BackColor = System.Drawing.SystemColors.Window
        Me.Text97.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text97.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text97.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text97.Location = New System.Drawing.Point(135, 109)
        Me.Text97.MaxLength = 0
        Me.Text97.Name = "Text97"
        Me.Text97.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text97.Size = New System.Drawing.Size(28, 19)
        Me.Text97.TabIndex = 110
        '
        'Text98
        '
        Me.Text98.AcceptsReturn = True
        Me.Text98.BackColor = System.Drawing.SystemColors.Window
        Me.Text98.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text98.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text98.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text98.Location = New System.Drawing.Point(171, 109)
        Me.Text98.MaxLength = 0
        Me.Text98.Name = "Text98"
        Me.Text98.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text98.Size = New System.Drawing.Size(28, 19)
        Me.Text98.TabIndex = 109
        '
        'Text99
        '
        Me.Text99.AcceptsReturn = True
        Me.Text99.BackColor = System.Drawing.SystemColors.Window
        Me.Text99.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text99.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text99.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text99.Location = New System.Drawing.Point(207, 109)
        Me.Text99.MaxLength = 0
        Me.Text99.Name = "Text99"
        Me.Text99.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text99.Size = New System.Drawing.Size(28, 19)
        Me.Text99.TabIndex = 108
        '
        'Text100
        '
        Me.Text100.AcceptsReturn = True
        Me.Text100.BackColor = System.Drawing.SystemColors.Window
        Me.Text100.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text100.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text100.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text100.Location = New System.Drawing.Point(63, 130)
        Me.Text100.MaxLength = 0
        Me.Text100.Name = "Text100"
        Me.Text100.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text100.Size = New System.Drawing.Size(28, 19)
        Me.Text100.TabIndex = 107
        '
        'Text101
        '
        Me.Text101.AcceptsReturn = True
        Me.Text101.BackColor = System.Drawing.SystemColors.Window
        Me.Text101.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text101.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text101.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text101.Location = New System.Drawing.Point(99, 130)
        Me.Text101.MaxLength = 0
        Me.Text101.Name = "Text101"
        Me.Text101.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text101.Size = New System.Drawing.Size(28, 19)
        Me.Text101.TabIndex = 106
        '
        'Text102
        '
        Me.Text102.AcceptsReturn = True
        Me.Text102.BackColor = System.Drawing.SystemColors.Window
        Me.Text102.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text102.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text102.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text102.Location = New System.Drawing.Point(135, 130)
        Me.Text102.MaxLength = 0
        Me.Text102.Name = "Text102"
        Me.Text102.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text102.Size = New System.Drawing.Size(28, 19)
        Me.Text102.TabIndex = 105
        '
        'Text103
        '
        Me.Text103.AcceptsReturn = True
        Me.Text103.BackColor = System.Drawing.SystemColors.Window
        Me.Text103.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text103.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text103.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text103.Location = New System.Drawing.Point(171, 130)
        Me.Text103.MaxLength = 0
        Me.Text103.Name = "Text103"
        Me.Text103.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text103.Size = New System.Drawing.Size(28, 19)
        Me.Text103.TabIndex = 104
        '
        'Text104
        '
        Me.Text104.AcceptsReturn = True
        Me.Text104.BackColor = System.Drawing.SystemColors.Window
        Me.Text104.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text104.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text104.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text104.Location = New System.Drawing.Point(207, 130)
        Me.Text104.MaxLength = 0
        Me.Text104.Name = "Text104"
        Me.Text104.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text104.Size = New System.Drawing.Size(28, 19)
        Me.Text104.TabIndex = 103
        '
        'Text105
        '
        Me.Text105.AcceptsReturn = True
        Me.Text105.BackColor = System.Drawing.SystemColors.Window
        Me.Text105.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text105.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text105.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text105.Location = New System.Drawing.Point(63, 151)
        Me.Text105.MaxLength = 0
        Me.Text105.Name = "Text105"
        Me.Text105.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text105.Size = New System.Drawing.Size(28, 19)
        Me.Text105.TabIndex = 102
        '
        'Text106
        '
        Me.Text106.AcceptsReturn = True
        Me.Text106.BackColor = System.Drawing.SystemColors.Window
        Me.Text106.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text106.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text106.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text106.Location = New System.Drawing.Point(99, 151)
        Me.Text106.MaxLength = 0
        Me.Text106.Name = "Text106"
        Me.Text106.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text106.Size = New System.Drawing.Size(28, 19)
        Me.Text106.TabIndex = 101
        '
        'Text107
        '
        Me.Text107.AcceptsReturn = True
        Me.Text107.BackColor = System.Drawing.SystemColors.Window
        Me.Text107.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text107.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text107.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text107.Location = New System.Drawing.Point(135, 151)
        Me.Text107.MaxLength = 0
        Me.Text107.Name = "Text107"
        Me.Text107.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text107.Size = New System.Drawing.Size(28, 19)
        Me.Text107.TabIndex = 100
        '
        'Text108
        '
        Me.Text108.AcceptsReturn = True
        Me.Text108.BackColor = System.Drawing.SystemColors.Window
        Me.Text108.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text108.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text108.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text108.Location = New System.Drawing.Point(171, 151)
        Me.Text108.MaxLength = 0
        Me.Text108.Name = "Text108"
        Me.Text108.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text108.Size = New System.Drawing.Size(28, 19)
        Me.Text108.TabIndex = 99
        '
        'Text109
        '
        Me.Text109.AcceptsReturn = True
        Me.Text109.BackColor = System.Drawing.SystemColors.Window
        Me.Text109.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text109.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text109.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text109.Location = New System.Drawing.Point(207, 151)
        Me.Text109.MaxLength = 0
        Me.Text109.Name = "Text109"
        Me.Text109.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text109.Size = New System.Drawing.Size(28, 19)
        Me.Text109.TabIndex = 98
        '
        'Text110
        '
        Me.Text110.AcceptsReturn = True
        Me.Text110.BackColor = System.Drawing.SystemColors.Window
        Me.Text110.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text110.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text110.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text110.Location = New System.Drawing.Point(63, 172)
        Me.Text110.MaxLength = 0
        Me.Text110.Name = "Text110"
        Me.Text110.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text110.Size = New System.Drawing.Size(28, 19)
        Me.Text110.TabIndex = 97
        '
        'Text111
        '
        Me.Text111.AcceptsReturn = True
        Me.Text111.BackColor = System.Drawing.SystemColors.Window
        Me.Text111.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text111.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text111.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text111.Location = New System.Drawing.Point(99, 172)
        Me.Text111.MaxLength = 0
        Me.Text111.Name = "Text111"
        Me.Text111.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text111.Size = New System.Drawing.Size(28, 19)
        Me.Text111.TabIndex = 96
        '
        'Text112
        '
        Me.Text112.AcceptsReturn = True
        Me.Text112.BackColor = System.Drawing.SystemColors.Window
        Me.Text112.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text112.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text112.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text112.Location = New System.Drawing.Point(135, 172)
        Me.Text112.MaxLength = 0
        Me.Text112.Name = "Text112"
        Me.Text112.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text112.Size = New System.Drawing.Size(28, 19)
        Me.Text112.TabIndex = 95
        '
        'Text113
        '
        Me.Text113.AcceptsReturn = True
        Me.Text113.BackColor = System.Drawing.SystemColors.Window
        Me.Text113.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text113.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text113.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text113.Location = New System.Drawing.Point(171, 172)
        Me.Text113.MaxLength = 0
        Me.Text113.Name = "Text113"
        Me.Text113.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text113.Size = New System.Drawing.Size(28, 19)
        Me.Text113.TabIndex = 94
        '
        'Text114
        '
        Me.Text114.AcceptsReturn = True
        Me.Text114.BackColor = System.Drawing.SystemColors.Window
        Me.Text114.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text114.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text114.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text114.Location = New System.Drawing.Point(207, 172)
        Me.Text114.MaxLength = 0
        Me.Text114.Name = "Text114"
        Me.Text114.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text114.Size = New System.Drawing.Size(28, 19)
        Me.Text114.TabIndex = 93
        '
        'Text115
        '
        Me.Text115.AcceptsReturn = True
        Me.Text115.BackColor = System.Drawing.SystemColors.Window
        Me.Text115.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text115.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text115.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text115.Location = New System.Drawing.Point(63, 193)
        Me.Text115.MaxLength = 0
        Me.Text115.Name = "Text115"
        Me.Text115.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text115.Size = New System.Drawing.Size(28, 19)
        Me.Text115.TabIndex = 92
        '
        'Text116
        '
        Me.Text116.AcceptsReturn = True
        Me.Text116.BackColor = System.Drawing.SystemColors.Window
        Me.Text116.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text116.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text116.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text116.Location = New System.Drawing.Point(99, 193)
        Me.Text116.MaxLength = 0
        Me.Text116.Name = "Text116"
        Me.Text116.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text116.Size = New System.Drawing.Size(28, 19)
        Me.Text116.TabIndex = 91
        '
        'Text117
        '
        Me.Text117.AcceptsReturn = True
        Me.Text117.BackColor = System.Drawing.SystemColors.Window
        Me.Text117.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text117.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text117.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text117.Location = New System.Drawing.Point(135, 193)
        Me.Text117.MaxLength = 0
        Me.Text117.Name = "Text117"
        Me.Text117.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text117.Size = New System.Drawing.Size(28, 19)
        Me.Text117.TabIndex = 90
        '
        'Text118
        '
        Me.Text118.AcceptsReturn = True
        Me.Text118.BackColor = System.Drawing.SystemColors.Window
        Me.Text118.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text118.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text118.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text118.Location = New System.Drawing.Point(171, 193)
        Me.Text118.MaxLength = 0
        Me.Text118.Name = "Text118"
        Me.Text118.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text118.Size = New System.Drawing.Size(28, 19)
        Me.Text118.TabIndex = 89
        '
        'Text119
        '
        Me.Text119.AcceptsReturn = True
        Me.Text119.BackColor = System.Drawing.SystemColors.Window
        Me.Text119.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text119.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text119.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text119.Location = New System.Drawing.Point(207, 193)
        Me.Text119.MaxLength = 0
        Me.Text119.Name = "Text119"
        Me.Text119.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text119.Size = New System.Drawing.Size(28, 19)
        Me.Text119.TabIndex = 88
        '
        'Text120
        '
        Me.Text120.AcceptsReturn = True
        Me.Text120.BackColor = System.Drawing.SystemColors.Window
        Me.Text120.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text120.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text120.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text120.Location = New System.Drawing.Point(63, 214)
        Me.Text120.MaxLength = 0
        Me.Text120.Name = "Text120"
        Me.Text120.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text120.Size = New System.Drawing.Size(28, 19)
        Me.Text120.TabIndex = 87
        '
        'Text121
        '
        Me.Text121.AcceptsReturn = True
        Me.Text121.BackColor = System.Drawing.SystemColors.Window
        Me.Text121.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text121.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text121.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text121.Location = New System.Drawing.Point(99, 214)
        Me.Text121.MaxLength = 0
        Me.Text121.Name = "Text121"
        Me.Text121.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text121.Size = New System.Drawing.Size(28, 19)
        Me.Text121.TabIndex = 86
        '
        'Text122
        '
        Me.Text122.AcceptsReturn = True
        Me.Text122.BackColor = System.Drawing.SystemColors.Window
        Me.Text122.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text122.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text122.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text122.Location = New System.Drawing.Point(135, 214)
        Me.Text122.MaxLength = 0
        Me.Text122.Name = "Text122"
        Me.Text122.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text122.Size = New System.Drawing.Size(28, 19)
        Me.Text122.TabIndex = 85
        '
        'Text123
        '
        Me.Text123.AcceptsReturn = True
        Me.Text123.BackColor = System.Drawing.SystemColors.Window
        Me.Text123.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text123.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text123.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text123.Location = New System.Drawing.Point(171, 214)
        Me.Text123.MaxLength = 0
        Me.Text123.Name = "Text123"
        Me.Text123.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text123.Size = New System.Drawing.Size(28, 19)
        Me.Text123.TabIndex = 84
        '
        'Text124
        '
        Me.Text124.AcceptsReturn = True
        Me.Text124.BackColor = System.Drawing.SystemColors.Window
        Me.Text124.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text124.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text124.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text124.Location = New System.Drawing.Point(207, 214)
        Me.Text124.MaxLength = 0
        Me.Text124.Name = "Text124"
        Me.Text124.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text124.Size = New System.Drawing.Size(28, 19)
        Me.Text124.TabIndex = 83
        '
        'Text125
        '
        Me.Text125.AcceptsReturn = True
        Me.Text125.BackColor = System.Drawing.SystemColors.Window
        Me.Text125.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text125.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text125.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text125.Location = New System.Drawing.Point(63, 235)
        Me.Text125.MaxLength = 0
        Me.Text125.Name = "Text125"
        Me.Text125.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text125.Size = New System.Drawing.Size(28, 19)
        Me.Text125.TabIndex = 82
        '
        'Text126
        '
        Me.Text126.AcceptsReturn = True
        Me.Text126.BackColor = System.Drawing.SystemColors.Window
        Me.Text126.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text126.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text126.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text126.Location = New System.Drawing.Point(99, 235)
        Me.Text126.MaxLength = 0
        Me.Text126.Name = "Text126"
        Me.Text126.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text126.Size = New System.Drawing.Size(28, 19)
        Me.Text126.TabIndex = 81
        '
        'Text127
        '
        Me.Text127.AcceptsReturn = True
        Me.Text127.BackColor = System.Drawing.SystemColors.Window
        Me.Text127.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text127.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text127.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text127.Location = New System.Drawing.Point(135, 235)
        Me.Text127.MaxLength = 0
        Me.Text127.Name = "Text127"
        Me.Text127.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text127.Size = New System.Drawing.Size(28, 19)
        Me.Text127.TabIndex = 80
        '
        'Text128
        '
        Me.Text128.AcceptsReturn = True
        Me.Text128.BackColor = System.Drawing.SystemColors.Window
        Me.Text128.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text128.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text128.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text128.Location = New System.Drawing.Point(171, 235)
        Me.Text128.MaxLength = 0
        Me.Text128.Name = "Text128"
        Me.Text128.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text128.Size = New System.Drawing.Size(28, 19)
        Me.Text128.TabIndex = 79
        '
        'Text129
        '
        Me.Text129.AcceptsReturn = True
        Me.Text129.BackColor = System.Drawing.SystemColors.Window
        Me.Text129.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text129.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text129.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text129.Location = New System.Drawing.Point(207, 235)
        Me.Text129.MaxLength = 0
        Me.Text129.Name = "Text129"
        Me.Text129.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text129.Size = New System.Drawing.Size(28, 19)
        Me.Text129.TabIndex = 78
        '
        'Text130
        '
        Me.Text130.AcceptsReturn = True
        Me.Text130.BackColor = System.Drawing.SystemColors.Window
        Me.Text130.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text130.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text130.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text130.Location = New System.Drawing.Point(63, 256)
        Me.Text130.MaxLength = 0
        Me.Text130.Name = "Text130"
        Me.Text130.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text130.Size = New System.Drawing.Size(28, 19)
        Me.Text130.TabIndex = 77
        '
        'Text131
        '
        Me.Text131.AcceptsReturn = True
        Me.Text131.BackColor = System.Drawing.SystemColors.Window
        Me.Text131.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text131.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text131.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text131.Location = New System.Drawing.Point(99, 256)
        Me.Text131.MaxLength = 0
        Me.Text131.Name = "Text131"
        Me.Text131.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text131.Size = New System.Drawing.Size(28, 19)
        Me.Text131.TabIndex = 76
        '
        'Text132
        '
        Me.Text132.AcceptsReturn = True
        Me.Text132.BackColor = System.Drawing.SystemColors.Window
        Me.Text132.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text132.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text132.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text132.Location = New System.Drawing.Point(135, 256)
        Me.Text132.MaxLength = 0
        Me.Text132.Name = "Text132"
        Me.Text132.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text132.Size = New System.Drawing.Size(28, 19)
        Me.Text132.TabIndex = 75
        '
        'Text133
        '
        Me.Text133.AcceptsReturn = True
        Me.Text133.BackColor = System.Drawing.SystemColors.Window
        Me.Text133.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text133.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text133.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text133.Location = New System.Drawing.Point(171, 256)
        Me.Text133.MaxLength = 0
        Me.Text133.Name = "Text133"
        Me.Text133.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text133.Size = New System.Drawing.Size(28, 19)
        Me.Text133.TabIndex = 74
        '
        'Text134
        '
        Me.Text134.AcceptsReturn = True
        Me.Text134.BackColor = System.Drawing.SystemColors.Window
        Me.Text134.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text134.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text134.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text134.Location = New System.Drawing.Point(207, 256)
        Me.Text134.MaxLength = 0
        Me.Text134.Name = "Text134"
        Me.Text134.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text134.Size = New System.Drawing.Size(28, 19)
        Me.Text134.TabIndex = 73
        '
        'Text135
        '
        Me.Text135.AcceptsReturn = True
        Me.Text135.BackColor = System.Drawing.SystemColors.Window
        Me.Text135.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text135.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text135.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text135.Location = New System.Drawing.Point(63, 277)
        Me.Text135.MaxLength = 0
        Me.Text135.Name = "Text135"
        Me.Text135.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text135.Size = New System.Drawing.Size(28, 19)
        Me.Text135.TabIndex = 72
        '
        'Text136
        '
        Me.Text136.AcceptsReturn = True
        Me.Text136.BackColor = System.Drawing.SystemColors.Window
        Me.Text136.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text136.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text136.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text136.Location = New System.Drawing.Point(99, 277)
        Me.Text136.MaxLength = 0
        Me.Text136.Name = "Text136"
        Me.Text136.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text136.Size = New System.Drawing.Size(28, 19)
        Me.Text136.TabIndex = 71
        '
        'Text137
        '
        Me.Text137.AcceptsReturn = True
        Me.Text137.BackColor = System.Drawing.SystemColors.Window
        Me.Text137.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text137.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text137.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text137.Location = New System.Drawing.Point(135, 277)
        Me.Text137.MaxLength = 0
        Me.Text137.Name = "Text137"
        Me.Text137.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text137.Size = New System.Drawing.Size(28, 19)
        Me.Text137.TabIndex = 70
        '
        'Text138
        '
        Me.Text138.AcceptsReturn = True
        Me.Text138.BackColor = System.Drawing.SystemColors.Window
        Me.Text138.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text138.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text138.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text138.Location = New System.Drawing.Point(171, 277)
        Me.Text138.MaxLength = 0
        Me.Text138.Name = "Text138"
        Me.Text138.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text138.Size = New System.Drawing.Size(28, 19)
        Me.Text138.TabIndex = 69
        '
        'Text139
        '
        Me.Text139.AcceptsReturn = True
        Me.Text139.BackColor = System.Drawing.SystemColors.Window
        Me.Text139.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text139.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text139.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text139.Location = New System.Drawing.Point(207, 277)
        Me.Text139.MaxLength = 0
        Me.Text139.Name = "Text139"
        Me.Text139.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text139.Size = New System.Drawing.Size(28, 19)
        Me.Text139.TabIndex = 68
        '
        'Text140
        '
        Me.Text140.AcceptsReturn = True
        Me.Text140.BackColor = System.Drawing.SystemColors.Window
        Me.Text140.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text140.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text140.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text140.Location = New System.Drawing.Point(63, 298)
        Me.Text140.MaxLength = 0
        Me.Text140.Name = "Text140"
        Me.Text140.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text140.Size = New System.Drawing.Size(28, 19)
        Me.Text140.TabIndex = 67
        '
        'Text141
        '
        Me.Text141.AcceptsReturn = True
        Me.Text141.BackColor = System.Drawing.SystemColors.Window
        Me.Text141.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text141.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text141.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text141.Location = New System.Drawing.Point(99, 298)
        Me.Text141.MaxLength = 0
        Me.Text141.Name = "Text141"
        Me.Text141.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text141.Size = New System.Drawing.Size(28, 19)
        Me.Text141.TabIndex = 66
        '
        'Text142
        '
        Me.Text142.AcceptsReturn = True
        Me.Text142.BackColor = System.Drawing.SystemColors.Window
        Me.Text142.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text142.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text142.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text142.Location = New System.Drawing.Point(135, 298)
        Me.Text142.MaxLength = 0
        Me.Text142.Name = "Text142"
        Me.Text142.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text142.Size = New System.Drawing.Size(28, 19)
        Me.Text142.TabIndex = 65
        '
        'Text143
        '
        Me.Text143.AcceptsReturn = True
        Me.Text143.BackColor = System.Drawing.SystemColors.Window
        Me.Text143.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text143.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text143.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text143.Location = New System.Drawing.Point(171, 298)
        Me.Text143.MaxLength = 0
        Me.Text143.Name = "Text143"
        Me.Text143.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text143.Size = New System.Drawing.Size(28, 19)
        Me.Text143.TabIndex = 64
        '
        'Text144
        '
        Me.Text144.AcceptsReturn = True
        Me.Text144.BackColor = System.Drawing.SystemColors.Window
        Me.Text144.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text144.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text144.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text144.Location = New System.Drawing.Point(207, 298)
        Me.Text144.MaxLength = 0
        Me.Text144.Name = "Text144"
        Me.Text144.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text144.Size = New System.Drawing.Size(28, 19)
        Me.Text144.TabIndex = 63
        '
        'Text145
        '
        Me.Text145.AcceptsReturn = True
        Me.Text145.BackColor = System.Drawing.SystemColors.Window
        Me.Text145.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text145.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text145.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text145.Location = New System.Drawing.Point(63, 319)
        Me.Text145.MaxLength = 0
        Me.Text145.Name = "Text145"
        Me.Text145.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text145.Size = New System.Drawing.Size(28, 19)
        Me.Text145.TabIndex = 62
        '
        'Text146
        '
        Me.Text146.AcceptsReturn = True
        Me.Text146.BackColor = System.Drawing.SystemColors.Window
        Me.Text146.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text146.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text146.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text146.Location = New System.Drawing.Point(99, 319)
        Me.Text146.MaxLength = 0
        Me.Text146.Name = "Text146"
        Me.Text146.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text146.Size = New System.Drawing.Size(28, 19)
        Me.Text146.TabIndex = 61
        '
        'Text147
        '
        Me.Text147.AcceptsReturn = True
        Me.Text147.BackColor = System.Drawing.SystemColors.Window
        Me.Text147.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text147.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text147.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text147.Location = New System.Drawing.Point(135, 319)
        Me.Text147.MaxLength = 0
        Me.Text147.Name = "Text147"
        Me.Text147.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text147.Size = New System.Drawing.Size(28, 19)
        Me.Text147.TabIndex = 60
        '
        'Text148
        '
        Me.Text148.AcceptsReturn = True
        Me.Text148.BackColor = System.Drawing.SystemColors.Window
        Me.Text148.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text148.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text148.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text148.Location = New System.Drawing.Point(171, 319)
        Me.Text148.MaxLength = 0
        Me.Text148.Name = "Text148"
        Me.Text148.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text148.Size = New System.Drawing.Size(28, 19)
        Me.Text148.TabIndex = 59
        '
        'Text149
        '
        Me.Text149.AcceptsReturn = True
        Me.Text149.BackColor = System.Drawing.SystemColors.Window
        Me.Text149.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text149.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text149.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text149.Location = New System.Drawing.Point(207, 319)
        Me.Text149.MaxLength = 0
        Me.Text149.Name = "Text149"
        Me.Text149.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text149.Size = New System.Drawing.Size(28, 19)
        Me.Text149.TabIndex = 58
        '
        'Text150
        '
        Me.Text150.AcceptsReturn = True
        Me.Text150.BackColor = System.Drawing.SystemColors.Window
        Me.Text150.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text150.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text150.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text150.Location = New System.Drawing.Point(63, 340)
        Me.Text150.MaxLength = 0
        Me.Text150.Name = "Text150"
        Me.Text150.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text150.Size = New System.Drawing.Size(28, 19)
        Me.Text150.TabIndex = 57
        '
        'Text151
        '
        Me.Text151.AcceptsReturn = True
        Me.Text151.BackColor = System.Drawing.SystemColors.Window
        Me.Text151.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text151.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text151.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text151.Location = New System.Drawing.Point(99, 340)
        Me.Text151.MaxLength = 0
        Me.Text151.Name = "Text151"
        Me.Text151.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text151.Size = New System.Drawing.Size(28, 19)
        Me.Text151.TabIndex = 56
        '
        'Text152
        '
        Me.Text152.AcceptsReturn = True
        Me.Text152.BackColor = System.Drawing.SystemColors.Window
        Me.Text152.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text152.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text152.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text152.Location = New System.Drawing.Point(135, 340)
        Me.Text152.MaxLength = 0
        Me.Text152.Name = "Text152"
        Me.Text152.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text152.Size = New System.Drawing.Size(28, 19)
        Me.Text152.TabIndex = 55
        '
        'Text153
        '
        Me.Text153.AcceptsReturn = True
        Me.Text153.BackColor = System.Drawing.SystemColors.Window
        Me.Text153.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text153.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text153.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text153.Location = New System.Drawing.Point(171, 340)
        Me.Text153.MaxLength = 0
        Me.Text153.Name = "Text153"
        Me.Text153.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text153.Size = New System.Drawing.Size(28, 19)
        Me.Text153.TabIndex = 54
        '
        'Text154
        '
        Me.Text154.AcceptsReturn = True
        Me.Text154.BackColor = System.Drawing.SystemColors.Window
        Me.Text154.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text154.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text154.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text154.Location = New System.Drawing.Point(207, 340)
        Me.Text154.MaxLength = 0
        Me.Text154.Name = "Text154"
        Me.Text154.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text154.Size = New System.Drawing.Size(28, 19)
        Me.Text154.TabIndex = 53
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.Location = New System.Drawing.Point(9, 48)
        Me.Label29.Name = "Label29"
        Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label29.Size = New System.Drawing.Size(40, 13)
        Me.Label29.TabIndex = 144
        Me.Label29.Text = "ライン１"
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label30.Location = New System.Drawing.Point(72, 18)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label30.Size = New System.Drawing.Size(163, 13)
        Me.Label30.TabIndex = 143
        Me.Label30.Text = "始点　　　　　　　終点　　　　太さ"
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label31.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label31.Location = New System.Drawing.Point(69, 31)
        Me.Label31.Name = "Label31"
        Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label31.Size = New System.Drawing.Size(139, 13)
        Me.Label31.TabIndex = 142
        Me.Label31.Text = "行　　　カラム　　行　　　カラム"
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label32.Location = New System.Drawing.Point(9, 72)
        Me.Label32.Name = "Label32"
        Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label32.Size = New System.Drawing.Size(40, 13)
        Me.Label32.TabIndex = 141
        Me.Label32.Text = "ライン２"
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label33.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.Location = New System.Drawing.Point(9, 93)
        Me.Label33.Name = "Label33"
        Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label33.Size = New System.Drawing.Size(40, 13)
        Me.Label33.TabIndex = 140
        Me.Label33.Text = "ライン３"
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label34.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label34.Location = New System.Drawing.Point(9, 114)
        Me.Label34.Name = "Label34"
        Me.Label34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label34.Size = New System.Drawing.Size(40, 13)
        Me.Label34.TabIndex = 139
        Me.Label34.Text = "ライン４"
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label35.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label35.Location = New System.Drawing.Point(9, 135)
        Me.Label35.Name = "Label35"
        Me.Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label35.Size = New System.Drawing.Size(40, 13)
        Me.Label35.TabIndex = 138
        Me.Label35.Text = "ライン５"
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label36.Location = New System.Drawing.Point(9, 153)
        Me.Label36.Name = "Label36"
        Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label36.Size = New System.Drawing.Size(40, 13)
        Me.Label36.TabIndex = 137
        Me.Label36.Text = "ライン６"
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label37.Location = New System.Drawing.Point(9, 174)
        Me.Label37.Name = "Label37"
        Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label37.Size = New System.Drawing.Size(40, 13)
        Me.Label37.TabIndex = 136
        Me.Label37.Text = "ライン７"
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label38.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label38.Location = New System.Drawing.Point(9, 195)
        Me.Label38.Name = "Label38"
        Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label38.Size = New System.Drawing.Size(40, 13)
        Me.Label38.TabIndex = 135
        Me.Label38.Text = "ライン８"
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label39.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label39.Location = New System.Drawing.Point(9, 216)
        Me.Label39.Name = "Label39"
        Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label39.Size = New System.Drawing.Size(40, 13)
        Me.Label39.TabIndex = 134
        Me.Label39.Text = "ライン９"
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label40.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label40.Location = New System.Drawing.Point(9, 237)
        Me.Label40.Name = "Label40"
        Me.Label40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label40.Size = New System.Drawing.Size(49, 13)
        Me.Label40.TabIndex = 133
        Me.Label40.Text = "ライン１０"
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label41.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label41.Location = New System.Drawing.Point(9, 258)
        Me.Label41.Name = "Label41"
        Me.Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label41.Size = New System.Drawing.Size(49, 13)
        Me.Label41.TabIndex = 132
        Me.Label41.Text = "ライン１１"
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label42.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label42.Location = New System.Drawing.Point(9, 279)
        Me.Label42.Name = "Label42"
        Me.Label42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label42.Size = New System.Drawing.Size(49, 13)
        Me.Label42.TabIndex = 131
        Me.Label42.Text = "ライン１２"
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label43.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label43.Location = New System.Drawing.Point(9, 300)
        Me.Label43.Name = "Label43"
        Me.Label43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label43.Size = New System.Drawing.Size(49, 13)
        Me.Label43.TabIndex = 130
        Me.Label43.Text = "ライン１３"
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label44.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label44.Location = New System.Drawing.Point(9, 321)
        Me.Label44.Name = "Label44"
        Me.Label44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label44.Size = New System.Drawing.Size(49, 13)
        Me.Label44.TabIndex = 129
        Me.Label44.Text = "ライン１４"
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label45.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label45.Location = New System.Drawing.Point(9, 342)
        Me.Label45.Name = "Label45"
        Me.Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label45.Size = New System.Drawing.Size(49, 13)
        Me.Label45.TabIndex = 128
        Me.Label45.Text = "ライン１５"
        '
        'Frame3
        '
        Me.Frame3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Frame3.Controls.Add(Me.Text40)
        Me.Frame3.Controls.Add(Me.Text39)
        Me.Frame3.Controls.Add(Me.Text38)
        Me.Frame3.Controls.Add(Me.Text37)
        Me.Frame3.Controls.Add(Me.Text36)
        Me.Frame3.Controls.Add(Me.Text35)
        Me.Frame3.Controls.Add(Me.Text34)
        Me.Frame3.Controls.Add(Me.Text33)
        Me.Frame3.Controls.Add(Me.Text32)
        Me.Frame3.Controls.Add(Me.Text31)
        Me.Frame3.Controls.Add(Me.Text30)
        Me.Frame3.Controls.Add(Me.Text29)
        Me.Frame3.Controls.Add(Me.Text28)
        Me.Frame3.Controls.Add(Me.Text27)
        Me.Frame3.Controls.Add(Me.Text26)
        Me.Frame3.Controls.Add(Me.Text25)
        Me.Frame3.Controls.Add(Me.Text24)
        Me.Frame3.Controls.Add(Me.Text23)
        Me.Frame3.Controls.Add(Me.Text22)
        Me.Frame3.Controls.Add(Me.Text21)
        Me.Frame3.Controls.Add(Me.Text20)
        Me.Frame3.Controls.Add(Me.Text19)
        Me.Frame3.Controls.Add(Me.Text18)
        Me.Frame3.Controls.Add(Me.Text17)
        Me.Frame3.Controls.Add(Me.Text16)
        Me.Frame3.Controls.Add(Me.Text15)
        Me.Frame3.Controls.Add(Me.Text14)
        Me.Frame3.Controls.Add(Me.Text13)
        Me.Frame3.Controls.Add(Me.Text12)
        Me.Frame3.Controls.Add(Me.Text11)
        Me.Frame3.Controls.Add(Me.Text10)
        Me.Frame3.Controls.Add(Me.Text9)
        Me.Frame3.Controls.Add(Me.Text8)
        Me.Frame3.Controls.Add(Me.Text7)
        Me.Frame3.Controls.Add(Me.Text6)
        Me.Frame3.Controls.Add(Me.Text5)
        Me.Frame3.Controls.Add(Me.Text4)
        Me.Frame3.Controls.Add(Me.Text3)
        Me.Frame3.Controls.Add(Me.Text2)
        Me.Frame3.Controls.Add(Me.Text1)
        Me.Frame3.Controls.Add(Me.Label11)
        Me.Frame3.Controls.Add(Me.Label10)
        Me.Frame3.Controls.Add(Me.Label9)
        Me.Frame3.Controls.Add(Me.Label8)
        Me.Frame3.Controls.Add(Me.Label7)
        Me.Frame3.Controls.Add(Me.Label6)
        Me.Frame3.Controls.Add(Me.Label5)
        Me.Frame3.Controls.Add(Me.Label4)
        Me.Frame3.Controls.Add(Me.Label3)
        Me.Frame3.Controls.Add(Me.Label2)
        Me.Frame3.Controls.Add(Me.Label1)
        Me.Frame3.Controls.Add(Me.ShapeContainer2)
        Me.Frame3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame3.Location = New System.Drawing.Point(0, 21)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame3.Size = New System.Drawing.Size(607, 328)
        Me.Frame3.TabIndex = 0
        Me.Frame3.TabStop = False
        Me.Frame3.Text = "固定の印刷情報設定"
        '
        'Text40
        '
        Me.Text40.AcceptsReturn = True
        Me.Text40.BackColor = System.Drawing.SystemColors.Window
        Me.Text40.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text40.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text40.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text40.Location = New System.Drawing.Point(195, 278)
        Me.Text40.MaxLength = 0
        Me.Text40.Name = "Text40"
        Me.Text40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text40.Size = New System.Drawing.Size(37, 19)
        Me.Text40.TabIndex = 40
        '
        'Text39
        '
        Me.Text39.AcceptsReturn = True
        Me.Text39.BackColor = System.Drawing.SystemColors.Window
        Me.Text39.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text39.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text39.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text39.Location = New System.Drawing.Point(147, 278)
        Me.Text39.MaxLength = 0
        Me.Text39.Name = "Text39"
        Me.Text39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text39.Size = New System.Drawing.Size(37, 19)
        Me.Text39.TabIndex = 39
        '
        'Text38
        '
        Me.Text38.AcceptsReturn = True
        Me.Text38.BackColor = System.Drawing.SystemColors.Window
        Me.Text38.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text38.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text38.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text38.Location = New System.Drawing.Point(105, 278)
        Me.Text38.MaxLength = 0
        Me.Text38.Name = "Text38"
        Me.Text38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text38.Size = New System.Drawing.Size(37, 19)
        Me.Text38.TabIndex = 38
        '
        'Text37
        '
        Me.Text37.AcceptsReturn = True
        Me.Text37.BackColor = System.Drawing.SystemColors.Window
        Me.Text37.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text37.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text37.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text37.Location = New System.Drawing.Point(195, 252)
        Me.Text37.MaxLength = 0
        Me.Text37.Name = "Text37"
        Me.Text37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text37.Size = New System.Drawing.Size(37, 19)
        Me.Text37.TabIndex = 37
        '
        'Text36
        '
        Me.Text36.AcceptsReturn = True
        Me.Text36.BackColor = System.Drawing.SystemColors.Window
        Me.Text36.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text36.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text36.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text36.Location = New System.Drawing.Point(147, 252)
        Me.Text36.MaxLength = 0
        Me.Text36.Name = "Text36"
        Me.Text36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text36.Size = New System.Drawing.Size(37, 19)
        Me.Text36.TabIndex = 36
        '
        'Text35
        '
        Me.Text35.AcceptsReturn = True
        Me.Text35.BackColor = System.Drawing.SystemColors.Window
        Me.Text35.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text35.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text35.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text35.Location = New System.Drawing.Point(105, 252)
        Me.Text35.MaxLength = 0
        Me.Text35.Name = "Text35"
        Me.Text35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text35.Size = New System.Drawing.Size(37, 19)
        Me.Text35.TabIndex = 35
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
        Me.Text34.TabIndex = 34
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
        Me.Text33.TabIndex = 33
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
        Me.Text32.TabIndex = 32
        '
        'Text31
        '
        Me.Text31.AcceptsReturn = True
        Me.Text31.BackColor = System.Drawing.SystemColors.Window
        Me.Text31.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text31.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text31.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text31.Location = New System.Drawing.Point(195, 195)
        Me.Text31.MaxLength = 0
        Me.Text31.Name = "Text31"
        Me.Text31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text31.Size = New System.Drawing.Size(37, 19)
        Me.Text31.TabIndex = 31
        '
        'Text30
        '
        Me.Text30.AcceptsReturn = True
        Me.Text30.BackColor = System.Drawing.SystemColors.Window
        Me.Text30.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text30.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text30.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text30.Location = New System.Drawing.Point(150, 195)
        Me.Text30.MaxLength = 0
        Me.Text30.Name = "Text30"
        Me.Text30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text30.Size = New System.Drawing.Size(37, 19)
        Me.Text30.TabIndex = 30
        '
        'Text29
        '
        Me.Text29.AcceptsReturn = True
        Me.Text29.BackColor = System.Drawing.SystemColors.Window
        Me.Text29.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text29.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text29.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text29.Location = New System.Drawing.Point(105, 195)
        Me.Text29.MaxLength = 0
        Me.Text29.Name = "Text29"
        Me.Text29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text29.Size = New System.Drawing.Size(37, 19)
        Me.Text29.TabIndex = 29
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
        Me.Text28.TabIndex = 28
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
        Me.Text27.TabIndex = 27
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
        Me.Text26.TabIndex = 26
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
        Me.Text25.TabIndex = 25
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
        Me.Text24.TabIndex = 24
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
        Me.Text23.TabIndex = 23
        '
        'Text22
        '
        Me.Text22.AcceptsReturn = True
        Me.Text22.BackColor = System.Drawing.SystemColors.Window
        Me.Text22.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text22.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text22.Location = New System.Drawing.Point(195, 116)
        Me.Text22.MaxLength = 0
        Me.Text22.Name = "Text22"
        Me.Text22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text22.Size = New System.Drawing.Size(37, 19)
        Me.Text22.TabIndex = 22
        '
        'Text21
        '
        Me.Text21.AcceptsReturn = True
        Me.Text21.BackColor = System.Drawing.SystemColors.Window
        Me.Text21.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text21.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text21.Location = New System.Drawing.Point(150, 116)
        Me.Text21.MaxLength = 0
        Me.Text21.Name = "Text21"
        Me.Text21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text21.Size = New System.Drawing.Size(37, 19)
        Me.Text21.TabIndex = 21
        '
        'Text20
        '
        Me.Text20.AcceptsReturn = True
        Me.Text20.BackColor = System.Drawing.SystemColors.Window
        Me.Text20.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text20.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text20.Location = New System.Drawing.Point(105, 116)
        Me.Text20.MaxLength = 0
        Me.Text20.Name = "Text20"
        Me.Text20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text20.Size = New System.Drawing.Size(37, 19)
        Me.Text20.TabIndex = 20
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
        Me.Text19.TabIndex = 19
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
        Me.Text18.TabIndex = 18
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
        Me.Text17.TabIndex = 17
        '
        'Text16
        '
        Me.Text16.AcceptsReturn = True
        Me.Text16.BackColor = System.Drawing.SystemColors.Window
        Me.Text16.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text16.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text16.Location = New System.Drawing.Point(195, 60)
        Me.Text16.MaxLength = 0
        Me.Text16.Name = "Text16"
        Me.Text16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text16.Size = New System.Drawing.Size(37, 19)
        Me.Text16.TabIndex = 16
        '
        'Text15
        '
        Me.Text15.AcceptsReturn = True
        Me.Text15.BackColor = System.Drawing.SystemColors.Window
        Me.Text15.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text15.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text15.Location = New System.Drawing.Point(150, 60)
        Me.Text15.MaxLength = 0
        Me.Text15.Name = "Text15"
        Me.Text15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text15.Size = New System.Drawing.Size(37, 19)
        Me.Text15.TabIndex = 15
        '
        'Text14
        '
        Me.Text14.AcceptsReturn = True
        Me.Text14.BackColor = System.Drawing.SystemColors.Window
        Me.Text14.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text14.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text14.Location = New System.Drawing.Point(105, 60)
        Me.Text14.MaxLength = 0
        Me.Text14.Name = "Text14"
        Me.Text14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text14.Size = New System.Drawing.Size(37, 19)
        Me.Text14.TabIndex = 14
        '
        'Text13
        '
        Me.Text13.AcceptsReturn = True
        Me.Text13.BackColor = System.Drawing.SystemColors.Window
        Me.Text13.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text13.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text13.Location = New System.Drawing.Point(195, 34)
        Me.Text13.MaxLength = 0
        Me.Text13.Name = "Text13"
        Me.Text13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text13.Size = New System.Drawing.Size(37, 19)
        Me.Text13.TabIndex = 13
        '
        'Text12
        '
        Me.Text12.AcceptsReturn = True
        Me.Text12.BackColor = System.Drawing.SystemColors.Window
        Me.Text12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text12.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text12.Location = New System.Drawing.Point(150, 34)
        Me.Text12.MaxLength = 0
        Me.Text12.Name = "Text12"
        Me.Text12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text12.Size = New System.Drawing.Size(34, 19)
        Me.Text12.TabIndex = 12
        '
        'Text11
        '
        Me.Text11.AcceptsReturn = True
        Me.Text11.BackColor = System.Drawing.SystemColors.Window
        Me.Text11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text11.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Text11.Location = New System.Drawing.Point(105, 34)
        Me.Text11.MaxLength = 0
        Me.Text11.Name = "Text11"
        Me.Text11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text11.Size = New System.Drawing.Size(37, 19)
        Me.Text11.TabIndex = 11
        '
        'Text10
        '
        Me.Text10.AcceptsReturn = True
        Me.Text10.BackColor = System.Drawing.SystemColors.Window
        Me.Text10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text10.Location = New System.Drawing.Point(254, 276)
        Me.Text10.MaxLength = 0
        Me.Text10.Name = "Text10"
        Me.Text10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text10.Size = New System.Drawing.Size(340, 19)
        Me.Text10.TabIndex = 10
        '
        'Text9
        '
        Me.Text9.AcceptsReturn = True
        Me.Text9.BackColor = System.Drawing.SystemColors.Window
        Me.Text9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text9.Location = New System.Drawing.Point(254, 249)
        Me.Text9.MaxLength = 0
        Me.Text9.Name = "Text9"
        Me.Text9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text9.Size = New System.Drawing.Size(340, 19)
        Me.Text9.TabIndex = 9
        '
        'Text8
        '
        Me.Text8.AcceptsReturn = True
        Me.Text8.BackColor = System.Drawing.SystemColors.Window
        Me.Text8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text8.Location = New System.Drawing.Point(252, 222)
        Me.Text8.MaxLength = 0
        Me.Text8.Name = "Text8"
        Me.Text8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text8.Size = New System.Drawing.Size(340, 19)
        Me.Text8.TabIndex = 8
        '
        'Text7
        '
        Me.Text7.AcceptsReturn = True
        Me.Text7.BackColor = System.Drawing.SystemColors.Window
        Me.Text7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text7.Location = New System.Drawing.Point(254, 195)
        Me.Text7.MaxLength = 0
        Me.Text7.Name = "Text7"
        Me.Text7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text7.Size = New System.Drawing.Size(340, 19)
        Me.Text7.TabIndex = 7
        '
        'Text6
        '
        Me.Text6.AcceptsReturn = True
        Me.Text6.BackColor = System.Drawing.SystemColors.Window
        Me.Text6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text6.Location = New System.Drawing.Point(254, 168)
        Me.Text6.MaxLength = 0
        Me.Text6.Name = "Text6"
        Me.Text6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text6.Size = New System.Drawing.Size(340, 19)
        Me.Text6.TabIndex = 6
        '
        'Text5
        '
        Me.Text5.AcceptsReturn = True
        Me.Text5.BackColor = System.Drawing.SystemColors.Window
        Me.Text5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text5.Location = New System.Drawing.Point(254, 141)
        Me.Text5.MaxLength = 0
        Me.Text5.Name = "Text5"
        Me.Text5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text5.Size = New System.Drawing.Size(340, 19)
        Me.Text5.TabIndex = 5
        '
        'Text4
        '
        Me.Text4.AcceptsReturn = True
        Me.Text4.BackColor = System.Drawing.SystemColors.Window
        Me.Text4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text4.Location = New System.Drawing.Point(254, 114)
        Me.Text4.MaxLength = 0
        Me.Text4.Name = "Text4"
        Me.Text4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text4.Size = New System.Drawing.Size(340, 19)
        Me.Text4.TabIndex = 4
        '
        'Text3
        '
        Me.Text3.AcceptsReturn = True
        Me.Text3.BackColor = System.Drawing.SystemColors.Window
        Me.Text3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text3.Location = New System.Drawing.Point(254, 87)
        Me.Text3.MaxLength = 0
        Me.Text3.Name = "Text3"
        Me.Text3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text3.Size = New System.Drawing.Size(340, 19)
        Me.Text3.TabIndex = 3
        '
        'Text2
        '
        Me.Text2.AcceptsReturn = True
        Me.Text2.BackColor = System.Drawing.SystemColors.Window
        Me.Text2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text2.Location = New System.Drawing.Point(254, 60)
        Me.Text2.MaxLength = 0
        Me.Text2.Name = "Text2"
        Me.Text2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text2.Size = New System.Drawing.Size(340, 19)
        Me.Text2.TabIndex = 2
        '
        'Text1
        '
        Me.Text1.AcceptsReturn = True
        Me.Text1.BackColor = System.Drawing.SystemColors.Window
        Me.Text1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.Location = New System.Drawing.Point(254, 34)
        Me.Text1.MaxLength = 0
        Me.Text1.Name = "Text1"
        Me.Text1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text1.Size = New System.Drawing.Size(340, 19)
        Me.Text1.TabIndex = 1
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(117, 12)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(133, 16)
        Me.Label11.TabIndex = 51
        Me.Label11.Text = "行　　カラム  　ポイント"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(10, 282)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(84, 13)
        Me.Label10.TabIndex = 50
        Me.Label10.Text = "テキスト項目１０"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(12, 228)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(82, 13)
        Me.Label9.TabIndex = 49
        Me.Label9.Text = "テキスト項目８"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(12, 252)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(82, 13)
        Me.Label8.TabIndex = 48
        Me.Label8.Text = "テキスト項目９"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(12, 201)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(82, 13)
        Me.Label7.TabIndex = 47
        Me.Label7.Text = "テキスト項目７"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(12, 174)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(79, 16)
        Me.Label6.TabIndex = 46
        Me.Label6.Text = "テキスト項目６"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(18, 66)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(76, 16)
        Me.Label5.TabIndex = 45
        Me.Label5.Text = "テキスト項目２"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(15, 144)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(79, 19)
        Me.Label4.TabIndex = 44
        Me.Label4.Text = "テキスト項目５"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(15, 117)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(79, 16)
        Me.Label3.TabIndex = 43
        Me.Label3.Text = "テキスト項目４"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(18, 90)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(76, 16)
        Me.Label2.TabIndex = 42
        Me.Label2.Text = "テキスト項目３"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(18, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(76, 19)
        Me.Label1.TabIndex = 41
        Me.Label1.Text = "テキスト項目１"
        '
        'Form9
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(872, 499)
        Me.Controls.Add(Me.Command1)
        Me.Controls.Add(Me.Frame4)
        Me.Controls.Add(Me.Frame3)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(4, 23)
        Me.Name = "Form9"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text = "罫線・固定情報設定"
        Me.Frame4.ResumeLayout(False)
        Me.Frame4.PerformLayout()
        Me.Frame3.ResumeLayout(False)
        Me.Frame3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
