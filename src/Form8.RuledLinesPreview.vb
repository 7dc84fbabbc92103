' Renders a preview onto Picture1: up to ten magenta text entries first, then up to fifteen
' straight black lines. Each item is placed on a grid by multiplying its stored column and row
' values by col_x and col_y. Every entry is read from form fields named TMP_TXTn_* or LINEn_*. An
' entry is drawn only when its size or thickness field is numeric and positive, so blank or zero
' entries are skipped. Because text is drawn before lines, a line crossing a string paints over
' it, and the fields must be filled before KEISEN_DISP runs.
Partial Friend Class Form8
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws onto the Graphics obtained from AutoGraphics for Picture1. The ten text blocks and
    ''' fifteen line blocks differ only in their field numbers, so a change to one block's logic has
    ''' to be repeated in each of its siblings.
    ''' </summary>
    Private Sub KEISEN_DISP()
        Dim g As Graphics = AutoGraphics(Picture1)

        ' xs/YS hold the start point for both text and lines, and xe/ye hold the line end. Every
        ' block overwrites the values it uses before drawing, so nothing carries over from an
        ' earlier or skipped entry.
        Dim xs As Single, YS As Single
        Dim xe As Single, ye As Single

        '文字書き込み
        'brashを作る
        Dim Myfont As System.Drawing.Font
        ' One magenta brush is shared by all ten text entries, so every string comes out in the
        ' same color.
        Dim MyBrush As New System.Drawing.SolidBrush(Color.Magenta)


        ' IsNumeric rejects a value like "12abc", which Val alone would read as 12. The > 0 test
        ' skips zero or negative sizes, which the Font constructor would refuse with an exception.
        If IsNumeric(TMP_TXT1_POINT) And Val(TMP_TXT1_POINT) > 0 Then
            Dim fontsize As Single = Val(TMP_TXT1_POINT)
            ' The size is in points, the Font default unit, so a POINT value of "10.5" gives a
            ' 10.5 pt face.
            Myfont = New System.Drawing.Font("ＭＳ 明朝", fontsize, FontStyle.Regular)
            ' Position is grid index times cell size: with col_x at 8 and col_y at 16, column "10"
            ' and row "3" put the string's top-left corner at (80, 48).
            xs = Val(TMP_TXT1_COL) * col_x
            YS = Val(TMP_TXT1_GYOU) * col_y
            ' DrawString anchors the top-left of the text's layout box at (xs, YS), so the string
            ' extends right and down from the grid point.
            g.DrawString(TMP_TXT1_TXT, Myfont, MyBrush, xs, YS)
            ' Each entry builds and disposes its own Font because its size can differ from the
            ' others.
            Myfont.Dispose()
        End If

        ' Same rule as the first entry, applied to the second set of text fields; entries three to
        ' ten below repeat the pattern with their own fields.
        If IsNumeric(TMP_TXT2_POINT) And Val(TMP_TXT2_POINT) > 0 Then
            Dim fontsize As Single = Val(TMP_TXT2_POINT)
            Dim Myfont2 As System.Drawing.Font
            Myfont2 = New System.Drawing.Font("ＭＳ 明朝", fontsize, FontStyle.Regular)
            xs = Val(TMP_TXT2_COL) * col_x
            YS = Val(TMP_TXT2_GYOU) * col_y
            g.DrawString(TMP_TXT2_TXT, Myfont2, MyBrush, xs, YS)
            Myfont2.Dispose()
        End If

        If IsNumeric(TMP_TXT3_POINT) And Val(TMP_TXT3_POINT) > 0 Then
            Dim fontsize As Single = Val(TMP_TXT3_POINT)
            Dim Myfont3 As System.Drawing.Font
            Myfont3 = New System.Drawing.Font("ＭＳ 明朝", fontsize, FontStyle.Regular)
            xs = Val(TMP_TXT3_COL) * col_x
            YS = Val(TMP_TXT3_GYOU) * col_y
            g.DrawString(TMP_TXT3_TXT, Myfont3, MyBrush, xs, YS)
            Myfont3.Dispose()
        End If

        If IsNumeric(TMP_TXT4_POINT) And Val(TMP_TXT4_POINT) > 0 Then
            Dim fontsize As Single = Val(TMP_TXT4_POINT)
            Dim Myfont4 As System.Drawing.Font
            Myfont4 = New System.Drawing.Font("ＭＳ 明朝", fontsize, FontStyle.Regular)
            xs = Val(TMP_TXT4_COL) * col_x
            YS = Val(TMP_TXT4_GYOU) * col_y
            g.DrawString(TMP_TXT4_TXT, Myfont4, MyBrush, xs, YS)
            Myfont4.Dispose()
        End If
        If IsNumeric(TMP_TXT5_POINT) And Val(TMP_TXT5_POINT) > 0 Then
            Dim fontsize As Single = Val(TMP_TXT5_POINT)
            Dim Myfont5 As System.Drawing.Font
            Myfont5 = New System.Drawing.Font("ＭＳ 明朝", fontsize, FontStyle.Regular)
            xs = Val(TMP_TXT5_COL) * col_x
            YS = Val(TMP_TXT5_GYOU) * col_y
            g.DrawString(TMP_TXT5_TXT, Myfont5, MyBrush, xs, YS)
            Myfont5.Dispose()
        End If
        If IsNumeric(TMP_TXT6_POINT) And Val(TMP_TXT6_POINT) > 0 Then
            Dim fontsize As Single = Val(TMP_TXT6_POINT)
            Dim Myfont6 As System.Drawing.Font
            Myfont6 = New System.Drawing.Font("ＭＳ 明朝", fontsize, FontStyle.Regular)
            xs = Val(TMP_TXT6_COL) * col_x
            YS = Val(TMP_TXT6_GYOU) * col_y
            g.DrawString(TMP_TXT6_TXT, Myfont6, MyBrush, xs, YS)
            Myfont6.Dispose()
        End If

        If IsNumeric(TMP_TXT7_POINT) And Val(TMP_TXT7_POINT) > 0 Then
            Dim fontsize As Single = Val(TMP_TXT7_POINT)
            Dim Myfont7 As System.Drawing.Font
            Myfont7 = New System.Drawing.Font("ＭＳ 明朝", fontsize, FontStyle.Regular)
            xs = Val(TMP_TXT7_COL) * col_x
            YS = Val(TMP_TXT7_GYOU) * col_y
            g.DrawString(TMP_TXT7_TXT, Myfont7, MyBrush, xs, YS)
            Myfont7.Dispose()
        End If
        If IsNumeric(TMP_TXT8_POINT) And Val(TMP_TXT8_POINT) > 0 Then
            Dim fontsize As Single = Val(TMP_TXT8_POINT)
            Dim Myfont8 As System.Drawing.Font
            Myfont8 = New System.Drawing.Font("ＭＳ 明朝", fontsize, FontStyle.Regular)
            xs = Val(TMP_TXT8_COL) * col_x
            YS = Val(TMP_TXT8_GYOU) * col_y
            g.DrawString(TMP_TXT8_TXT, Myfont8, MyBrush, xs, YS)
            Myfont8.Dispose()
        End If
        If IsNumeric(TMP_TXT9_POINT) And Val(TMP_TXT9_POINT) > 0 Then
            Dim fontsize As Single = Val(TMP_TXT9_POINT)
            Dim Myfont9 As System.Drawing.Font
            Myfont9 = New System.Drawing.Font("ＭＳ 明朝", fontsize, FontStyle.Regular)
            xs = Val(TMP_TXT9_COL) * col_x
            YS = Val(TMP_TXT9_GYOU) * col_y
            g.DrawString(TMP_TXT9_TXT, Myfont9, MyBrush, xs, YS)
            Myfont9.Dispose()
        End If
        ' Last text entry. Entries are drawn in numeric order, so a later string overlaps an
        ' earlier one placed at the same cell.
        If IsNumeric(TMP_TXT10_POINT) And Val(TMP_TXT10_POINT) > 0 Then
            Dim fontsize As Single = Val(TMP_TXT10_POINT)
            Dim Myfont10 As System.Drawing.Font
            Myfont10 = New System.Drawing.Font("ＭＳ 明朝", fontsize, FontStyle.Regular)
            xs = Val(TMP_TXT10_COL) * col_x
            YS = Val(TMP_TXT10_GYOU) * col_y
            g.DrawString(TMP_TXT10_TXT, Myfont10, MyBrush, xs, YS)
            Myfont10.Dispose()
        End If
        ' Released only here because every text block above shares this brush.
        MyBrush.Dispose()
        '線描画

        Dim MyPen As New Pen(System.Drawing.Color.Black)

        ' A thickness that is not numeric or not above zero skips this line entirely, so a blank
        ' LINE1_T hides the line even when its coordinates are filled.
        If IsNumeric(LINE1_T) And Val(LINE1_T) > 0 Then
            ' One black pen is reused for all fifteen lines, so each block sets its own width
            ' before drawing. Only the width changes; the color stays black.
            MyPen.Width = Val(LINE1_T)
            ' Start and end use the same grid factors as the text. With col_x 8 and col_y 16, a
            ' line from column 0 row 2 to column 10 row 2 runs horizontally from (0, 32) to (80,
            ' 32).
            xs = Val(LINE1_S_COL) * col_x
            YS = Val(LINE1_S_GYOU) * col_y
            xe = Val(LINE1_E_COL) * col_x
            ye = Val(LINE1_E_GYOU) * col_y
            ' Lines are drawn after all the text, so they appear on top of any string they cross.
            g.DrawLine(MyPen, xs, YS, xe, ye)
        End If
        ' Same pattern for the second entry; entries three to fifteen repeat it with their own
        ' LINEn fields.
        If IsNumeric(LINE2_T) And Val(LINE2_T) > 0 Then
            MyPen.Width = Val(LINE2_T)
            xs = Val(LINE2_S_COL) * col_x
            YS = Val(LINE2_S_GYOU) * col_y
            xe = Val(LINE2_E_COL) * col_x
            ye = Val(LINE2_E_GYOU) * col_y
            g.DrawLine(MyPen, xs, YS, xe, ye)
        End If

        If IsNumeric(LINE3_T) And Val(LINE3_T) > 0 Then
            MyPen.Width = Val(LINE3_T)
            xs = Val(LINE3_S_COL) * col_x
            YS = Val(LINE3_S_GYOU) * col_y
            xe = Val(LINE3_E_COL) * col_x
            ye = Val(LINE3_E_GYOU) * col_y
            g.DrawLine(MyPen, xs, YS, xe, ye)
        End If

        If IsNumeric(LINE4_T) And Val(LINE4_T) > 0 Then
            MyPen.Width = Val(LINE4_T)
            xs = Val(LINE4_S_COL) * col_x
            YS = Val(LINE4_S_GYOU) * col_y
            xe = Val(LINE4_E_COL) * col_x
            ye = Val(LINE4_E_GYOU) * col_y
            g.DrawLine(MyPen, xs, YS, xe, ye)
        End If

        If IsNumeric(LINE5_T) And Val(LINE5_T) > 0 Then
            MyPen.Width = Val(LINE5_T)
            xs = Val(LINE5_S_COL) * col_x
            YS = Val(LINE5_S_GYOU) * col_y
            xe = Val(LINE5_E_COL) * col_x
            ye = Val(LINE5_E_GYOU) * col_y
            g.DrawLine(MyPen, xs, YS, xe, ye)
        End If

        If IsNumeric(LINE6_T) And Val(LINE6_T) > 0 Then
            MyPen.Width = Val(LINE6_T)
            xs = Val(LINE6_S_COL) * col_x
            YS = Val(LINE6_S_GYOU) * col_y
            xe = Val(LINE6_E_COL) * col_x
            ye = Val(LINE6_E_GYOU) * col_y
            g.DrawLine(MyPen, xs, YS, xe, ye)
        End If

        If IsNumeric(LINE7_T) And Val(LINE7_T) > 0 Then
            MyPen.Width = Val(LINE7_T)
            xs = Val(LINE7_S_COL) * col_x
            YS = Val(LINE7_S_GYOU) * col_y
            xe = Val(LINE7_E_COL) * col_x
            ye = Val(LINE7_E_GYOU) * col_y
            g.DrawLine(MyPen, xs, YS, xe, ye)
        End If

        If IsNumeric(LINE8_T) And Val(LINE8_T) > 0 Then
            MyPen.Width = Val(LINE8_T)
            xs = Val(LINE8_S_COL) * col_x
            YS = Val(LINE8_S_GYOU) * col_y
            xe = Val(LINE8_E_COL) * col_x
            ye = Val(LINE8_E_GYOU) * col_y
            g.DrawLine(MyPen, xs, YS, xe, ye)
        End If
        If IsNumeric(LINE9_T) And Val(LINE9_T) > 0 Then
            ' This width replaces whatever the previous entry left on the shared pen. Since every
            ' block assigns it before drawing, a skipped entry never changes the next one's width.
            MyPen.Width = Val(LINE9_T)
            xs = Val(LINE9_S_COL) * col_x
            YS = Val(LINE9_S_GYOU) * col_y
            xe = Val(LINE9_E_COL) * col_x
            ye = Val(LINE9_E_GYOU) * col_y
            g.DrawLine(MyPen, xs, YS, xe, ye)
        End If
        If IsNumeric(LINE10_T) And Val(LINE10_T) > 0 Then
            MyPen.Width = Val(LINE10_T)
            xs = Val(LINE10_S_COL) * col_x
            YS = Val(LINE10_S_GYOU) * col_y
            xe = Val(LINE10_E_COL) * col_x
            ye = Val(LINE10_E_GYOU) * col_y
            g.DrawLine(MyPen, xs, YS, xe, ye)
        End If
        If IsNumeric(LINE11_T) And Val(LINE11_T) > 0 Then
            MyPen.Width = Val(LINE11_T)
            xs = Val(LINE11_S_COL) * col_x
            YS = Val(LINE11_S_GYOU) * col_y
            xe = Val(LINE11_E_COL) * col_x
            ye = Val(LINE11_E_GYOU) * col_y
            g.DrawLine(MyPen, xs, YS, xe, ye)
        End If
        If IsNumeric(LINE12_T) And Val(LINE12_T) > 0 Then
            MyPen.Width = Val(LINE12_T)
            xs = Val(LINE12_S_COL) * col_x
            YS = Val(LINE12_S_GYOU) * col_y
            xe = Val(LINE12_E_COL) * col_x
            ye = Val(LINE12_E_GYOU) * col_y
            g.DrawLine(MyPen, xs, YS, xe, ye)
        End If
        If IsNumeric(LINE13_T) And Val(LINE13_T) > 0 Then
            MyPen.Width = Val(LINE13_T)
            xs = Val(LINE13_S_COL) * col_x
            YS = Val(LINE13_S_GYOU) * col_y
            xe = Val(LINE13_E_COL) * col_x
            ye = Val(LINE13_E_GYOU) * col_y
            g.DrawLine(MyPen, xs, YS, xe, ye)
        End If
        If IsNumeric(LINE14_T) And Val(LINE14_T) > 0 Then
            MyPen.Width = Val(LINE14_T)
            xs = Val(LINE14_S_COL) * col_x
            YS = Val(LINE14_S_GYOU) * col_y
            xe = Val(LINE14_E_COL) * col_x
            ye = Val(LINE14_E_GYOU) * col_y
            g.DrawLine(MyPen, xs, YS, xe, ye)
        End If
        ' Fifteenth and last line entry. There is no loop, so each further line would need its own
        ' fields and a block like this one.
        If IsNumeric(LINE15_T) And Val(LINE15_T) > 0 Then
            MyPen.Width = Val(LINE15_T)
            xs = Val(LINE15_S_COL) * col_x
            YS = Val(LINE15_S_GYOU) * col_y
            xe = Val(LINE15_E_COL) * col_x
            ye = Val(LINE15_E_GYOU) * col_y
            g.DrawLine(MyPen, xs, YS, xe, ye)
        End If
        ' The pen is released only after the last line because every line block above shares it.
        MyPen.Dispose()
    End Sub
End Class
