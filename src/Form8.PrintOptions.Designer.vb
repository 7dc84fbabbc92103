Partial Class Form8
    Inherits System.Windows.Forms.Form

    Public WithEvents Label18 As System.Windows.Forms.Label
    Public WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents Shape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents Text80 As System.Windows.Forms.TextBox
    Public WithEvents Frame5 As System.Windows.Forms.GroupBox
    Public WithEvents Command2 As System.Windows.Forms.Button
    Public WithEvents Combo1 As System.Windows.Forms.ComboBox
    Public WithEvents Option2 As System.Windows.Forms.RadioButton
    Public WithEvents Option1 As System.Windows.Forms.RadioButton
    Public WithEvents Check1 As System.Windows.Forms.CheckBox
    Public WithEvents Label28 As System.Windows.Forms.Label
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents Command1 As System.Windows.Forms.Button
    Public WithEvents _Label29_10 As System.Windows.Forms.Label
    Public WithEvents _Label29_9 As System.Windows.Forms.Label
    Public WithEvents _Label29_8 As System.Windows.Forms.Label
    Public WithEvents _Label29_7 As System.Windows.Forms.Label
    Public WithEvents _Label29_6 As System.Windows.Forms.Label
    Public WithEvents _Label29_5 As System.Windows.Forms.Label
    Public WithEvents _Label29_4 As System.Windows.Forms.Label
    Public WithEvents _Label29_3 As System.Windows.Forms.Label
    Public WithEvents _Label29_2 As System.Windows.Forms.Label
    Public WithEvents _Label29_1 As System.Windows.Forms.Label
    Public WithEvents _Label29_0 As System.Windows.Forms.Label
    Public WithEvents Line13 As Microsoft.VisualBasic.PowerPacks.LineShape
    Public WithEvents Label29 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Line24 As klog2.LineShapeArray
    Public WithEvents ShapeContainer4 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Public WithEvents ShapeContainer3 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Public WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
End Class
