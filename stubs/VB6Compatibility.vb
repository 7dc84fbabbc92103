' Stand-in for the VB6 compatibility library (Microsoft.VisualBasic.Compatibility.VB6), which is
' not on this machine: only the members the program calls.
Namespace Global.Microsoft.VisualBasic.Compatibility.VB6

    ' A string that always holds exactly Length characters, padded with spaces or cut.
    Public Class FixedLengthString
        Private ReadOnly m_Length As Integer
        Private m_Value As String

        Public Sub New(ByVal Length As Integer)
            m_Length = Length
            Value = ""
        End Sub

        Public Property Value() As String
            Get
                Return m_Value
            End Get
            Set(ByVal v As String)
                m_Value = Left(v & Space(m_Length), m_Length)
            End Set
        End Property
    End Class

    ' A control array of labels: each label is set at its index, and Label29(i) gives it back.
    Public Class LabelArray
        Inherits ComponentModel.Component
        Implements ComponentModel.ISupportInitialize
        Private ReadOnly m_Labels As New Dictionary(Of Short, Label)

        Public Sub New(ByVal Container As ComponentModel.IContainer)
            Container.Add(Me)
        End Sub

        Public Sub SetIndex(ByVal Item As Label, ByVal Index As Short)
            m_Labels(Index) = Item
        End Sub

        Default Public ReadOnly Property Item(ByVal Index As Short) As Label
            Get
                Return m_Labels(Index)
            End Get
        End Property

        Public Sub BeginInit() Implements ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    Public Module Support

        ' VB6 Format for the styles the program uses: date styles such as "yyyy/mm/dd" and "hh:mm"
        ' on a Date or on text that is a date (mm is the month unless it follows hh, hh is
        ' 24-hour), and number styles such as "###.00" on a number or numeric text. Any other
        ' text comes back unchanged.
        Public Function Format(ByVal Expression As Object, ByVal Style As String) As String
            If InStr(Style, "#") > 0 Or InStr(Style, "0") > 0 Then
                If IsNumeric(Expression) Then Return CDbl(Expression).ToString(Style, Globalization.CultureInfo.InvariantCulture)
            ElseIf IsDate(Expression) Then
                Dim netStyle As String = Style.Replace("hh:mm", "HH:n").Replace("mm", "MM").Replace(":n", ":mm")
                Return CDate(Expression).ToString(netStyle.Replace("/", "\/").Replace(":", "\:"), Globalization.CultureInfo.InvariantCulture)
            End If
            Return CStr(Expression)
        End Function

        Public Function FontChangeName(ByVal CurrentFont As Font, ByVal Name As String) As Font
            Return New Font(Name, CurrentFont.Size, CurrentFont.Style, CurrentFont.Unit)
        End Function

        Public Function FontChangeSize(ByVal CurrentFont As Font, ByVal Size As Single) As Font
            Return New Font(CurrentFont.FontFamily, Size, CurrentFont.Style, CurrentFont.Unit)
        End Function

    End Module

End Namespace
