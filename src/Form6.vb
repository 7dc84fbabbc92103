Option Strict Off
Option Explicit On
''' <summary>
''' QSL printing: ListView1 shows the log rows in data_read's column order, taken from Form2's
''' list, and each chosen row prints one card.
''' </summary>
Friend Class Form6
	Inherits System.Windows.Forms.Form

	Private Sub Form6_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Dim col As System.Windows.Forms.ColumnHeader
		Dim itm, row As System.Windows.Forms.ListViewItem
		Dim j As Short
		For Each col In Form2.ListView1.Columns
			ListView1.Columns.Add(col.Text, col.Width)
		Next col
		' Each row is built from the log list's texts, column by column.
		For Each itm In Form2.ListView1.Items
			row = ListView1.Items.Add(itm.Text)
			For j = 1 To itm.SubItems.Count - 1
				row.SubItems.Add(itm.SubItems(j).Text)
			Next j
		Next itm
	End Sub

	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		Dim i As Short
		For i = 0 To ListView1.Items.Count - 1
			If ListView1.Items(i).Selected Then
				Call print_proc(i)
			End If
		Next i
	End Sub

	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		Me.Close()
	End Sub
End Class
