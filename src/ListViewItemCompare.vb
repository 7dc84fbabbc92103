Option Strict Off
Option Explicit On
''' <summary>
''' Sorts a ListView's rows by the text of one column. Setting the same column again reverses
''' the order, and a new column starts ascending.
''' </summary>
Public Class ListViewItemCompare
	Implements System.Collections.IComparer

	Public Enum ComparerMode
		[String]
	End Enum

	' Starts descending on column 0, so the first sort on column 0 is ascending.
	Private m_Column As Integer = 0
	Private m_Order As System.Windows.Forms.SortOrder = System.Windows.Forms.SortOrder.Descending
	' The mode of each column; String compares the column's text.
	Public ColumnModes() As ComparerMode

	Public Property Column() As Integer
		Get
			Return m_Column
		End Get
		Set(ByVal Value As Integer)
			If m_Column = Value And m_Order = System.Windows.Forms.SortOrder.Ascending Then
				m_Order = System.Windows.Forms.SortOrder.Descending
			Else
				m_Order = System.Windows.Forms.SortOrder.Ascending
			End If
			m_Column = Value
		End Set
	End Property

	Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements System.Collections.IComparer.Compare
		Dim result As Integer
		result = String.Compare(ColumnText(x), ColumnText(y))
		If m_Order = System.Windows.Forms.SortOrder.Descending Then result = -result
		Return result
	End Function

	' Mono sorts on every Items.Add, and Form5 adds a row before its other columns: a column
	' that a row does not hold yet reads as empty text.
	Private Function ColumnText(ByVal item As System.Windows.Forms.ListViewItem) As String
		If m_Column < item.SubItems.Count Then Return item.SubItems(m_Column).Text
		Return ""
	End Function
End Class
