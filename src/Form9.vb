' Validates a settings form of ten text items and fifteen drawn lines, and writes them as
' comma-joined strings to the INFOMATION section of klog.ini in the executable's folder. Each text
' item pairs a free-text box with three position boxes (row, column, point). Each line takes five
' boxes (start row, start column, end row, end column, thickness). All twenty-five groups are
' checked in order before anything is written, so one incomplete or non-numeric group stops the
' save and leaves the form open. Parsed numbers go into variables declared outside this method,
' which this method never reads back.
Option Strict Off
Option Explicit On

Partial Friend Class Form9
	Inherits System.Windows.Forms.Form
	
	
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        ' A value that is not a number, or a point or thickness outside -32768 to 32767, goes to
        ' position_error below, which refuses the save.
        On Error GoTo position_error
        ' A text item counts as positioned only when row, column and point are all non-blank. The
        ' free text in Text1 is optional here, so a positioned item with empty text still saves,
        ' for example "3,10,12,".
        If Text11.Text <> "" And Text12.Text <> "" And Text13.Text <> "" Then
            ' Stores the boxes exactly as typed, in the order row, column, point, text: row 3,
            ' column 10, point 12 and text ABC give "3,10,12,ABC". The text is appended unchanged,
            ' so a comma inside it becomes part of the stored value.
            TMP_TXT1 = Text11.Text & "," & Text12.Text & "," & Text13.Text & "," & Text1.Text
            ' This assignment runs after the string above is built. If a conversion throws,
            ' TMP_TXT1 already holds the raw entry while the numeric fields keep their previous
            ' values. CSng parses with the current culture and throws on non-numeric input, which
            ' ends at position_error.
            TMP_TXT1_GYOU = CSng(Text11.Text)
            ' CSng keeps fractional columns, so "10.5" stays 10.5, unlike the point below.
            TMP_TXT1_COL = CSng(Text12.Text)
            ' CShort rounds a fractional point to a whole number, with halves going to the even
            ' neighbour: "12.5" becomes 12 and "13.5" becomes 14. The string built above still
            ' holds the typed digits.
            TMP_TXT1_POINT = CShort(Text13.Text)
            ' Reached only after all three conversions succeed. If the column or point fails, the
            ' row variable is already updated and this text variable keeps its old value.
            TMP_TXT1_TXT = Text1.Text
        Else
            ' At least one position box is blank. With text present the item cannot be placed, so
            ' the whole save is abandoned before anything is written to the ini.
            If Text1.Text <> "" Then
                ' Asks for the row, column and point of text item 1. The form stays open so the
                ' entry can be corrected.
                MsgBox("テキスト項目１の行、カラム、ポイントを入力してください")
                Exit Sub
            Else
                ' No text plus an incomplete position means the item is unused. Any partly filled
                ' position boxes are discarded without a message, and the stored value becomes
                ' three commas, which keeps four empty fields.
                TMP_TXT1 = ",,,"
                ' Zeros mark the unused item and overwrite whatever a previous save left in these
                ' variables.
                TMP_TXT1_GYOU = 0
                TMP_TXT1_COL = 0
                TMP_TXT1_POINT = 0
                TMP_TXT1_TXT = ""
            End If
        End If

        ' Text items 2 to 10 follow the same three-way rule with their own boxes. Text14 to Text16
        ' position Text2, and each later item takes the next three boxes, up to Text38 to Text40
        ' for Text10.
        If Text14.Text <> "" And Text15.Text <> "" And Text16.Text <> "" Then
            TMP_TXT2 = Text14.Text & "," & Text15.Text & "," & Text16.Text & "," & Text2.Text
            TMP_TXT2_GYOU = CSng(Text14.Text)
            TMP_TXT2_COL = CSng(Text15.Text)
            TMP_TXT2_POINT = CShort(Text16.Text)
            TMP_TXT2_TXT = Text2.Text
        Else
            If Text2.Text <> "" Then
                MsgBox("テキスト項目2の行、カラム、ポイントを入力してください")
                Exit Sub
            Else
                TMP_TXT2 = ",,,"
                TMP_TXT2_GYOU = 0
                TMP_TXT2_COL = 0
                TMP_TXT2_POINT = 0
                TMP_TXT2_TXT = ""
            End If
        End If

        If Text17.Text <> "" And Text18.Text <> "" And Text19.Text <> "" Then
            TMP_TXT3 = Text17.Text & "," & Text18.Text & "," & Text19.Text & "," & Text3.Text
            TMP_TXT3_GYOU = CSng(Text17.Text)
            TMP_TXT3_COL = CSng(Text18.Text)
            TMP_TXT3_POINT = CShort(Text19.Text)
            TMP_TXT3_TXT = Text3.Text
        Else
            If Text3.Text <> "" Then
                MsgBox("テキスト項目3の行、カラム、ポイントを入力してください")
                Exit Sub
            Else
                TMP_TXT3 = ",,,"
                TMP_TXT3_GYOU = 0
                TMP_TXT3_COL = 0
                TMP_TXT3_POINT = 0
                TMP_TXT3_TXT = ""
            End If
        End If

        If Text20.Text <> "" And Text21.Text <> "" And Text22.Text <> "" Then
            TMP_TXT4 = Text20.Text & "," & Text21.Text & "," & Text22.Text & "," & Text4.Text
            TMP_TXT4_GYOU = CSng(Text20.Text)
            TMP_TXT4_COL = CSng(Text21.Text)
            TMP_TXT4_POINT = CShort(Text22.Text)
            TMP_TXT4_TXT = Text4.Text
        Else
            If Text4.Text <> "" Then
                MsgBox("テキスト項目4の行、カラム、ポイントを入力してください")
                Exit Sub
            Else
                TMP_TXT4 = ",,,"
                TMP_TXT4_GYOU = 0
                TMP_TXT4_COL = 0
                TMP_TXT4_POINT = 0
                TMP_TXT4_TXT = ""
            End If
        End If

        If Text23.Text <> "" And Text24.Text <> "" And Text25.Text <> "" Then
            TMP_TXT5 = Text23.Text & "," & Text24.Text & "," & Text25.Text & "," & Text5.Text
            TMP_TXT5_GYOU = CSng(Text23.Text)
            TMP_TXT5_COL = CSng(Text24.Text)
            TMP_TXT5_POINT = CShort(Text25.Text)
            TMP_TXT5_TXT = Text5.Text
        Else
            If Text5.Text <> "" Then
                MsgBox("テキスト項目5の行、カラム、ポイントを入力してください")
                Exit Sub
            Else
                TMP_TXT5 = ",,,"
                TMP_TXT5_GYOU = 0
                TMP_TXT5_COL = 0
                TMP_TXT5_POINT = 0
                TMP_TXT5_TXT = ""
            End If
        End If

        If Text26.Text <> "" And Text27.Text <> "" And Text28.Text <> "" Then
            TMP_TXT6 = Text26.Text & "," & Text27.Text & "," & Text28.Text & "," & Text6.Text
            TMP_TXT6_GYOU = CSng(Text26.Text)
            TMP_TXT6_COL = CSng(Text27.Text)
            TMP_TXT6_POINT = CShort(Text28.Text)
            TMP_TXT6_TXT = Text6.Text
        Else
            If Text6.Text <> "" Then
                MsgBox("テキスト項目6の行、カラム、ポイントを入力してください")
                Exit Sub
            Else
                TMP_TXT6 = ",,,"
                TMP_TXT6_GYOU = 0
                TMP_TXT6_COL = 0
                TMP_TXT6_POINT = 0
                TMP_TXT6_TXT = ""
            End If
        End If

        If Text29.Text <> "" And Text30.Text <> "" And Text31.Text <> "" Then
            TMP_TXT7 = Text29.Text & "," & Text30.Text & "," & Text31.Text & "," & Text7.Text
            TMP_TXT7_GYOU = CSng(Text29.Text)
            TMP_TXT7_COL = CSng(Text30.Text)
            TMP_TXT7_POINT = CShort(Text31.Text)
            TMP_TXT7_TXT = Text7.Text
        Else
            If Text7.Text <> "" Then
                MsgBox("テキスト項目7の行、カラム、ポイントを入力してください")
                Exit Sub
            Else
                TMP_TXT7 = ",,,"
                TMP_TXT7_GYOU = 0
                TMP_TXT7_COL = 0
                TMP_TXT7_POINT = 0
                TMP_TXT7_TXT = ""
            End If
        End If

        If Text32.Text <> "" And Text33.Text <> "" And Text34.Text <> "" Then
            TMP_TXT8 = Text32.Text & "," & Text33.Text & "," & Text34.Text & "," & Text8.Text
            TMP_TXT8_GYOU = CSng(Text32.Text)
            TMP_TXT8_COL = CSng(Text33.Text)
            TMP_TXT8_POINT = CShort(Text34.Text)
            TMP_TXT8_TXT = Text8.Text
        Else
            If Text8.Text <> "" Then
                MsgBox("テキスト項目8の行、カラム、ポイントを入力してください")
                Exit Sub
            Else
                TMP_TXT8 = ",,,"
                TMP_TXT8_GYOU = 0
                TMP_TXT8_COL = 0
                TMP_TXT8_POINT = 0
                TMP_TXT8_TXT = ""
            End If
        End If

        If Text35.Text <> "" And Text36.Text <> "" And Text37.Text <> "" Then
            TMP_TXT9 = Text35.Text & "," & Text36.Text & "," & Text37.Text & "," & Text9.Text
            TMP_TXT9_GYOU = CSng(Text35.Text)
            TMP_TXT9_COL = CSng(Text36.Text)
            TMP_TXT9_POINT = CShort(Text37.Text)
            TMP_TXT9_TXT = Text9.Text
        Else
            If Text9.Text <> "" Then
                MsgBox("テキスト項目9の行、カラム、ポイントを入力してください")
                Exit Sub
            Else
                TMP_TXT9 = ",,,"
                TMP_TXT9_GYOU = 0
                TMP_TXT9_COL = 0
                TMP_TXT9_POINT = 0
                TMP_TXT9_TXT = ""
            End If
        End If

        If Text38.Text <> "" And Text39.Text <> "" And Text40.Text <> "" Then
            TMP_TXT10 = Text38.Text & "," & Text39.Text & "," & Text40.Text & "," & Text10.Text
            TMP_TXT10_GYOU = CSng(Text38.Text)
            TMP_TXT10_COL = CSng(Text39.Text)
            TMP_TXT10_POINT = CShort(Text40.Text)
            TMP_TXT10_TXT = Text10.Text
        Else
            If Text10.Text <> "" Then
                MsgBox("テキスト項目10の行、カラム、ポイントを入力してください")
                Exit Sub
            Else
                TMP_TXT10 = ",,,"
                TMP_TXT10_GYOU = 0
                TMP_TXT10_COL = 0
                TMP_TXT10_POINT = 0
                TMP_TXT10_TXT = ""
            End If
        End If

        ' A line is all-or-nothing across five boxes: start row, start column, end row, end
        ' column, thickness. Unlike text items it has no optional field, so a partial entry is
        ' rejected rather than cleared.
        If Text80.Text <> "" And Text81.Text <> "" And Text82.Text <> "" And Text83.Text <> "" And Text84.Text <> "" Then
            ' Joins the five fields in box order. A line from row 2, column 5 to row 2, column 40
            ' with thickness 1 gives "2,5,2,40,1".
            LINE1_P = Text80.Text & "," & Text81.Text & "," & Text82.Text & "," & Text83.Text & "," & Text84.Text
            ' Coordinates go through CSng like the text positions, so fractional rows and columns
            ' are kept.
            LINE1_S_GYOU = CSng(Text80.Text)
            LINE1_S_COL = CSng(Text81.Text)
            LINE1_E_GYOU = CSng(Text82.Text)
            LINE1_E_COL = CSng(Text83.Text)
            ' Thickness is rounded to a whole number by CShort, so "1.5" becomes 2.
            LINE1_T = CShort(Text84.Text)
        Else
            ' Only a group with every box blank counts as unused. This separate check is what
            ' tells an empty line apart from a partial entry.
            If Text80.Text = "" And Text81.Text = "" And Text82.Text = "" And Text83.Text = "" And Text84.Text = "" Then
                ' Four commas keep five empty fields, the same shape as a filled line.
                LINE1_P = ",,,,"
                LINE1_S_GYOU = 0
                LINE1_S_COL = 0
                LINE1_E_GYOU = 0
                LINE1_E_COL = 0
                LINE1_T = 0
            Else
                ' Any mix of filled and blank boxes lands here. Earlier groups are already
                ' converted, but the ini is untouched and the form stays open.
                MsgBox("ＬＩＮＥ１の始点、終点、線の太さを入力してください")
                Exit Sub
            End If
        End If

        If Text85.Text <> "" And Text86.Text <> "" And Text87.Text <> "" And Text88.Text <> "" And Text89.Text <> "" Then
            LINE2_P = Text85.Text & "," & Text86.Text & "," & Text87.Text & "," & Text88.Text & "," & Text89.Text
            LINE2_S_GYOU = CSng(Text85.Text)
            LINE2_S_COL = CSng(Text86.Text)
            LINE2_E_GYOU = CSng(Text87.Text)
            LINE2_E_COL = CSng(Text88.Text)
            LINE2_T = CShort(Text89.Text)
        Else
            If Text85.Text = "" And Text86.Text = "" And Text87.Text = "" And Text88.Text = "" And Text89.Text = "" Then
                LINE2_P = ",,,,"
                LINE2_S_GYOU = 0
                LINE2_S_COL = 0
                LINE2_E_GYOU = 0
                LINE2_E_COL = 0
                LINE2_T = 0
            Else
                MsgBox("ＬＩＮＥ２の始点、終点、線の太さを入力してください")
                Exit Sub
            End If
        End If

        If Text90.Text <> "" And Text91.Text <> "" And Text92.Text <> "" And Text93.Text <> "" And Text94.Text <> "" Then
            LINE3_P = Text90.Text & "," & Text91.Text & "," & Text92.Text & "," & Text93.Text & "," & Text94.Text
            LINE3_S_GYOU = CSng(Text90.Text)
            LINE3_S_COL = CSng(Text91.Text)
            LINE3_E_GYOU = CSng(Text92.Text)
            LINE3_E_COL = CSng(Text93.Text)
            LINE3_T = CShort(Text94.Text)
        Else
            If Text90.Text = "" And Text91.Text = "" And Text92.Text = "" And Text93.Text = "" And Text94.Text = "" Then
                LINE3_P = ",,,,"
                LINE3_S_GYOU = 0
                LINE3_S_COL = 0
                LINE3_E_GYOU = 0
                LINE3_E_COL = 0
                LINE3_T = 0
            Else
                MsgBox("ＬＩＮＥ３の始点、終点、線の太さを入力してください")
                Exit Sub
            End If
        End If

        If Text95.Text <> "" And Text96.Text <> "" And Text97.Text <> "" And Text98.Text <> "" And Text99.Text <> "" Then
            LINE4_P = Text95.Text & "," & Text96.Text & "," & Text97.Text & "," & Text98.Text & "," & Text99.Text
            LINE4_S_GYOU = CSng(Text95.Text)
            LINE4_S_COL = CSng(Text96.Text)
            LINE4_E_GYOU = CSng(Text97.Text)
            LINE4_E_COL = CSng(Text98.Text)
            LINE4_T = CShort(Text99.Text)
        Else
            If Text95.Text = "" And Text96.Text = "" And Text97.Text = "" And Text98.Text = "" And Text99.Text = "" Then
                LINE4_P = ",,,,"
                LINE4_S_GYOU = 0
                LINE4_S_COL = 0
                LINE4_E_GYOU = 0
                LINE4_E_COL = 0
                LINE4_T = 0
            Else
                MsgBox("ＬＩＮＥ４の始点、終点、線の太さを入力してください")
                Exit Sub
            End If
        End If

        If Text100.Text <> "" And Text101.Text <> "" And Text102.Text <> "" And Text103.Text <> "" And Text104.Text <> "" Then
            LINE5_P = Text100.Text & "," & Text101.Text & "," & Text102.Text & "," & Text103.Text & "," & Text104.Text
            LINE5_S_GYOU = CSng(Text100.Text)
            LINE5_S_COL = CSng(Text101.Text)
            LINE5_E_GYOU = CSng(Text102.Text)
            LINE5_E_COL = CSng(Text103.Text)
            LINE5_T = CShort(Text104.Text)
        Else
            If Text100.Text = "" And Text101.Text = "" And Text102.Text = "" And Text103.Text = "" And Text104.Text = "" Then
                LINE5_P = ",,,,"
                LINE5_S_GYOU = 0
                LINE5_S_COL = 0
                LINE5_E_GYOU = 0
                LINE5_E_COL = 0
                LINE5_T = 0
            Else
                MsgBox("ＬＩＮＥ５の始点、終点、線の太さを入力してください")
                Exit Sub
            End If
        End If

        If Text105.Text <> "" And Text106.Text <> "" And Text107.Text <> "" And Text108.Text <> "" And Text109.Text <> "" Then
            LINE6_P = Text105.Text & "," & Text106.Text & "," & Text107.Text & "," & Text108.Text & "," & Text109.Text
            LINE6_S_GYOU = CSng(Text105.Text)
            LINE6_S_COL = CSng(Text106.Text)
            LINE6_E_GYOU = CSng(Text107.Text)
            LINE6_E_COL = CSng(Text108.Text)
            LINE6_T = CShort(Text109.Text)
        Else
            If Text105.Text = "" And Text106.Text = "" And Text107.Text = "" And Text108.Text = "" And Text109.Text = "" Then
                LINE6_P = ",,,,"
                LINE6_S_GYOU = 0
                LINE6_S_COL = 0
                LINE6_E_GYOU = 0
                LINE6_E_COL = 0
                LINE6_T = 0
            Else
                MsgBox("ＬＩＮＥ６の始点、終点、線の太さを入力してください")
                Exit Sub
            End If
        End If

        If Text110.Text <> "" And Text111.Text <> "" And Text112.Text <> "" And Text113.Text <> "" And Text114.Text <> "" Then
            LINE7_P = Text110.Text & "," & Text111.Text & "," & Text112.Text & "," & Text113.Text & "," & Text114.Text
            LINE7_S_GYOU = CSng(Text110.Text)
            LINE7_S_COL = CSng(Text111.Text)
            LINE7_E_GYOU = CSng(Text112.Text)
            LINE7_E_COL = CSng(Text113.Text)
            LINE7_T = CShort(Text114.Text)
        Else
            If Text110.Text = "" And Text111.Text = "" And Text112.Text = "" And Text113.Text = "" And Text114.Text = "" Then
                LINE7_P = ",,,,"
                LINE7_S_GYOU = 0
                LINE7_S_COL = 0
                LINE7_E_GYOU = 0
                LINE7_E_COL = 0
                LINE7_T = 0
            Else
                MsgBox("ＬＩＮＥ７の始点、終点、線の太さを入力してください")
                Exit Sub
            End If
        End If

        If Text115.Text <> "" And Text116.Text <> "" And Text117.Text <> "" And Text118.Text <> "" And Text119.Text <> "" Then
            LINE8_P = Text115.Text & "," & Text116.Text & "," & Text117.Text & "," & Text118.Text & "," & Text119.Text
            LINE8_S_GYOU = CSng(Text115.Text)
            LINE8_S_COL = CSng(Text116.Text)
            LINE8_E_GYOU = CSng(Text117.Text)
            LINE8_E_COL = CSng(Text118.Text)
            LINE8_T = CShort(Text119.Text)
        Else
            If Text115.Text = "" And Text116.Text = "" And Text117.Text = "" And Text118.Text = "" And Text119.Text = "" Then
                LINE8_P = ",,,,"
                LINE8_S_GYOU = 0
                LINE8_S_COL = 0
                LINE8_E_GYOU = 0
                LINE8_E_COL = 0
                LINE8_T = 0
            Else
                MsgBox("ＬＩＮＥ８の始点、終点、線の太さを入力してください")
                Exit Sub
            End If
        End If

        If Text120.Text <> "" And Text121.Text <> "" And Text122.Text <> "" And Text123.Text <> "" And Text124.Text <> "" Then
            LINE9_P = Text120.Text & "," & Text121.Text & "," & Text122.Text & "," & Text123.Text & "," & Text124.Text
            LINE9_S_GYOU = CSng(Text120.Text)
            LINE9_S_COL = CSng(Text121.Text)
            LINE9_E_GYOU = CSng(Text122.Text)
            LINE9_E_COL = CSng(Text123.Text)
            LINE9_T = CShort(Text124.Text)
        Else
            If Text120.Text = "" And Text121.Text = "" And Text122.Text = "" And Text123.Text = "" And Text124.Text = "" Then
                LINE9_P = ",,,,"
                LINE9_S_GYOU = 0
                LINE9_S_COL = 0
                LINE9_E_GYOU = 0
                LINE9_E_COL = 0
                LINE9_T = 0
            Else
                MsgBox("ＬＩＮＥ９の始点、終点、線の太さを入力してください")
                Exit Sub
            End If
        End If

        If Text125.Text <> "" And Text126.Text <> "" And Text127.Text <> "" And Text128.Text <> "" And Text129.Text <> "" Then
            LINE10_P = Text125.Text & "," & Text126.Text & "," & Text127.Text & "," & Text128.Text & "," & Text129.Text
            LINE10_S_GYOU = CSng(Text125.Text)
            LINE10_S_COL = CSng(Text126.Text)
            LINE10_E_GYOU = CSng(Text127.Text)
            LINE10_E_COL = CSng(Text128.Text)
            LINE10_T = CShort(Text129.Text)
        Else
            If Text125.Text = "" And Text126.Text = "" And Text127.Text = "" And Text128.Text = "" And Text129.Text = "" Then
                LINE10_P = ",,,,"
                LINE10_S_GYOU = 0
                LINE10_S_COL = 0
                LINE10_E_GYOU = 0
                LINE10_E_COL = 0
                LINE10_T = 0
            Else
                MsgBox("ＬＩＮＥ１０の始点、終点、線の太さを入力してください")
                Exit Sub
            End If
        End If

        If Text130.Text <> "" And Text131.Text <> "" And Text132.Text <> "" And Text133.Text <> "" And Text134.Text <> "" Then
            LINE11_P = Text130.Text & "," & Text131.Text & "," & Text132.Text & "," & Text133.Text & "," & Text134.Text
            LINE11_S_GYOU = CSng(Text130.Text)
            LINE11_S_COL = CSng(Text131.Text)
            LINE11_E_GYOU = CSng(Text132.Text)
            LINE11_E_COL = CSng(Text133.Text)
            LINE11_T = CShort(Text134.Text)
        Else
            If Text130.Text = "" And Text131.Text = "" And Text132.Text = "" And Text133.Text = "" And Text134.Text = "" Then
                LINE11_P = ",,,,"
                LINE11_S_GYOU = 0
                LINE11_S_COL = 0
                LINE11_E_GYOU = 0
                LINE11_E_COL = 0
                LINE11_T = 0
            Else
                MsgBox("ＬＩＮＥ１１の始点、終点、線の太さを入力してください")
                Exit Sub
            End If
        End If

        If Text135.Text <> "" And Text136.Text <> "" And Text137.Text <> "" And Text138.Text <> "" And Text139.Text <> "" Then
            LINE12_P = Text135.Text & "," & Text136.Text & "," & Text137.Text & "," & Text138.Text & "," & Text139.Text
            LINE12_S_GYOU = CSng(Text135.Text)
            LINE12_S_COL = CSng(Text136.Text)
            LINE12_E_GYOU = CSng(Text137.Text)
            LINE12_E_COL = CSng(Text138.Text)
            LINE12_T = CShort(Text139.Text)
        Else
            If Text135.Text = "" And Text136.Text = "" And Text137.Text = "" And Text138.Text = "" And Text139.Text = "" Then
                LINE12_P = ",,,,"
                LINE12_S_GYOU = 0
                LINE12_S_COL = 0
                LINE12_E_GYOU = 0
                LINE12_E_COL = 0
                LINE12_T = 0
            Else
                MsgBox("ＬＩＮＥ１２の始点、終点、線の太さを入力してください")
                Exit Sub
            End If
        End If

        If Text140.Text <> "" And Text141.Text <> "" And Text142.Text <> "" And Text143.Text <> "" And Text144.Text <> "" Then
            LINE13_P = Text140.Text & "," & Text141.Text & "," & Text142.Text & "," & Text143.Text & "," & Text144.Text
            LINE13_S_GYOU = CSng(Text140.Text)
            LINE13_S_COL = CSng(Text141.Text)
            LINE13_E_GYOU = CSng(Text142.Text)
            LINE13_E_COL = CSng(Text143.Text)
            LINE13_T = CShort(Text144.Text)
        Else
            If Text140.Text = "" And Text141.Text = "" And Text142.Text = "" And Text143.Text = "" And Text144.Text = "" Then
                LINE13_P = ",,,,"
                LINE13_S_GYOU = 0
                LINE13_S_COL = 0
                LINE13_E_GYOU = 0
                LINE13_E_COL = 0
                LINE13_T = 0
            Else
                MsgBox("ＬＩＮＥ１３の始点、終点、線の太さを入力してください")
                Exit Sub
            End If
        End If

        If Text145.Text <> "" And Text146.Text <> "" And Text147.Text <> "" And Text148.Text <> "" And Text149.Text <> "" Then
            LINE14_P = Text145.Text & "," & Text146.Text & "," & Text147.Text & "," & Text148.Text & "," & Text149.Text
            LINE14_S_GYOU = CSng(Text145.Text)
            LINE14_S_COL = CSng(Text146.Text)
            LINE14_E_GYOU = CSng(Text147.Text)
            LINE14_E_COL = CSng(Text148.Text)
            LINE14_T = CShort(Text149.Text)
        Else
            If Text145.Text = "" And Text146.Text = "" And Text147.Text = "" And Text148.Text = "" And Text149.Text = "" Then
                LINE14_P = ",,,,"
                LINE14_S_GYOU = 0
                LINE14_S_COL = 0
                LINE14_E_GYOU = 0
                LINE14_E_COL = 0
                LINE14_T = 0
            Else
                MsgBox("ＬＩＮＥ１４の始点、終点、線の太さを入力してください")
                Exit Sub
            End If
        End If

        If Text150.Text <> "" And Text151.Text <> "" And Text152.Text <> "" And Text153.Text <> "" And Text154.Text <> "" Then
            LINE15_P = Text150.Text & "," & Text151.Text & "," & Text152.Text & "," & Text153.Text & "," & Text154.Text
            LINE15_S_GYOU = CSng(Text150.Text)
            LINE15_S_COL = CSng(Text151.Text)
            LINE15_E_GYOU = CSng(Text152.Text)
            LINE15_E_COL = CSng(Text153.Text)
            LINE15_T = CShort(Text154.Text)
        Else
            If Text150.Text = "" And Text151.Text = "" And Text152.Text = "" And Text153.Text = "" And Text154.Text = "" Then
                LINE15_P = ",,,,"
                LINE15_S_GYOU = 0
                LINE15_S_COL = 0
                LINE15_E_GYOU = 0
                LINE15_E_COL = 0
                LINE15_T = 0
            Else
                MsgBox("ＬＩＮＥ１５の始点、終点、線の太さを入力してください")
                Exit Sub
            End If
        End If

        ' Error trapping is switched off before writing. A failure inside SetINIValue therefore
        ' does not show the numeric-input message; it propagates out of the click handler.
        ' Validation is finished here, so no later step refuses the save.
        On Error GoTo 0
        ' Each call passes the value, then the key, the section name and the file path. Every key
        ' is written on each save, unused ones included, so an item cleared on the form replaces
        ' its earlier value with ",,,". The parentheses around the variable pass a copy, so
        ' SetINIValue cannot change it even if it takes the argument ByRef.
        SetINIValue((TMP_TXT1), ("TXT1"), "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
        SetINIValue((TMP_TXT2), ("TXT2"), "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
        SetINIValue((TMP_TXT3), ("TXT3"), "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
        SetINIValue((TMP_TXT4), ("TXT4"), "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
        SetINIValue((TMP_TXT5), ("TXT5"), "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
        SetINIValue((TMP_TXT6), ("TXT6"), "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
        SetINIValue((TMP_TXT7), ("TXT7"), "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
        SetINIValue((TMP_TXT8), ("TXT8"), "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
        SetINIValue((TMP_TXT9), ("TXT9"), "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
        SetINIValue((TMP_TXT10), ("TXT10"), "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")

        ' Line keys go to the same section and file after the ten text keys. An unused line stores
        ' four commas.
        SetINIValue((LINE1_P), ("LINE1"), "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
        SetINIValue((LINE2_P), ("LINE2"), "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
        SetINIValue((LINE3_P), ("LINE3"), "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
        SetINIValue((LINE4_P), ("LINE4"), "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
        SetINIValue((LINE5_P), ("LINE5"), "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
        SetINIValue((LINE6_P), ("LINE6"), "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
        SetINIValue((LINE7_P), ("LINE7"), "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
        SetINIValue((LINE8_P), ("LINE8"), "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
        SetINIValue((LINE9_P), ("LINE9"), "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
        SetINIValue((LINE10_P), ("LINE10"), "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
        SetINIValue((LINE11_P), ("LINE11"), "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
        SetINIValue((LINE12_P), ("LINE12"), "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
        SetINIValue((LINE13_P), ("LINE13"), "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
        SetINIValue((LINE14_P), ("LINE14"), "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
        SetINIValue((LINE15_P), ("LINE15"), "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")

        ' The form closes only after all twenty-five keys are written. Every earlier exit leaves
        ' it open with the entries intact.
        Me.Close()
        ' Without this Exit Sub, a successful save would run on into position_error and show the
        ' numeric-input message after closing the form.
        Exit Sub
' Reached only from errors raised before On Error GoTo 0. Variables set before the failing
' conversion keep their new values, while klog.ini keeps the old ones.
position_error:
        ' One message covers every numeric box and does not say which box failed. The method then
        ' ends with the form still open.
        MsgBox("行、カラム、ポイント、始点、終点、線の太さを数値で入力してください")
    End Sub
End Class
