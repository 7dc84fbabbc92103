''' <summary>
''' Log list: data_read fills ListView1 from klog.csv and shows the count in Label18.
''' </summary>
Friend Class Form2
	Inherits System.Windows.Forms.Form

	' Closing by the user only hides the window: it keeps the log that data_read loaded.
	Private Sub Form2_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
		If eventArgs.CloseReason = CloseReason.UserClosing Then
			eventArgs.Cancel = True
			Me.Hide()
		End If
	End Sub
End Class
