''' <summary>
''' Log list: data_read fills ListView1 from klog.csv and shows the count in Label18.
''' </summary>
Friend Class Form2
	Inherits System.Windows.Forms.Form
End Class
