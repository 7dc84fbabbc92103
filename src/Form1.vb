Option Strict Off
Option Explicit On
''' <summary>
''' Main window. List1 holds the raw lines of klog.csv, and the buttons open the other screens.
''' </summary>
Friend Class Form1
	Inherits System.Windows.Forms.Form

	Private Sub Form1_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' Dir returns an empty string when klog.csv is missing from the program folder, so a first
		' run skips loading the log, but layout_read still runs.
		If Dir(My.Application.Info.DirectoryPath & "\klog.csv") <> "" Then
			Call data_set()
			Call data_read()
		End If
		Call layout_read()
	End Sub

	'一覧の全行をklog.csvへ書き込み
	Public Sub data_write()
		Dim i As Short
		' File number 1 is fixed, and Output mode truncates klog.csv, so the file is rebuilt from
		' List1 in full on each call.
		FileOpen(1, My.Application.Info.DirectoryPath & "\klog.csv", OpenMode.Output)
		' With an empty list the loop runs from 0 to -1, so no lines are written and klog.csv is
		' left empty.
		For i = 0 To List1.Items.Count - 1
			PrintLine(1, List1.Items(i))
		Next i
		FileClose(1)
	End Sub

	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		' Form2 and Form4 cancel a user close and only hide, so Show brings back the same instance
		' with the data it already holds.
		Form2.Show()
	End Sub

	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		Form4.Show()
	End Sub

	Private Sub Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3.Click
		' Form6 closes for real, so each new Show runs its Load again and copies Form2's list
		' afresh.
		Form6.Show()
	End Sub

	Private Sub Command4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command4.Click
		' Form10 shows this window again when it closes.
		Me.Visible = False
		Form10.Show()
	End Sub

	Private Sub Command5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command5.Click
		Form5.Show()
	End Sub

	Private Sub Command6_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command6.Click
		Form8.Show()
	End Sub
End Class
