' Stand-in for the PowerPacks VB6 Printer and Printers (Printing.Compatibility.VB6), a plain
' stand-in for the printer device: it draws what the program prints onto a page the size of the
' paper and saves each finished page as a PNG file (QSL_0001.png, QSL_0002.png, ...) in the
' program folder, numbered in print order, so a print can be looked at.
Imports System.Drawing.Drawing2D

Namespace Global.Microsoft.VisualBasic.PowerPacks.Printing.Compatibility.VB6

    Public Class Printer
        Private Const Dpi As Single = 150
        Private m_Page As Bitmap
        Private m_Graphics As Graphics

        Public DeviceName As String = "PNG"
        Public PaperSize As Short = 9
        Public Orientation As Short = 1
        Public FontName As String = "MS Mincho"
        Public FontSize As Single = 10
        Public FontBold As Boolean
        Public ScaleMode As Short = 1
        Public DrawStyle As Short
        Public DrawWidth As Short = 1
        Public CurrentX As Single
        Public CurrentY As Single

        Public ReadOnly Property FontCount() As Integer
            Get
                Return New Text.InstalledFontCollection().Families.Length
            End Get
        End Property

        Public ReadOnly Property Fonts(ByVal Index As Integer) As String
            Get
                Return New Text.InstalledFontCollection().Families(Index).Name
            End Get
        End Property

        ' Positions are in twips (ScaleMode 1), 1440 to the inch.
        Private Function Page() As Graphics
            If m_Graphics Is Nothing Then
                ' 43 is the Japanese postcard, 100 x 148 mm; any other size is taken as A4.
                Dim w As Single = If(PaperSize = 43, 100, 210) / 25.4F * Dpi
                Dim h As Single = If(PaperSize = 43, 148, 297) / 25.4F * Dpi
                If Orientation = 2 Then m_Page = New Bitmap(CInt(h), CInt(w)) Else m_Page = New Bitmap(CInt(w), CInt(h))
                m_Page.SetResolution(Dpi, Dpi)
                m_Graphics = Graphics.FromImage(m_Page)
                m_Graphics.Clear(Color.White)
            End If
            Return m_Graphics
        End Function

        Public Sub Line(ByVal X1 As Single, ByVal Y1 As Single, ByVal X2 As Single, ByVal Y2 As Single)
            Using pen As New Pen(Color.Black, DrawWidth)
                If DrawStyle = 1 Then pen.DashStyle = DashStyle.Dash
                If DrawStyle = 2 Then pen.DashStyle = DashStyle.Dot
                Page().DrawLine(pen, X1 * Dpi / 1440, Y1 * Dpi / 1440, X2 * Dpi / 1440, Y2 * Dpi / 1440)
            End Using
            CurrentX = X2
            CurrentY = Y2
        End Sub

        ' Prints the text at CurrentX, CurrentY and moves to the start of the next line.
        Public Sub Print(ByVal ParamArray Args() As Object)
            Using f As New Font(FontName, FontSize * Dpi / 72, If(FontBold, FontStyle.Bold, FontStyle.Regular), GraphicsUnit.Pixel)
                Page().DrawString(String.Concat(Args), f, Brushes.Black, CurrentX * Dpi / 1440, CurrentY * Dpi / 1440)
                CurrentY = CurrentY + f.GetHeight() * 1440 / Dpi
            End Using
            CurrentX = 0
        End Sub

        Public Sub NewPage()
            If m_Graphics Is Nothing Then Exit Sub
            m_Graphics.Dispose()
            m_Graphics = Nothing
            Dim n As Integer = 0
            Dim file As String
            Do
                n = n + 1
                file = IO.Path.Combine(IO.Path.GetDirectoryName(GetType(Printer).Assembly.Location), "QSL_" & n.ToString("0000") & ".png")
            Loop While IO.File.Exists(file)
            m_Page.Save(file, Imaging.ImageFormat.Png)
            m_Page.Dispose()
            CurrentX = 0
            CurrentY = 0
        End Sub

        Public Sub EndDoc()
            NewPage()
        End Sub
    End Class

    Public Module PrinterCollection
        Private ReadOnly m_Printers() As Printer = {New Printer}

        ' The one printer of this machine.
        Public ReadOnly Property Printers() As Printer()
            Get
                Return m_Printers
            End Get
        End Property
    End Module

End Namespace
