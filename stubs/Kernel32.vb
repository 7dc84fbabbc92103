' Stand-in for KERNEL32's GetPrivateProfileStringA and WritePrivateProfileStringA, which Mono
' cannot load. It reads and writes the INI file for real through the ini-parser-netstandard
' package, keeping the Windows behaviour that GetINIValue and SetINIValue rely on.
Imports IniParser
Imports IniParser.Model

Module Kernel32

    ' A missing file, section or key gives lpDefault. The text is cut to nSize - 1 characters and
    ' ends with a null character. Returns the number of characters copied.
    Public Function GetPrivateProfileString(ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpDefault As String, ByRef lpReturnedString As String, ByVal nSize As Integer, ByVal lpFileName As String) As Integer
        Dim value As String = lpDefault
        If IO.File.Exists(lpFileName) Then
            Dim data As IniData = Parser().ReadFile(lpFileName, Text.Encoding.UTF8)
            If data.Sections.ContainsSection(lpApplicationName) AndAlso data(lpApplicationName).ContainsKey(lpKeyName) Then
                value = data(lpApplicationName)(lpKeyName)
            End If
        End If
        If Len(value) > nSize - 1 Then value = Left(value, nSize - 1)
        lpReturnedString = value & vbNullChar
        Return Len(value)
    End Function

    ' Creates the file, section and key as needed, or replaces the value. Returns nonzero.
    Public Function WritePrivateProfileString(ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpString As String, ByVal lpFileName As String) As Integer
        Dim data As New IniData
        If IO.File.Exists(lpFileName) Then data = Parser().ReadFile(lpFileName, Text.Encoding.UTF8)
        If Not data.Sections.ContainsSection(lpApplicationName) Then data.Sections.AddSection(lpApplicationName)
        data(lpApplicationName)(lpKeyName) = lpString
        Parser().WriteFile(lpFileName, data, Text.Encoding.UTF8)
        Return 1
    End Function

    Private Function Parser() As FileIniDataParser
        Dim p As New FileIniDataParser
        p.Parser.Configuration.CaseInsensitive = True
        Return p
    End Function

End Module
