' Stand-in for the VB6 FileListBox (Microsoft.VisualBasic.Compatibility.VB6), which is not on
' this machine: a ListBox that lists the files of Path matching Pattern by name.
Namespace Global.Microsoft.VisualBasic.Compatibility.VB6

    Public Class FileListBox
        Inherits ListBox

        Private m_Path As String = ""
        Private m_Pattern As String = "*.*"

        Public Property Path() As String
            Get
                Return m_Path
            End Get
            Set(ByVal Value As String)
                m_Path = Value
                Refresh()
            End Set
        End Property

        Public Property Pattern() As String
            Get
                Return m_Pattern
            End Get
            Set(ByVal Value As String)
                m_Pattern = Value
                Refresh()
            End Set
        End Property

        ' The chosen file's name, or "" when none is chosen.
        Public ReadOnly Property FileName() As String
            Get
                Return CStr(If(SelectedItem, ""))
            End Get
        End Property

        ' Reads the folder again.
        Public Overrides Sub Refresh()
            Items.Clear()
            If IO.Directory.Exists(m_Path) Then
                Dim names As String() = Array.ConvertAll(IO.Directory.GetFiles(m_Path, m_Pattern), AddressOf IO.Path.GetFileName)
                Array.Sort(names)
                Items.AddRange(names)
            End If
            MyBase.Refresh()
        End Sub
    End Class

End Namespace
