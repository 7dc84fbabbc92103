' Renders a preview of a card layout into Picture1 through two drawing routines that share one
' grid, in which most positions are multiples of 16 units. SAMPLE_DISP first calls Picture1_Cls.
' It then draws the contents of Text1 to Text10 in blue, taking the font sizes of the first four
' from Text13, Text16, Text19 and Text22, and ends with fixed sample values in red.
' SAMPLE_KEISEN_DISP makes no such call and draws magenta captions and black rules. Both get their
' Graphics from AutoGraphics, and they create and dispose a fresh Font for each string.
Partial Friend Class Form8
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The blue user fields are drawn first and the red fixed samples after them, so wherever a red
    ''' string overlaps a field it is painted over it. Each block builds a Font, draws one string
    ''' and disposes the Font at once, so no Font outlives its DrawString.
    ''' </summary>
    Private Sub SAMPLE_DISP()

        Dim magG As System.Drawing.Graphics = AutoGraphics(Me.Picture1)
        Dim pic_x As Single, pic_y As Single
        Dim roma As Font
        Dim sb As New System.Drawing.SolidBrush(System.Drawing.Color.Blue)

        Call Picture1_Cls()

        If Text1.Text <> "" And Val(Text13.Text) > 0 Then
            ' The field is drawn only when Text13 holds a positive number, because Val returns 0
            ' for empty or non-numeric text and a Font of size 0 throws ArgumentException. The same
            ' holds for Text16, Text19 and Text22 below.
            Dim font_size As Single = Val(Text13.Text)
            roma = New Font("ＭＳ 明朝", font_size)
            ' Text1 goes at (40, 240), the start of row 15 of 16-unit rows. Text2 and Text3 sit
            ' one row lower at y = 256, and Text4 one row lower again at 272.
            pic_x = 40
            pic_y = 15 * 16
            magG.DrawString(Text1.Text, roma, sb, pic_x, pic_y)
            roma.Dispose()
        End If

        If Text2.Text <> "" And Val(Text16.Text) > 0 Then
            Dim font_size As Single = Val(Text16.Text)
            roma = New Font("ＭＳ 明朝", font_size)
            ' Text2 and Text3 share row 16 (y = 256). Text2 starts at x = 40 and Text3 at x = 104,
            ' 64 units further right.
            pic_x = 40
            pic_y = 16 * 16
            magG.DrawString(Text2.Text, roma, sb, pic_x, pic_y)
            roma.Dispose()
        End If

        If Text3.Text <> "" And Val(Text19.Text) > 0 Then
            Me.Picture1.Font = Microsoft.VisualBasic.Compatibility.VB6.Support.FontChangeSize(Me.Picture1.Font, Val(Text19.Text))
            Dim font_size As Single = Val(Text19.Text)
            roma = New Font("ＭＳ 明朝", font_size)
            pic_x = 104
            pic_y = 16 * 16
            magG.DrawString(Text3.Text, roma, sb, pic_x, pic_y)
            roma.Dispose()
        End If

        If Text4.Text <> "" And Val(Text22.Text) > 0 Then
            Dim font_size As Single = Val(Text22.Text)
            roma = New Font("ＭＳ 明朝", font_size)
            ' Text4 goes at (120, 272). Text5, below, goes at (120, 240), on the same row as
            ' Text1.
            pic_x = 120
            pic_y = 17 * 16
            magG.DrawString(Text4.Text, roma, sb, pic_x, pic_y)
            roma.Dispose()
        End If

        ' Text5 to Text10 have no size box and are drawn at a fixed 10 points. An empty box skips
        ' its draw and leaves that spot blank.
        If Text5.Text <> "" Then
            Dim font_size As Single = 10
            roma = New Font("ＭＳ 明朝", font_size)
            pic_x = 120
            pic_y = 15 * 16
            magG.DrawString(Text5.Text, roma, sb, pic_x, pic_y)
            roma.Dispose()
        End If

        If Text6.Text <> "" Then
            Dim font_size As Single = 10
            roma = New Font("ＭＳ 明朝", font_size)
            ' Text6 to Text10 stack down the left column at x = 40, one per 16-unit row, from y =
            ' 112 (row 7) to y = 176 (row 11). Text6, Text7 and Text9 share rows with the RIG, ANT
            ' and RMKS captions that SAMPLE_KEISEN_DISP draws at x = 0.
            pic_x = 40
            pic_y = 7 * 16
            magG.DrawString(Text6.Text, roma, sb, pic_x, pic_y)
            roma.Dispose()
        End If

        If Text7.Text <> "" Then
            Dim font_size As Single = 10
            roma = New Font("ＭＳ 明朝", font_size)
            pic_x = 40
            pic_y = 8 * 16
            magG.DrawString(Text7.Text, roma, sb, pic_x, pic_y)
            roma.Dispose()
        End If

        If Text8.Text <> "" Then
            Dim font_size As Single = 10
            roma = New Font("ＭＳ 明朝", font_size)
            pic_x = 40
            pic_y = 9 * 16
            magG.DrawString(Text8.Text, roma, sb, pic_x, pic_y)
            roma.Dispose()
        End If

        If Text9.Text <> "" Then
            Dim font_size As Single = 10
            roma = New Font("ＭＳ 明朝", font_size)
            pic_x = 40
            pic_y = 10 * 16
            magG.DrawString(Text9.Text, roma, sb, pic_x, pic_y)
            roma.Dispose()
        End If

        If Text10.Text <> "" Then
            Dim font_size As Single = 10
            roma = New Font("ＭＳ 明朝", font_size)
            pic_x = 40
            pic_y = 11 * 16
            magG.DrawString(Text10.Text, roma, sb, pic_x, pic_y)
            roma.Dispose()
        End If
        sb.Dispose()

        ' From here on, everything is drawn whether or not any text box has content, using fixed
        ' strings and positions.
        Dim sbc As New System.Drawing.SolidBrush(System.Drawing.Color.Red)
        Dim font_size2 As Single

        font_size2 = 10
        roma = New Font("ＭＳ 明朝", font_size2)
        pic_x = 24
        pic_y = 3 * 16
        magG.DrawString("ＸＸ０ＸＹＺ", roma, sbc, pic_x, pic_y)
        roma.Dispose()

        Dim font_size1 As Single
        font_size1 = 20
        roma = New Font("ＭＳ 明朝", font_size1, FontStyle.Bold)
        ' The six bold 20-point glyphs run across y = 32 at x = 144, 176, 208, 240, 272 and 304, a
        ' step of 2 * 16 = 32 units each.
        pic_x = 9 * 16
        pic_y = 2 * 16
        magG.DrawString("Ｘ", roma, sbc, pic_x, pic_y)
        roma.Dispose()

        roma = New Font("ＭＳ 明朝", font_size1, FontStyle.Bold)
        pic_x = 11 * 16
        pic_y = 2 * 16
        magG.DrawString("Ｘ", roma, sbc, pic_x, pic_y)
        roma.Dispose()

        roma = New Font("ＭＳ 明朝", font_size1, FontStyle.Bold)
        pic_x = 13 * 16
        pic_y = 2 * 16
        magG.DrawString("０", roma, sbc, pic_x, pic_y)
        roma.Dispose()

        roma = New Font("ＭＳ 明朝", font_size1, FontStyle.Bold)
        pic_x = 15 * 16
        pic_y = 2 * 16
        magG.DrawString("Ｘ", roma, sbc, pic_x, pic_y)
        roma.Dispose()

        roma = New Font("ＭＳ 明朝", font_size1, FontStyle.Bold)
        pic_x = 17 * 16
        pic_y = 2 * 16
        magG.DrawString("Ｙ", roma, sbc, pic_x, pic_y)
        roma.Dispose()

        roma = New Font("ＭＳ 明朝", font_size1, FontStyle.Bold)
        pic_x = 19 * 16
        pic_y = 2 * 16
        magG.DrawString("Ｚ", roma, sbc, pic_x, pic_y)
        roma.Dispose()

        font_size2 = 10
        roma = New Font("ＭＳ 明朝", font_size2)
        ' The two date placeholders sit on row 6 (y = 96) at x = 40 and x = 144, one and a half
        ' rows below the DATE header that SAMPLE_KEISEN_DISP draws at y = 72.
        pic_x = 40
        pic_y = 6 * 16
        magG.DrawString("yyyy/mm/dd", roma, sbc, pic_x, pic_y)
        roma.Dispose()

        font_size2 = 10
        roma = New Font("ＭＳ 明朝", font_size2)
        pic_x = 9 * 16
        pic_y = 6 * 16
        magG.DrawString("yyyy/mm/dd", roma, sbc, pic_x, pic_y)
        roma.Dispose()

        font_size2 = 10
        roma = New Font("ＭＳ 明朝", font_size2)
        pic_x = 15 * 16
        ' 86.4 is 1296 / 15, the height of the first horizontal rule drawn by SAMPLE_KEISEN_DISP.
        ' This string and "435" therefore start on that rule.
        pic_y = 86.4
        magG.DrawString("衛星名", roma, sbc, pic_x, pic_y)
        roma.Dispose()

        font_size2 = 10
        roma = New Font("ＭＳ 明朝", font_size2)
        ' x = 296 holds three samples, at y = 86.4, 96 and 112. On row 6, "RST" and "USB" sit to
        ' their left at x = 208 and 240.
        pic_x = 296
        pic_y = 6 * 16
        magG.DrawString("144", roma, sbc, pic_x, pic_y)
        roma.Dispose()

        font_size2 = 10
        roma = New Font("ＭＳ 明朝", font_size2)
        pic_x = 15 * 16
        pic_y = 6 * 16
        magG.DrawString("USB", roma, sbc, pic_x, pic_y)
        roma.Dispose()

        font_size2 = 10
        roma = New Font("ＭＳ 明朝", font_size2)
        pic_x = 296
        pic_y = 86.4
        magG.DrawString("435", roma, sbc, pic_x, pic_y)
        roma.Dispose()
        font_size2 = 10
        roma = New Font("ＭＳ 明朝", font_size2)
        pic_x = 13 * 16
        pic_y = 6 * 16
        magG.DrawString("RST", roma, sbc, pic_x, pic_y)
        roma.Dispose()
        font_size2 = 10
        roma = New Font("ＭＳ 明朝", font_size2)
        pic_x = 296
        ' "200" goes on row 7 (y = 112), the row of the INPUT caption that SAMPLE_KEISEN_DISP
        ' draws from x = 240.
        pic_y = 7 * 16
        magG.DrawString("200", roma, sbc, pic_x, pic_y)
        roma.Dispose()
        sbc.Dispose()

    End Sub


    ''' <summary>
    ''' Draws the magenta captions and the ruling lines. The rules from y = 1296 on are given in
    ''' twips, as on the printed card, and drawn at a fifteenth of them, in the preview's pixels.
    ''' </summary>
    Private Sub SAMPLE_KEISEN_DISP()

        Dim magG As System.Drawing.Graphics = AutoGraphics(Me.Picture1)
        Dim pic_x As Single, pic_y As Single
        Dim wpic_x As Single, wpic_y As Single
        Dim roma As Font
        Dim sbp As New System.Drawing.SolidBrush(System.Drawing.Color.Magenta)
        Dim font_size2 As Single
        Dim myPen As System.Drawing.Pen

        font_size2 = 10
        roma = New Font("ＭＳ 明朝", font_size2)
        pic_x = 0
        ' \ is integer division. With 0 as the first factor the result is 0, so this caption sits
        ' at the top edge.
        pic_y = 0 * 15 \ 29
        magG.DrawString("NO", roma, sbp, pic_x, pic_y)
        roma.Dispose()

        font_size2 = 10
        roma = New Font("ＭＳ 明朝", font_size2)
        pic_x = 120
        pic_y = 0 * 15 \ 29
        magG.DrawString("TO  RADIO", roma, sbp, pic_x, pic_y)
        roma.Dispose()

        font_size2 = 10
        roma = New Font("ＭＳ 明朝", font_size2)
        pic_x = 0
        pic_y = 16
        magG.DrawString("Confirming Our QSO", roma, sbp, pic_x, pic_y)
        roma.Dispose()

        font_size2 = 10
        roma = New Font("ＭＳ 明朝", font_size2)
        pic_x = 0
        pic_y = 12 * 16
        ' This caption is on row 12 (y = 192), the height of the bottom rule at 2880 / 15 = 192.
        magG.DrawString("TNX  FB  QSO.  PSE QSL TNX.  Via JARL/Direct", roma, sbp, pic_x, pic_y)
        roma.Dispose()

        font_size2 = 10
        roma = New Font("ＭＳ 明朝", font_size2)
        pic_x = 0
        pic_y = 10 * 16
        magG.DrawString("RMKS", roma, sbp, pic_x, pic_y)
        roma.Dispose()

        font_size2 = 10
        roma = New Font("ＭＳ 明朝", font_size2)
        pic_x = 0
        pic_y = 8 * 16
        magG.DrawString("ANT", roma, sbp, pic_x, pic_y)
        roma.Dispose()

        font_size2 = 10
        roma = New Font("ＭＳ 明朝", font_size2)
        pic_x = 0
        pic_y = 7 * 16
        magG.DrawString("RIG", roma, sbp, pic_x, pic_y)
        roma.Dispose()

        font_size2 = 10
        roma = New Font("ＭＳ 明朝", font_size2)
        pic_x = 15 * 16
        pic_y = 7 * 16
        magG.DrawString("    INPUT       W", roma, sbp, pic_x, pic_y)
        roma.Dispose()

        font_size2 = 10
        roma = New Font("ＭＳ 明朝", font_size2)
        pic_x = 72
        ' 4.5 * 16 = 72. This is the same height at which every vertical rule below begins (1080
        ' twips / 15), so the header sits on the top of the column band.
        pic_y = 4.5 * 16
        magG.DrawString("DATE     JST/UTC   RST    2WAY     MHZ", roma, sbp, pic_x, pic_y)
        roma.Dispose()

        sbp.Dispose()

        ' Width 2 and each style set below stay on the pen for every later DrawLine until it is
        ' disposed at the end.
        myPen = New System.Drawing.Pen(System.Drawing.Color.Black)

        myPen.Width = 2
        myPen.DashStyle = Drawing2D.DashStyle.Dot
        ' These three lines pass their numbers straight to DrawLine with no division by 15. The
        ' first runs dotted from (348, 240) to (1740, 240). The second runs dotted from (348, 240)
        ' to (1740, 960), and the third is drawn solid over the same endpoints.
        wpic_x = 12 * 29
        wpic_y = 1 * 15 * 16
        pic_x = 60 * 29
        pic_y = 1 * 15 * 16
        magG.DrawLine(myPen, wpic_x, wpic_y, pic_x, pic_y)

        wpic_x = 12 * 29
        wpic_y = 1 * 15 * 16
        pic_x = 60 * 29
        pic_y = 60 * 16
        magG.DrawLine(myPen, wpic_x, wpic_y, pic_x, pic_y)

        myPen.DashStyle = Drawing2D.DashStyle.Solid '色々なスタイルに変更できる

        wpic_x = 12 * 29
        wpic_y = 1 * 15 * 16
        pic_x = 60 * 29
        pic_y = 60 * 16
        magG.DrawLine(myPen, wpic_x, wpic_y, pic_x, pic_y)

        ' The horizontal rules sit at y = 1296, 1680, 1920, 2400 and 2880 twips, and each runs from
        ' x = 0 to 4906.8 twips: in pixels y = 86.4 to 192, x = 0 to 327.1.
        wpic_x = 0 * 15 * 16
        wpic_y = 1296
        pic_x = 4906.8
        pic_y = 1296
        magG.DrawLine(myPen, wpic_x / 15, wpic_y / 15, pic_x / 15, pic_y / 15)

        wpic_x = 0 * 15 * 16
        wpic_y = 1680
        pic_x = 4906.8
        pic_y = 1680
        magG.DrawLine(myPen, wpic_x / 15, wpic_y / 15, pic_x / 15, pic_y / 15)

        wpic_x = 0 * 15 * 16
        wpic_y = 1920
        pic_x = 4906.8
        pic_y = 1920
        magG.DrawLine(myPen, wpic_x / 15, wpic_y / 15, pic_x / 15, pic_y / 15)

        wpic_x = 0 * 15 * 16
        wpic_y = 2400
        pic_x = 4906.8
        pic_y = 2400
        magG.DrawLine(myPen, wpic_x / 15, wpic_y / 15, pic_x / 15, pic_y / 15)

        wpic_x = 0 * 15 * 16
        wpic_y = 2880
        pic_x = 4906.8
        pic_y = 2880
        magG.DrawLine(myPen, wpic_x / 15, wpic_y / 15, pic_x / 15, pic_y / 15)

        wpic_x = 0 * 15 * 16
        ' 04.5 is 4.5, and 4.5 * 16 * 15 = 1080 twips, which divides to y = 72. This rule is the
        ' left edge, from (0, 72) to (0, 192).
        wpic_y = (04.5) * 16 * 15
        pic_x = 0
        pic_y = 2880
        magG.DrawLine(myPen, wpic_x / 15, wpic_y / 15, pic_x / 15, pic_y / 15)

        ' The four column rules at 1740, 2784, 3364 and 4176 twips fall at x = 116, 185.6, about
        ' 224.27 and 278.4. They stop at 1680 twips (y = 112), the second horizontal rule, so they
        ' divide only the band under the DATE header.
        wpic_x = 1740
        wpic_y = (04.5) * 16 * 15
        pic_x = 1740
        pic_y = 1680
        magG.DrawLine(myPen, wpic_x / 15, wpic_y / 15, pic_x / 15, pic_y / 15)

        wpic_x = 2784
        wpic_y = (04.5) * 16 * 15
        pic_x = 2784
        pic_y = 1680
        magG.DrawLine(myPen, wpic_x / 15, wpic_y / 15, pic_x / 15, pic_y / 15)

        wpic_x = 3364
        wpic_y = (04.5) * 16 * 15
        pic_x = 3364
        pic_y = 1680
        magG.DrawLine(myPen, wpic_x / 15, wpic_y / 15, pic_x / 15, pic_y / 15)

        wpic_x = 4176
        wpic_y = (04.5) * 16 * 15
        pic_x = 4176
        pic_y = 1680
        magG.DrawLine(myPen, wpic_x / 15, wpic_y / 15, pic_x / 15, pic_y / 15)

        ' 16 * 29 = 464 twips gives x ≈ 30.93. This rule and the right edge at 4906.8 (≈ 327.12)
        ' run the full height down to y = 192.
        wpic_x = 16 * 29
        wpic_y = (04.5) * 16 * 15
        pic_x = 16 * 29
        pic_y = 2880
        magG.DrawLine(myPen, wpic_x / 15, wpic_y / 15, pic_x / 15, pic_y / 15)

        wpic_x = 4906.8
        wpic_y = (04.5) * 16 * 15
        pic_x = 4906.8
        pic_y = 2880
        magG.DrawLine(myPen, wpic_x / 15, wpic_y / 15, pic_x / 15, pic_y / 15)
        myPen.Dispose()

    End Sub

End Class
