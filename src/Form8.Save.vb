' Checks the settings typed into the form's text boxes, turns them into comma-separated position
' strings, writes them to klog.ini in the application folder and then closes the form.
' klog_kyoku_info runs its checks from top to bottom and stops with a message at the first one
' that fails, before anything is written. Own-station entries are stored as row, column, point and
' the entered text. Contacted-station entries store only the three positions and also fill numeric
' YOU_ variables. The TMP_, YOU_ and INF_ variables it assigns are declared outside this file, so
' a refused save can still leave some of them changed.
Partial Friend Class Form8
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every failing branch shows a message and exits, so the SetINIValue calls at the end run only
    ''' when all checks pass and no conversion has jumped to position_error. Checks run in field
    ''' order, so the user sees only the first problem on each attempt.
    ''' </summary>
    Private Sub klog_kyoku_info()
        ''値の設定
        If Text1.Text = "" Then
            MsgBox("コールサインが入力されていません")
            ' Leaving here writes nothing to klog.ini and keeps the form open for correction.
            Exit Sub
        End If

        If Text2.Text = "" Then
            MsgBox("郵便番号が入力されていません")
            Exit Sub
        End If

        If Text3.Text = "" Then
            MsgBox("住所が入力されていません")
            Exit Sub
        End If

        If Text5.Text = "" Then
            MsgBox("名前が入力されていません")
            Exit Sub
        End If

        If Text6.Text = "" Then
            MsgBox("ＲＩＧが入力されていません")
            Exit Sub
        End If

        If Text7.Text = "" Then
            MsgBox("アンテナが入力されていません")
            Exit Sub
        End If

        ' A required entry needs all three of its position boxes filled. Here they are only tested
        ' for being non-empty, not for holding numbers.
        If (Text11.Text <> "") And _
            (Text12.Text <> "") And _
            (Text13.Text <> "") Then
            ' Example: row 3, column 10, point 12 and call text ABC give "3,10,12,ABC", with the
            ' entered text as the fourth field.
            TMP_CALL = Text11.Text & "," & Text12.Text & "," & Text13.Text & "," & Text1.Text
        Else
            MsgBox("行、カラム、ポイントを入力してください")
            Exit Sub
        End If

        If (Text14.Text <> "") And _
            (Text15.Text <> "") And _
            (Text16.Text <> "") Then
            TMP_ZIP = Text14.Text & "," & Text15.Text & "," & Text16.Text & "," & Text2.Text
        Else
            MsgBox("行、カラム、ポイントを入力してください")
            Exit Sub
        End If

        If (Text17.Text <> "") And _
            (Text18.Text <> "") And _
            (Text19.Text <> "") Then
            TMP_ADR1 = Text17.Text & "," & Text18.Text & "," & Text19.Text & "," & Text3.Text
        Else
            MsgBox("行、カラム、ポイントを入力してください")
            Exit Sub
        End If

        ' The second address is optional. If it has text, it needs all three positions, like a
        ' required entry. If it is blank, all three of its position boxes must also be blank.
        If (Text4.Text <> "") Then
            If (Text20.Text <> "") And _
             (Text21.Text <> "") And _
             (Text22.Text <> "") Then
                TMP_ADR2 = Text20.Text & "," & Text21.Text & "," & Text22.Text & "," & Text4.Text
            Else
                MsgBox("行、カラム、ポイントを入力してください")
                Exit Sub
            End If
        Else
            ''住所２がブランクの場合
            If (Text20.Text <> "") Or (Text21.Text <> "") Or (Text22.Text <> "") Then
                ' Positions given without an address are refused rather than dropped, so the
                ' stored key never holds positions for an empty value.
                MsgBox("住所２の項目を入力してください")
                Exit Sub
            Else
                ' Three commas keep the same four-field shape as a filled entry, with every field
                ' empty.
                TMP_ADR2 = ",,,"
            End If
        End If

        If (Text23.Text <> "") And _
       (Text24.Text <> "") And _
       (Text25.Text <> "") Then
            TMP_NAME = Text23.Text & "," & Text24.Text & "," & Text25.Text & "," & Text5.Text
        Else
            MsgBox("行、カラム、ポイントを入力してください")
            Exit Sub
        End If

        If (Text26.Text <> "") And _
        (Text27.Text <> "") And _
        (Text28.Text <> "") Then
            TMP_RIG = Text26.Text & "," & Text27.Text & "," & Text28.Text & "," & Text6.Text
        Else
            MsgBox("行、カラム、ポイントを入力してください")
            Exit Sub
        End If

        If (Text29.Text <> "") And _
        (Text30.Text <> "") And _
        (Text31.Text <> "") Then
            TMP_ANT1 = Text29.Text & "," & Text30.Text & "," & Text31.Text & "," & Text7.Text
        Else
            MsgBox("行、カラム、ポイントを入力してください")
            Exit Sub
        End If

        ' The second antenna and both remarks below follow the same optional rule as the second
        ' address, each with its own message when positions are given without text.
        If (Text8.Text <> "") Then
            If (Text32.Text <> "") And _
          (Text33.Text <> "") And _
          (Text34.Text <> "") Then
                TMP_ANT2 = Text32.Text & "," & Text33.Text & "," & Text34.Text & "," & Text8.Text
            Else
                MsgBox("行、カラム、ポイントを入力してください")
                Exit Sub
            End If
        Else
            If (Text32.Text <> "") Or (Text33.Text <> "") Or (Text34.Text <> "") Then
                MsgBox("アンテナ２の項目を入力してください")
                Exit Sub
            Else
                TMP_ANT2 = ",,,"
            End If
        End If

        If (Text9.Text <> "") Then
            If (Text35.Text <> "") And _
          (Text36.Text <> "") And _
          (Text37.Text <> "") Then
                TMP_RMKS1 = Text35.Text & "," & Text36.Text & "," & Text37.Text & "," & Text9.Text
            Else
                MsgBox("行、カラム、ポイントを入力してください")
                Exit Sub
            End If
        Else
            If (Text35.Text <> "") Or (Text36.Text <> "") Or (Text37.Text <> "") Then
                MsgBox("ＲＭＫＳ１の項目を入力してください")
                Exit Sub
            Else
                TMP_RMKS1 = ",,,"
            End If
        End If

        If (Text10.Text <> "") Then
            If (Text38.Text <> "") And _
          (Text39.Text <> "") And _
          (Text40.Text <> "") Then
                TMP_RMKS2 = Text38.Text & "," & Text39.Text & "," & Text40.Text & "," & Text10.Text
            Else
                MsgBox("行、カラム、ポイントを入力してください")
                Exit Sub
            End If
        Else
            If (Text38.Text <> "") Or (Text39.Text <> "") Or (Text40.Text <> "") Then
                MsgBox("ＲＭＫＳ２の項目を入力してください")
                Exit Sub
            Else
                TMP_RMKS2 = ",,,"
            End If
        End If

        ''相手局
        ' A position that is not a number, or a point outside -32768 to 32767, goes to
        ' position_error below, which refuses the save.
        On Error GoTo position_error

        ' Contacted-station positions are all-or-nothing. All three filled stores them; all three
        ' blank stores ",,," and zeros; any other mix is refused with a message naming the field.
        If (Text41.Text <> "") And _
            (Text42.Text <> "") And _
            (Text43.Text <> "") Then
            ' Unlike the own-station strings, this one ends with a trailing comma and no text,
            ' e.g. "5,20,9,". Only positions are kept for contacted-station fields.
            TMP_Y_CALL = Text41.Text & "," & Text42.Text & "," & Text43.Text & ","
            ' CSng and CShort throw on text that is not a number, and CShort also throws outside
            ' -32768 to 32767. This happens before any file write, so nothing is saved, but the
            ' TMP_ and YOU_ values set so far stay changed. Every contacted-station block below
            ' behaves the same way, and position_error shows the refusal.
            YOU_CALL_GYOU = CSng(Text41.Text)
            ' Row and column go through CSng, so fractional values such as "2.5" are accepted. The
            ' point goes through CShort, which rounds, so "10.6" becomes 11.
            YOU_CALL_COL = CSng(Text42.Text)
            YOU_CALL_POINT = CShort(Text43.Text)
        ElseIf Text41.Text = "" And Text42.Text = "" And Text43.Text = "" Then
            ' Zeroing the numeric YOU_ variables stops them from keeping positions from an earlier
            ' save when the boxes are now blank.
            TMP_Y_CALL = ",,,"
            YOU_CALL_GYOU = 0
            YOU_CALL_COL = 0
            YOU_CALL_POINT = 0
        Else
            MsgBox("相手局のコールサインの行、カラム、ポイントを入力してください")
            Exit Sub
        End If

        If (Text44.Text <> "") And _
           (Text45.Text <> "") And _
           (Text46.Text <> "") Then
            TMP_Y_YMD = Text44.Text & "," & Text45.Text & "," & Text46.Text & ","
            YOU_YMD_GYOU = CSng(Text44.Text)
            YOU_YMD_COL = CSng(Text45.Text)
            YOU_YMD_POINT = CShort(Text46.Text)
        ElseIf Text44.Text = "" And Text45.Text = "" And Text46.Text = "" Then
            TMP_Y_YMD = ",,,"
            YOU_YMD_GYOU = 0
            YOU_YMD_COL = 0
            YOU_YMD_POINT = 0
        Else
            MsgBox("相手局の日付の行、カラム、ポイントを入力してください")
            Exit Sub
        End If

        If (Text47.Text <> "") And _
           (Text48.Text <> "") And _
           (Text49.Text <> "") Then
            TMP_Y_ST = Text47.Text & "," & Text48.Text & "," & Text49.Text & ","
            YOU_ST_GYOU = CSng(Text47.Text)
            YOU_ST_COL = CSng(Text48.Text)
            YOU_ST_POINT = CShort(Text49.Text)
        ElseIf Text47.Text = "" And Text48.Text = "" And Text49.Text = "" Then
            TMP_Y_ST = ",,,"
            YOU_ST_GYOU = 0
            YOU_ST_COL = 0
            YOU_ST_POINT = 0
        Else
            MsgBox("相手局の開始時間の行、カラム、ポイントを入力してください")
            Exit Sub
        End If

        If (Text50.Text <> "") And _
           (Text51.Text <> "") And _
           (Text52.Text <> "") Then
            TMP_Y_QRA = Text50.Text & "," & Text51.Text & "," & Text52.Text & ","
            YOU_QRA_GYOU = CSng(Text50.Text)
            YOU_QRA_COL = CSng(Text51.Text)
            YOU_QRA_POINT = CShort(Text52.Text)
        ElseIf Text50.Text = "" And Text51.Text = "" And Text52.Text = "" Then
            TMP_Y_QRA = ",,,"
            YOU_QRA_GYOU = 0
            YOU_QRA_COL = 0
            YOU_QRA_POINT = 0
        Else
            MsgBox("相手局のＱＲＡの行、カラム、ポイントを入力してください")
            Exit Sub
        End If

        If (Text53.Text <> "") And _
           (Text54.Text <> "") And _
           (Text55.Text <> "") Then
            TMP_Y_QTH = Text53.Text & "," & Text54.Text & "," & Text55.Text & ","
            YOU_QTH_GYOU = CSng(Text53.Text)
            YOU_QTH_COL = CSng(Text54.Text)
            YOU_QTH_POINT = CShort(Text55.Text)
        ElseIf Text53.Text = "" And Text54.Text = "" And Text55.Text = "" Then
            TMP_Y_QTH = ",,,"
            YOU_QTH_GYOU = 0
            YOU_QTH_COL = 0
            YOU_QTH_POINT = 0
        Else
            MsgBox("相手局のＱＴＨの行、カラム、ポイントを入力してください")
            Exit Sub
        End If

        If (Text56.Text <> "") And _
           (Text57.Text <> "") And _
           (Text58.Text <> "") Then
            TMP_Y_SAT = Text56.Text & "," & Text57.Text & "," & Text58.Text & ","
            YOU_SAT_GYOU = CSng(Text56.Text)
            YOU_SAT_COL = CSng(Text57.Text)
            YOU_SAT_POINT = CShort(Text58.Text)
        ElseIf Text56.Text = "" And Text57.Text = "" And Text58.Text = "" Then
            TMP_Y_SAT = ",,,"
            YOU_SAT_GYOU = 0
            YOU_SAT_COL = 0
            YOU_SAT_POINT = 0
        Else
            MsgBox("相手局の衛星名称の行、カラム、ポイントを入力してください")
            Exit Sub
        End If

        If (Text59.Text <> "") And _
           (Text60.Text <> "") And _
           (Text61.Text <> "") Then
            TMP_Y_SEND_FREQ = Text59.Text & "," & Text60.Text & "," & Text61.Text & ","
            YOU_SEND_FREQ_GYOU = CSng(Text59.Text)
            YOU_SEND_FREQ_COL = CSng(Text60.Text)
            YOU_SEND_FREQ_POINT = CShort(Text61.Text)
        ElseIf Text59.Text = "" And Text60.Text = "" And Text61.Text = "" Then
            TMP_Y_SEND_FREQ = ",,,"
            YOU_SEND_FREQ_GYOU = 0
            YOU_SEND_FREQ_COL = 0
            YOU_SEND_FREQ_POINT = 0
        Else
            MsgBox("相手局の送信周波数の行、カラム、ポイントを入力してください")
            Exit Sub
        End If

        If (Text62.Text <> "") And _
           (Text63.Text <> "") And _
           (Text64.Text <> "") Then
            TMP_Y_SEND_TYPE = Text62.Text & "," & Text63.Text & "," & Text64.Text & ","
            YOU_SEND_TYPE_GYOU = CSng(Text62.Text)
            YOU_SEND_TYPE_COL = CSng(Text63.Text)
            YOU_SEND_TYPE_POINT = CShort(Text64.Text)
        ElseIf Text62.Text = "" And Text63.Text = "" And Text64.Text = "" Then
            TMP_Y_SEND_TYPE = ",,,"
            YOU_SEND_TYPE_GYOU = 0
            YOU_SEND_TYPE_COL = 0
            YOU_SEND_TYPE_POINT = 0
        Else
            MsgBox("相手局の送信電波形式の行、カラム、ポイントを入力してください")
            Exit Sub
        End If

        If (Text65.Text <> "") And _
           (Text66.Text <> "") And _
           (Text67.Text <> "") Then
            TMP_Y_RECIVE_FREQ = Text65.Text & "," & Text66.Text & "," & Text67.Text & ","
            YOU_RECIVE_FREQ_GYOU = CSng(Text65.Text)
            YOU_RECIVE_FREQ_COL = CSng(Text66.Text)
            YOU_RECIVE_FREQ_POINT = CShort(Text67.Text)
        ElseIf Text65.Text = "" And Text66.Text = "" And Text67.Text = "" Then
            TMP_Y_RECIVE_FREQ = ",,,"
            YOU_RECIVE_FREQ_GYOU = 0
            YOU_RECIVE_FREQ_COL = 0
            YOU_RECIVE_FREQ_POINT = 0
        Else
            MsgBox("相手局の受信周波数の行、カラム、ポイントを入力してください")
            Exit Sub
        End If

        If (Text68.Text <> "") And _
           (Text69.Text <> "") And _
           (Text70.Text <> "") Then
            TMP_Y_RECIVE_TYPE = Text68.Text & "," & Text69.Text & "," & Text70.Text & ","
            YOU_RECIVE_TYPE_GYOU = CSng(Text68.Text)
            YOU_RECIVE_TYPE_COL = CSng(Text69.Text)
            YOU_RECIVE_TYPE_POINT = CShort(Text70.Text)
        ElseIf Text68.Text = "" And Text69.Text = "" And Text70.Text = "" Then
            TMP_Y_RECIVE_TYPE = ",,,"
            YOU_RECIVE_TYPE_GYOU = 0
            YOU_RECIVE_TYPE_COL = 0
            YOU_RECIVE_TYPE_POINT = 0
        Else
            MsgBox("相手局の受信電波形式の行、カラム、ポイントを入力してください")
            Exit Sub
        End If

        If (Text71.Text <> "") And _
           (Text72.Text <> "") And _
           (Text73.Text <> "") Then
            TMP_Y_S_RST = Text71.Text & "," & Text72.Text & "," & Text73.Text & ","
            YOU_S_RST_GYOU = CSng(Text71.Text)
            YOU_S_RST_COL = CSng(Text72.Text)
            YOU_S_RST_POINT = CShort(Text73.Text)
        ElseIf Text71.Text = "" And Text72.Text = "" And Text73.Text = "" Then
            TMP_Y_S_RST = ",,,"
            YOU_S_RST_GYOU = 0
            YOU_S_RST_COL = 0
            YOU_S_RST_POINT = 0
        Else
            MsgBox("相手局の送信ＲＳＴの行、カラム、ポイントを入力してください")
            Exit Sub
        End If

        If (Text74.Text <> "") And _
           (Text75.Text <> "") And _
           (Text76.Text <> "") Then
            TMP_Y_POWER = Text74.Text & "," & Text75.Text & "," & Text76.Text & ","
            YOU_POWER_GYOU = CSng(Text74.Text)
            YOU_POWER_COL = CSng(Text75.Text)
            YOU_POWER_POINT = CShort(Text76.Text)
        ElseIf Text74.Text = "" And Text75.Text = "" And Text76.Text = "" Then
            TMP_Y_POWER = ",,,"
            YOU_POWER_GYOU = 0
            YOU_POWER_COL = 0
            YOU_POWER_POINT = 0
        Else
            MsgBox("相手局の出力の行、カラム、ポイントを入力してください")
            Exit Sub
        End If

        If (Text77.Text <> "") And _
           (Text78.Text <> "") And _
           (Text79.Text <> "") Then
            TMP_Y_BIKOU = Text77.Text & "," & Text78.Text & "," & Text79.Text & ","
            YOU_BIKOU_GYOU = CSng(Text77.Text)
            YOU_BIKOU_COL = CSng(Text78.Text)
            YOU_BIKOU_POINT = CShort(Text79.Text)
        ElseIf Text77.Text = "" And Text78.Text = "" And Text79.Text = "" Then
            TMP_Y_BIKOU = ",,,"
            YOU_BIKOU_GYOU = 0
            YOU_BIKOU_COL = 0
            YOU_BIKOU_POINT = 0
        Else
            MsgBox("相手局の備考の行、カラム、ポイントを入力してください")
            Exit Sub
        End If

        ' Card-number positions come from Text81 to Text83, while Text80 holds the card number
        ' itself and is read further down.
        If (Text81.Text <> "") And _
    (Text82.Text <> "") And _
    (Text83.Text <> "") Then
            TMP_Y_NO = Text81.Text & "," & Text82.Text & "," & Text83.Text & ","
            YOU_NO_GYOU = CSng(Text81.Text)
            YOU_NO_COL = CSng(Text82.Text)
            YOU_NO_POINT = CShort(Text83.Text)
        ElseIf Text81.Text = "" And Text82.Text = "" And Text83.Text = "" Then
            TMP_Y_NO = ",,,"
            YOU_NO_GYOU = 0
            YOU_NO_COL = 0
            YOU_NO_POINT = 0
        Else
            MsgBox("カード番号 の行、カラム、ポイントを入力してください")
            Exit Sub
        End If

        '自局
        INF_CALL = Text1.Text
        ' Val reads leading digits and ignores the rest, so "3a" gives 3 and an empty box gives 0,
        ' without raising an error. TMP_CALL still holds the raw box text.
        INF_CALL_GYOU = Val(Text11.Text)
        INF_CALL_COL = Val(Text12.Text)
        INF_CALL_POINT = Val(Text13.Text)

        INF_ZIP = Text2.Text
        INF_ZIP_GYOU = Val(Text14.Text)
        INF_ZIP_COL = Val(Text15.Text)
        INF_ZIP_POINT = Val(Text16.Text)

        INF_ADR1 = Text3.Text
        INF_ADR1_GYOU = Val(Text17.Text)
        INF_ADR1_COL = Val(Text18.Text)
        INF_ADR1_POINT = Val(Text19.Text)

        ' From here to On Error GoTo 0, a run-time error in any assignment is skipped and
        ' execution goes on to the next line. The variable that failed keeps its earlier value and
        ' the save below still runs. The call, ZIP and first-address positions above lie outside
        ' this range and go to position_error.
        On Error Resume Next

        INF_ADR2 = Text4.Text
        INF_ADR2_GYOU = Val(Text20.Text)
        INF_ADR2_COL = Val(Text21.Text)
        INF_ADR2_POINT = Val(Text22.Text)

        INF_NAME = Text5.Text
        INF_NAME_GYOU = Val(Text23.Text)
        INF_NAME_COL = Val(Text24.Text)
        INF_NAME_POINT = Val(Text25.Text)

        INF_RIG = Text6.Text
        INF_RIG_GYOU = Val(Text26.Text)
        INF_RIG_COL = Val(Text27.Text)
        INF_RIG_POINT = Val(Text28.Text)

        INF_ANT1 = Text7.Text
        INF_ANT1_GYOU = Val(Text29.Text)
        INF_ANT1_COL = Val(Text30.Text)
        INF_ANT1_POINT = Val(Text31.Text)

        INF_ANT2 = Text8.Text
        INF_ANT2_GYOU = Val(Text32.Text)
        INF_ANT2_COL = Val(Text33.Text)
        INF_ANT2_POINT = Val(Text34.Text)

        INF_RMKS1 = Text9.Text
        INF_RMKS1_GYOU = Val(Text35.Text)
        INF_RMKS1_COL = Val(Text36.Text)
        INF_RMKS1_POINT = Val(Text37.Text)

        INF_RMKS2 = Text10.Text
        INF_RMKS2_GYOU = Val(Text38.Text)
        INF_RMKS2_COL = Val(Text39.Text)
        INF_RMKS2_POINT = Val(Text40.Text)

        ' Any state other than Unchecked, including Indeterminate, stores "1".
        If Check1.CheckState = System.Windows.Forms.CheckState.Unchecked Then
            INF_KEISEN = "0"
        Else
            INF_KEISEN = "1"
        End If

        ' Option1 checked stores "1" and unchecked stores "0", and the value is written under the
        ' PRINT key.
        If Option1.Checked = False Then
            INF_PRINT = "0"
        Else
            INF_PRINT = "1"
        End If

        ' Stored under the FONT key exactly as the combo box shows it.
        INF_FONT = Combo1.Text

        ' The box text is stored unchanged when IsNumeric accepts it, e.g. "12". Anything else,
        ' including a blank box, stores an empty card number.
        If IsNumeric(Text80.Text) Then
            INF_NO = Text80.Text
        Else
            INF_NO = ""
        End If
        ' Turns error handling off again, so a failure while writing klog.ini is not sent to
        ' position_error and passes to the caller instead.
        On Error GoTo 0

        'klog設定ファイルへ書き込み

        SetINIValue(TMP_CALL, "CALL", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
        ' Every key goes to the INFOMATION section of klog.ini beside the executable, with one
        ' SetINIValue call each: value first, then key, section and path. The INF_ position values
        ' set above are not written; the file gets the TMP_ strings, which hold the raw box text.
        SetINIValue(TMP_ZIP, "ZIP", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
        SetINIValue(TMP_ADR1, "ADR1", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
        SetINIValue(TMP_ADR2, "ADR2", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
        SetINIValue(TMP_NAME, "NAME", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
        SetINIValue(TMP_RIG, "RIG", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
        SetINIValue(TMP_ANT1, "ANT1", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
        SetINIValue(TMP_ANT2, "ANT2", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
        SetINIValue(TMP_RMKS1, "RMKS1", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
        SetINIValue(TMP_RMKS2, "RMKS2", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
        SetINIValue(INF_KEISEN, "KEISEN", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
        SetINIValue(INF_PRINT, "PRINT", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")

        ' Contacted-station keys carry the Y_ prefix and store positions only, while the numeric
        ' YOU_ copies stay in memory.
        SetINIValue(TMP_Y_CALL, "Y_CALL", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
        SetINIValue(TMP_Y_YMD, "Y_YMD", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
        SetINIValue(TMP_Y_ST, "Y_ST", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
        SetINIValue(TMP_Y_QRA, "Y_QRA", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
        SetINIValue(TMP_Y_QTH, "Y_QTH", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
        SetINIValue(TMP_Y_SAT, "Y_SAT", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
        SetINIValue(TMP_Y_SEND_FREQ, "Y_SEND_FREQ", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
        SetINIValue(TMP_Y_SEND_TYPE, "Y_SEND_TYPE", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
        SetINIValue(TMP_Y_RECIVE_FREQ, "Y_RECIVE_FREQ", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
        SetINIValue(TMP_Y_RECIVE_TYPE, "Y_RECIVE_TYPE", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
        SetINIValue(TMP_Y_S_RST, "Y_S_RST", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
        SetINIValue(TMP_Y_POWER, "Y_POWER", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
        SetINIValue(TMP_Y_BIKOU, "Y_BIKOU", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
        SetINIValue(TMP_Y_NO, "Y_NO", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")

        SetINIValue(INF_FONT, "FONT", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
        ' NO holds the card-number text from Text80, or an empty value when that text was not
        ' numeric.
        SetINIValue(INF_NO, "NO", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
        ' The form closes only after every key has been written.
        Close()
        Exit Sub
' Reached only by a jump from On Error GoTo. The normal path leaves at the Exit Sub above, so this
' message never follows a successful save.
position_error:
        MsgBox("行、カラム、ポイントを数値で入力してください")
    End Sub

End Class
