''' <summary>
''' Total count of the log: data_read sets Label6.
''' </summary>
Friend Class Form4
	Inherits System.Windows.Forms.Form
End Class
