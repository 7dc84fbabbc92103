' Draws a print-layout preview into Picture1 and redraws it whenever the preview button or either
' check box changes. Command3_Click is the one redraw path. It sets Picture1's font name from
' Combo1, then draws either the user's own blue text lines (jikyoku_disp) followed by fixed red
' sample fields (aitekyoku_disp), or a sample layout. After that it can add ruled lines, and it
' lays a dotted grid on top last. Every text item is placed by multiplying a column and a row
' typed into text boxes by col_x and col_y, the same steps the grid uses, so grid crossings mark
' the positions the boxes can reach. Check2 also shows or hides the eleven Label29 labels together
' with the grid.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Imports System.Drawing.Drawing2D
Imports System.Drawing
Imports System.Drawing.Printing
Partial Friend Class Form8
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Check2 turns the grid overlay and the Label29 labels on and off together, and it starts a
	''' redraw each time it changes.
	''' </summary>
	Public WithEvents Check2 As System.Windows.Forms.CheckBox
	Public WithEvents Command3 As System.Windows.Forms.Button
	''' <summary>
	''' Text1 to Text10 each hold one line of the user's text. Line k takes its row from Text(8+3k),
	''' its column from Text(9+3k) and its size from Text(10+3k), so Text1 uses Text11, Text12 and
	''' Text13.
	''' </summary>
	Public WithEvents Text1 As System.Windows.Forms.TextBox
	Public WithEvents Text2 As System.Windows.Forms.TextBox
	Public WithEvents Text3 As System.Windows.Forms.TextBox
	Public WithEvents Text4 As System.Windows.Forms.TextBox
	Public WithEvents Text5 As System.Windows.Forms.TextBox
	Public WithEvents Text6 As System.Windows.Forms.TextBox
	Public WithEvents Text7 As System.Windows.Forms.TextBox
	Public WithEvents Text8 As System.Windows.Forms.TextBox
	Public WithEvents Text9 As System.Windows.Forms.TextBox
	Public WithEvents Text10 As System.Windows.Forms.TextBox
	Public WithEvents Text11 As System.Windows.Forms.TextBox
	Public WithEvents Text12 As System.Windows.Forms.TextBox
	Public WithEvents Text13 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Check1 calls the Click handler directly instead of going through PerformClick, so this
    ''' redraw runs even while Command3 is disabled or hidden.
    ''' </summary>
    Private Sub Check1_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check1.CheckStateChanged
        Call Command3_Click(Command3, New System.EventArgs())
    End Sub

    Private Sub Check2_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check2.CheckStateChanged
        ' The indeterminate state counts as off here, and Command3_Click also skips the grid for it.
        If Check2.CheckState = System.Windows.Forms.CheckState.Checked Then
            Call MESH_ON()
        Else
            Call MESH_OFF()
        End If

        ' PerformClick raises Click only when Command3 can be selected. If the button is disabled
        ' or hidden, the labels above still change but the picture is not redrawn.
        Call Command3.PerformClick()
    End Sub

    ''' <summary>
    ''' Label29 must have elements 0 to 10. A shorter control array throws on the first missing
    ''' index, after the earlier labels have already changed.
    ''' </summary>
    Private Sub MESH_ON()
        Dim i As Short

        For i = 0 To 10
            Label29(i).Visible = True
        Next i

    End Sub

    ''' <summary>
    ''' The grid lines are not touched here. They go away only because the redraw that follows skips
    ''' mesh_disp while Check2 is not checked.
    ''' </summary>
    Private Sub MESH_OFF()
        Dim i As Short

        For i = 0 To 10
            Label29(i).Visible = False
        Next i

    End Sub

    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        Call klog_kyoku_info()
    End Sub

    Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
        Form9.Show()
    End Sub

    ''' <summary>
    ''' The drawing order matters: text first, then the optional ruled lines, and the grid last, so
    ''' the dotted lines lie over everything else. Option1 chooses between the user's layout and the
    ''' sample layout.
    ''' </summary>
    Private Sub Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3.Click
        ' FontChangeName returns a font that differs only in its family name. The drawing routines
        ' in this file build their own Font objects, so this setting does not change their text.
        Picture1.Font = VB6.FontChangeName(Picture1.Font, Combo1.Text)

        If (Option1.Checked = True) Then
            ' jikyoku_disp is the routine that calls Picture1_Cls, so it runs first and
            ' aitekyoku_disp draws its red fields after it.
            Call jikyoku_disp()
            Call aitekyoku_disp()
            If Check1.CheckState = System.Windows.Forms.CheckState.Checked Then Call KEISEN_DISP()
        Else
            Call SAMPLE_DISP()
            If Check1.CheckState = System.Windows.Forms.CheckState.Checked Then Call SAMPLE_KEISEN_DISP()
        End If

        If Check2.CheckState = System.Windows.Forms.CheckState.Checked Then Call Me.mesh_disp()
        ' Refresh invalidates Picture1 and repaints it at once, so the new drawing shows without
        ' waiting for a later paint.
        Picture1.Refresh()
    End Sub

    ''' <summary>
    ''' Draws 50 vertical lines at x = i*col_x for i = 0 to 49 and 31 horizontal lines at y =
    ''' i*col_y for i = 0 to 30. Each line spans the whole height or width of Picture1. The grid has
    ''' a fixed size: if Picture1 is wider than 49*col_x, the right edge has no grid, and lines
    ''' beyond a smaller picture are simply clipped.
    ''' </summary>
    Private Sub mesh_disp()

        Dim gr As Graphics = AutoGraphics(Picture1)
        Dim cPen As New Pen(Color.Green)
        cPen.Width = 1.0!
        cPen.DashStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Dim xx As Single
        Dim yy As Single
        Dim xx2 As Single
        Dim yy2 As Single
        Dim i As Integer

        For i = 0 To 49
            ' Width must be set in both branches because one pen is reused. Without the else
            ' branch, every line after i = 0 would stay 2 px wide. With this rule, i = 10 gives a
            ' heavy line at 10*col_x and i = 11 gives a thin one.
            If i Mod 5 = 0 Then
                cPen.Width = 2.0!
            Else
                cPen.Width = 1.0!
            End If
            xx = i * col_x
            yy = 0
            xx2 = i * col_x
            yy2 = Picture1.Height

            gr.DrawLine(cPen, xx, yy, xx2, yy2)
        Next i

        For i = 0 To 30
            If i Mod 5 = 0 Then
                cPen.Width = 2.0!
            Else
                cPen.Width = 1.0!
            End If
            xx = 0
            yy = i * col_y
            xx2 = Picture1.Width
            yy2 = i * col_y

            gr.DrawLine(cPen, xx, yy, xx2, yy2)
        Next i
        ' The pen is disposed only after both loops, because both share it.
        cPen.Dispose()

    End Sub

    ''' <summary>
    ''' Clears the picture through Picture1_Cls, then draws up to ten blue lines in one fixed font
    ''' family. A line is skipped when its text box is empty or its size box does not give a
    ''' positive number. Val reads leading digits, so a size of "12pt" gives 12 and the line is
    ''' drawn; aitekyoku_disp also requires IsNumeric and would hide it. A row or column box with no
    ''' leading number gives 0, which puts the text at the left or top edge.
    ''' </summary>
    Private Sub jikyoku_disp()

        Dim x0, y0 As Single

        Dim gr As Graphics = AutoGraphics(Picture1)
        Dim Brush0 As New SolidBrush(Color.Blue)

        Call Picture1_Cls()


        ' And evaluates both tests even when the text is empty. Both tests only read the boxes, so
        ' the outcome is the same as short-circuiting.
        If Text1.Text <> "" And Val(Text13.Text) > 0 Then
            Dim fontsize As Single
            Dim myFont As Font
            ' Val yields 0 for empty or non-numeric text, and Font rejects a size of 0 or less. So
            ' a line is drawn only when its size box holds a positive number.
            fontsize = Val(Text13.Text)
            myFont = New Font("ＭＳ 明朝", fontsize, System.Drawing.FontStyle.Regular)
            ' Column and row are grid steps, not pixels. For example, Text12 = "3" and Text11 =
            ' "2" place the text's top-left at (3*col_x, 2*col_y), where the fourth vertical and
            ' third horizontal grid lines cross.
            x0 = col_x * Val(Text12.Text)
            y0 = col_y * Val(Text11.Text)
            gr.DrawString(Text1.Text, myFont, Brush0, x0, y0)

            ' A new Font is built and disposed for each line because each line can have its own
            ' size.
            myFont.Dispose()
        End If


        ' The same pattern repeats for Text2 to Text10, shifted by three boxes each time. Text2
        ' reads its row, column and size from Text14, Text15 and Text16.
        If Text2.Text <> "" And Val(Text16.Text) > 0 Then
            Dim fontsize As Single
            Dim myFont As Font
            fontsize = Val(Text16.Text)
            myFont = New Font("ＭＳ 明朝", fontsize, System.Drawing.FontStyle.Regular)
            x0 = col_x * Val(Text15.Text)
            y0 = col_y * Val(Text14.Text)

            gr.DrawString(Text2.Text, myFont, Brush0, x0, y0)
            myFont.Dispose()
        End If

        If Text3.Text <> "" And Val(Text19.Text) > 0 Then
            Dim fontsize As Single
            Dim myFont As Font
            fontsize = Val(Text19.Text)
            myFont = New Font("ＭＳ 明朝", fontsize, System.Drawing.FontStyle.Regular)
            x0 = col_x * Val(Text18.Text)
            y0 = col_y * Val(Text17.Text)
            gr.DrawString(Text3.Text, myFont, Brush0, x0, y0)

            myFont.Dispose()
        End If

        If Text4.Text <> "" And Val(Text22.Text) > 0 Then
            Dim fontsize As Single
            Dim myFont As Font
            fontsize = Val(Text22.Text)
            myFont = New Font("ＭＳ 明朝", fontsize, System.Drawing.FontStyle.Regular)
            x0 = col_x * Val(Text21.Text)
            y0 = col_y * Val(Text20.Text)
            gr.DrawString(Text4.Text, myFont, Brush0, x0, y0)

            myFont.Dispose()
        End If

        If Text5.Text <> "" And Val(Text25.Text) > 0 Then
            Dim fontsize As Single
            Dim myFont As Font
            fontsize = Val(Text25.Text)
            myFont = New Font("ＭＳ 明朝", fontsize, System.Drawing.FontStyle.Regular)
            x0 = col_x * Val(Text24.Text)
            y0 = col_y * Val(Text23.Text)


            gr.DrawString(Text5.Text, myFont, Brush0, x0, y0)
            myFont.Dispose()
        End If

        If Text6.Text <> "" And Val(Text28.Text) > 0 Then
            Dim fontsize As Single
            Dim myFont As Font
            fontsize = Val(Text28.Text)
            myFont = New Font("ＭＳ 明朝", fontsize, System.Drawing.FontStyle.Regular)
            x0 = col_x * Val(Text27.Text)
            y0 = col_y * Val(Text26.Text)

            gr.DrawString(Text6.Text, myFont, Brush0, x0, y0)
            myFont.Dispose()
        End If

        If Text7.Text <> "" And Val(Text31.Text) > 0 Then
            Dim fontsize As Single
            Dim myFont As Font
            fontsize = Val(Text31.Text)
            myFont = New Font("ＭＳ 明朝", fontsize, System.Drawing.FontStyle.Regular)
            x0 = col_x * Val(Text30.Text)
            y0 = col_y * Val(Text29.Text)

            gr.DrawString(Text7.Text, myFont, Brush0, x0, y0)
            myFont.Dispose()
        End If

        If Text8.Text <> "" And Val(Text34.Text) > 0 Then
            Dim fontsize As Single
            Dim myFont As Font
            fontsize = Val(Text34.Text)
            myFont = New Font("ＭＳ 明朝", fontsize, System.Drawing.FontStyle.Regular)
            x0 = col_x * Val(Text33.Text)
            y0 = col_y * Val(Text32.Text)

            gr.DrawString(Text8.Text, myFont, Brush0, x0, y0)
            myFont.Dispose()
        End If


        If Text9.Text <> "" And Val(Text37.Text) > 0 Then
            Dim fontsize As Single
            Dim myFont As Font
            fontsize = Val(Text37.Text)
            myFont = New Font("ＭＳ 明朝", fontsize, System.Drawing.FontStyle.Regular)
            x0 = col_x * Val(Text36.Text)
            y0 = col_y * Val(Text35.Text)

            gr.DrawString(Text9.Text, myFont, Brush0, x0, y0)
            myFont.Dispose()
        End If

        ' The last line, Text10, takes its row, column and size from Text38, Text39 and Text40.
        If Text10.Text <> "" And Val(Text40.Text) > 0 Then
            Dim fontsize As Single
            Dim myFont As Font
            fontsize = Val(Text40.Text)
            myFont = New Font("ＭＳ 明朝", fontsize, System.Drawing.FontStyle.Regular)
            x0 = col_x * Val(Text39.Text)
            y0 = col_y * Val(Text38.Text)

            gr.DrawString(Text10.Text, myFont, Brush0, x0, y0)
            myFont.Dispose()
        End If

        ' The single blue brush is shared by all ten lines and is released once, after the last
        ' one.
        Brush0.Dispose()

    End Sub

    ''' <summary>
    ''' Draws fixed placeholder strings in red, each with its own row, column and size boxes. For
    ''' example, the date field uses Text44, Text45 and Text46. It does not clear the picture, so it
    ''' draws on top of whatever is already there. The triples run from Text41–43 up to Text77–79,
    ''' then continue at Text81–83; Text80 is not read here.
    ''' </summary>
    Private Sub aitekyoku_disp()
        Dim x0, y0 As Single

        Dim gr As Graphics = AutoGraphics(Picture1)
        Dim Brush0 As New SolidBrush(Color.Red)


        ' A field is shown only when its size box holds a positive number, since Font rejects 0
        ' and negative sizes; the sample text itself is fixed.
        If IsNumeric(Text43.Text) And Val(Text43.Text) > 0 Then
            Dim fontsize As Single
            Dim myFont As Font
            fontsize = Val(Text43.Text)
            myFont = New Font("ＭＳ 明朝", fontsize, System.Drawing.FontStyle.Regular)
            x0 = col_x * Val(Text42.Text)
            y0 = col_y * Val(Text41.Text)
            ' This sample string follows the Text42 column and the Text41 row. The bold characters
            ' drawn next ignore those boxes.
            gr.DrawString("ＸＸ０ＸＸＸ", myFont, Brush0, x0, y0)
            myFont.Dispose()

            ' The six large bold characters sit at fixed pixels, not at the cell from
            ' Text41/Text42. They go on row 2 (y = 32) at x = 144 to 304 in steps of 32, i.e.
            ' every fourth column from 18 to 38. They appear only when Text43 holds a positive
            ' number.
            fontsize = 20
            myFont = New Font("ＭＳ 明朝", fontsize, System.Drawing.FontStyle.Bold)
            x0 = 144
            y0 = 32

            gr.DrawString("Ｘ", myFont, Brush0, x0, y0)
            myFont.Dispose()

            fontsize = 20
            myFont = New Font("ＭＳ 明朝", fontsize, System.Drawing.FontStyle.Bold)
            x0 = 176
            y0 = 32

            gr.DrawString("Ｘ", myFont, Brush0, x0, y0)
            myFont.Dispose()

            fontsize = 20
            myFont = New Font("ＭＳ 明朝", fontsize, System.Drawing.FontStyle.Bold)
            x0 = 208
            y0 = 32

            gr.DrawString("０", myFont, Brush0, x0, y0)
            myFont.Dispose()

            fontsize = 20
            myFont = New Font("ＭＳ 明朝", fontsize, System.Drawing.FontStyle.Bold)
            x0 = 240
            y0 = 32

            gr.DrawString("Ｘ", myFont, Brush0, x0, y0)
            myFont.Dispose()

            fontsize = 20
            myFont = New Font("ＭＳ 明朝", fontsize, System.Drawing.FontStyle.Bold)
            x0 = 272
            y0 = 32

            gr.DrawString("Ｘ", myFont, Brush0, x0, y0)
            myFont.Dispose()

            fontsize = 20
            myFont = New Font("ＭＳ 明朝", fontsize, System.Drawing.FontStyle.Bold)
            x0 = 304
            y0 = 32

            gr.DrawString("Ｘ", myFont, Brush0, x0, y0)
            myFont.Dispose()

        End If

        ' Each remaining field follows the same pattern: the third box of the triple gates the
        ' field and sets its size, the first box gives the row and the second gives the column.
        If IsNumeric(Text46.Text) And Val(Text46.Text) > 0 Then
            Dim fontsize As Single
            Dim myFont As Font
            fontsize = Val(Text46.Text)
            myFont = New Font("ＭＳ 明朝", fontsize, System.Drawing.FontStyle.Regular)
            x0 = col_x * Val(Text45.Text)
            y0 = col_y * Val(Text44.Text)
            gr.DrawString("xxyy/mm/dd", myFont, Brush0, x0, y0)
            myFont.Dispose()
        End If

        If IsNumeric(Text49.Text) And Val(Text49.Text) > 0 Then
            Dim fontsize As Single
            Dim myFont As Font
            fontsize = Val(Text49.Text)
            myFont = New Font("ＭＳ 明朝", fontsize, System.Drawing.FontStyle.Regular)
            x0 = col_x * Val(Text48.Text)
            y0 = col_y * Val(Text47.Text)
            gr.DrawString("HH:MM", myFont, Brush0, x0, y0)
            myFont.Dispose()
        End If

        If IsNumeric(Text52.Text) And Val(Text52.Text) > 0 Then
            Dim fontsize As Single
            Dim myFont As Font
            fontsize = Val(Text52.Text)
            myFont = New Font("ＭＳ 明朝", fontsize, System.Drawing.FontStyle.Regular)
            x0 = col_x * Val(Text51.Text)
            y0 = col_y * Val(Text50.Text)
            gr.DrawString("QRA-(名前)", myFont, Brush0, x0, y0)
            myFont.Dispose()
        End If

        If IsNumeric(Text55.Text) And Val(Text55.Text) > 0 Then
            Dim fontsize As Single
            Dim myFont As Font
            fontsize = Val(Text55.Text)
            myFont = New Font("ＭＳ 明朝", fontsize, System.Drawing.FontStyle.Regular)
            x0 = col_x * Val(Text54.Text)
            y0 = col_y * Val(Text53.Text)
            gr.DrawString("QTH-(地名)", myFont, Brush0, x0, y0)
            myFont.Dispose()
        End If

        If IsNumeric(Text58.Text) And Val(Text58.Text) > 0 Then
            Dim fontsize As Single
            Dim myFont As Font
            fontsize = Val(Text58.Text)
            myFont = New Font("ＭＳ 明朝", fontsize, System.Drawing.FontStyle.Regular)
            x0 = col_x * Val(Text57.Text)
            y0 = col_y * Val(Text56.Text)
            gr.DrawString("衛星名", myFont, Brush0, x0, y0)
            myFont.Dispose()
        End If


        If IsNumeric(Text61.Text) And Val(Text61.Text) > 0 Then
            Dim fontsize As Single
            Dim myFont As Font
            fontsize = Val(Text61.Text)
            myFont = New Font("ＭＳ 明朝", fontsize, System.Drawing.FontStyle.Regular)
            x0 = col_x * Val(Text60.Text)
            y0 = col_y * Val(Text59.Text)
            gr.DrawString("144", myFont, Brush0, x0, y0)
            myFont.Dispose()
        End If

        If IsNumeric(Text64.Text) And Val(Text64.Text) > 0 Then
            Dim fontsize As Single
            Dim myFont As Font
            fontsize = Val(Text64.Text)
            myFont = New Font("ＭＳ 明朝", fontsize, System.Drawing.FontStyle.Regular)
            x0 = col_x * Val(Text63.Text)
            y0 = col_y * Val(Text62.Text)
            gr.DrawString("USB", myFont, Brush0, x0, y0)
            myFont.Dispose()
        End If

        If IsNumeric(Text67.Text) And Val(Text67.Text) > 0 Then
            Dim fontsize As Single
            Dim myFont As Font
            fontsize = Val(Text67.Text)
            myFont = New Font("ＭＳ 明朝", fontsize, System.Drawing.FontStyle.Regular)
            x0 = col_x * Val(Text66.Text)
            y0 = col_y * Val(Text65.Text)
            gr.DrawString("435", myFont, Brush0, x0, y0)
            myFont.Dispose()
        End If


        ' This second "USB" field has its own triple, Text68 to Text70, so it is positioned and
        ' sized separately from the Text62–64 field.
        If IsNumeric(Text70.Text) And Val(Text70.Text) > 0 Then
            Dim fontsize As Single
            Dim myFont As Font
            fontsize = Val(Text70.Text)
            myFont = New Font("ＭＳ 明朝", fontsize, System.Drawing.FontStyle.Regular)
            x0 = col_x * Val(Text69.Text)
            y0 = col_y * Val(Text68.Text)
            gr.DrawString("USB", myFont, Brush0, x0, y0)
            myFont.Dispose()
        End If

        If IsNumeric(Text73.Text) And Val(Text73.Text) > 0 Then
            Dim fontsize As Single
            Dim myFont As Font
            fontsize = Val(Text73.Text)
            myFont = New Font("ＭＳ 明朝", fontsize, System.Drawing.FontStyle.Regular)
            x0 = col_x * Val(Text72.Text)
            y0 = col_y * Val(Text71.Text)
            gr.DrawString("RST", myFont, Brush0, x0, y0)
            myFont.Dispose()
        End If

        If IsNumeric(Text76.Text) And Val(Text76.Text) > 0 Then
            Dim fontsize As Single
            Dim myFont As Font
            fontsize = Val(Text76.Text)
            myFont = New Font("ＭＳ 明朝", fontsize, System.Drawing.FontStyle.Regular)
            x0 = col_x * Val(Text75.Text)
            y0 = col_y * Val(Text74.Text)
            gr.DrawString("200W", myFont, Brush0, x0, y0)
            myFont.Dispose()
        End If

        If IsNumeric(Text79.Text) And Val(Text79.Text) > 0 Then
            Dim fontsize As Single
            Dim myFont As Font
            fontsize = Val(Text79.Text)
            myFont = New Font("ＭＳ 明朝", fontsize, System.Drawing.FontStyle.Regular)
            x0 = col_x * Val(Text78.Text)
            y0 = col_y * Val(Text77.Text)
            gr.DrawString("備考：ＴＮＸ　ＮＩＣＥ　ＱＳＯ", myFont, Brush0, x0, y0)
            myFont.Dispose()
        End If

        ' The last triple jumps from Text79 to Text81, so Text80 plays no part in this preview.
        If IsNumeric(Text83.Text) And Val(Text83.Text) > 0 Then
            Dim fontsize As Single
            Dim myFont As Font
            fontsize = Val(Text83.Text)
            myFont = New Font("ＭＳ 明朝", fontsize, System.Drawing.FontStyle.Regular)
            x0 = col_x * Val(Text82.Text)
            y0 = col_y * Val(Text81.Text)
            gr.DrawString("12345", myFont, Brush0, x0, y0)
            myFont.Dispose()
        End If

        ' The red brush is shared by every field, the bold row included, and is disposed once at
        ' the end.
        Brush0.Dispose()
    End Sub
End Class
