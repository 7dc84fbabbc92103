''' <summary>
''' Total count of the log: data_read sets Label6.
''' </summary>
Friend Class Form4
	Inherits System.Windows.Forms.Form

	' Closing by the user only hides the window: it keeps the count that data_read set.
	Private Sub Form4_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
		If eventArgs.CloseReason = CloseReason.UserClosing Then
			eventArgs.Cancel = True
			Me.Hide()
		End If
	End Sub
End Class
