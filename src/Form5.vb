' Lets the user pick a log CSV in the application folder, lists its records in ListView1, searches
' them, sorts them and deletes files. Picking a file in File1 puts its name in Label11 and runs
' the load path of Command4. That path fills the list, sets rec_cnt and starts Timer1 for a
' delayed sort. A search rereads the same file line by line and parses each line into the shared
' sv_ variables. It then passes each line to hit_data_select, which adds a row through
' lstv_data_set on a match. A file must therefore be loaded before searching, because rec_cnt
' stays 0 until bk_data_read counts at least one line.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Friend Class Form5
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Number of lines read by the last bk_data_read. It is reset to 0 when a load begins, so a
	''' file that fails the check also blocks searching.
	''' </summary>
	Dim rec_cnt As Short
    ''' <summary>
    ''' Comparer set on ListView1 in Form5_Load. Command6 and column clicks only change its Column
    ''' before calling Sort.
    ''' </summary>
    Dim listViewItemSorter As ListViewItemCompare
    ''' <summary>
    ''' Set to 1 after a load so that the timed Command6_Click flips it to 0. Otherwise it is
    ''' toggled by each Command6 click to choose the button caption.
    ''' </summary>
    Dim SORT_SW As Short

	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		Me.Close()
	End Sub
	
	''' <summary>
	''' Searches by rereading the selected file, not the rows already in ListView1, so an earlier
	''' search never narrows a later one. Label5 ends as the hit count, while Label6 keeps the total
	''' from the last load.
	''' </summary>
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		
		Dim i As Short
		Dim iData As String
		Dim buff(17) As String
        Dim CSV_AD As String
		
		ListView1.Items.Clear()
		
		' At least one of the five search boxes must hold text. An empty search is refused rather
		' than listing everything.
		If Text1.Text = "" And Text4.Text = "" And Text7.Text = "" And Text8.Text = "" And Text10.Text = "" Then
            MsgBox("検索項目が設定されていません")
            Exit Sub
		End If
		
		If rec_cnt <= 0 Then
            MsgBox("登録データがありません")
            Exit Sub
		End If
		
		'入力項目を大文字に変換
		Text4.Text = UCase(Text4.Text) 
		' Only the call sign and satellite inputs are uppercased, and the record values are not.
		' Date, QRA and QTH are matched exactly as typed.
		Text10.Text = UCase(Text10.Text) 
		
        '該当CSVのファイル内容に問題がないか
        CSV_AD = My.Application.Info.DirectoryPath & "\" & Label11.Text
        ' A result below 1 from GetCntCSV ends the search before the file is opened.
        i = GetCntCSV(CSV_AD)
        If i < 1 Then Exit Sub
		
		' File number 1 is the same one bk_data_read opens, so it must be closed before the other
		' path runs.
		FileOpen(1, My.Application.Info.DirectoryPath & "\" & Label11.Text, OpenMode.Input, , , 32000)
		
		Do While Not EOF(1)
			
			iData = LineInput(1)
			ReDim buff(17)
			i = 1
			' Fields are split on every comma, with no special handling of quotes. buff is 1-based,
			' empty for each line and grown for a line of more than 17 fields, and i ends as the
			' field count of the line.
			Do While InStr(iData, ",") > 0
				
				' Example: for the line a,b,c the loop stores buff(1)="a" and buff(2)="b" and
				' leaves iData="c" with i=3. The last field is stored after the loop.
				buff(i) = Mid(iData, 1, InStr(iData, ",") - 1)
				iData = Mid(iData, InStr(iData, ",") + 1)
				i = i + 1
				If i > UBound(buff) Then ReDim Preserve buff(i)
				
			Loop 
			
			buff(i) = iData
			
            ' Date searches compare against this formatted value, not the raw first field, so the
            ' Text1 input has to follow the yyyy/mm/dd pattern.
            sv_ymd = VB6.Format(buff(1), "yyyy/mm/dd")  'V2.0 annex 2
            ' The sv_ variables hold only the current line; each line overwrites them before
            ' hit_data_select reads them.
            sv_st_time = buff(2)
            sv_ed_time = buff(3)
            sv_call = buff(4)
            sv_send_freq = buff(5)
            sv_power = buff(6)
            sv_send_type = buff(7)
            sv_recive_freq = buff(8)
            sv_recive_type = buff(9)
            sv_qra = buff(10)
            sv_qth = buff(11)
            sv_bikou = buff(12)
            sv_sat = buff(13)
			
			' Lines with 14 or more fields supply the RST pair, and 16 or more the QSL pair.
			' Shorter lines get them empty.
			If i >= 14 Then
                ' A 14-field line sets sv_s_rst and takes sv_r_rst from the still-empty buff(15).
                ' A 15-field line fills the RST pair but leaves the QSL pair empty.
                sv_s_rst = buff(14)
                sv_r_rst = buff(15)
            Else
                sv_s_rst = ""
                sv_r_rst = ""
            End If
			
			If i >= 16 Then
                sv_qsl_s = buff(16)
                sv_qsl_r = buff(17)
            Else
                sv_qsl_s = ""
                sv_qsl_r = ""
			End If
			
			Call hit_data_select(i)
			
		Loop 
		
		FileClose(1)
		
		Label5.Text = CStr(ListView1.Items.Count)
		
	End Sub
	
	''' <summary>
	''' Adds the current record once if any filled search box matches. Boxes are tried in the order
	''' call sign, date, satellite, QRA, QTH, and the first match adds the row and returns. Empty
	''' boxes are skipped, so the boxes combine as OR, and a record matching several boxes still
	''' appears once.
	''' </summary>
	Private Sub hit_data_select(ByRef ct As Short)
		
		Dim hit_buff As String
		Dim str_buff As String
		
        'コールサイン
        If Text4.Text = "" Then
        Else
            ' A * after the first character makes a prefix match. With JA1* the position is 4, so
            ' the first 3 characters of the input and of sv_call are compared. With no * (position
            ' 0) or a leading * (position 1), the whole input, * included, must equal the whole
            ' value.
            If InStr(Text4.Text, "*") <= 1 Then
                hit_buff = Text4.Text
                str_buff = sv_call
            Else
                hit_buff = Mid(Text4.Text, 1, InStr(Text4.Text, "*") - 1)
                str_buff = Mid(sv_call, 1, InStr(Text4.Text, "*") - 1)
            End If
            If hit_buff = str_buff Then
                Call lstv_data_set(ct)
                Exit Sub
            End If
        End If

        '年月日
        If Text1.Text = "" Then
        Else
            ' The same wildcard rule is applied to the formatted date held in sv_ymd.
            If InStr(Text1.Text, "*") <= 1 Then
                hit_buff = Text1.Text
                str_buff = sv_ymd
            Else
                hit_buff = Mid(Text1.Text, 1, InStr(Text1.Text, "*") - 1)
                str_buff = Mid(sv_ymd, 1, InStr(Text1.Text, "*") - 1)
            End If
            If hit_buff = str_buff Then
                Call lstv_data_set(ct)
                Exit Sub
            End If
        End If

        '人工衛星
        If Text10.Text = "" Then
        Else
            If InStr(Text10.Text, "*") <= 1 Then
                hit_buff = Text10.Text
                str_buff = sv_sat
            Else
                hit_buff = Mid(Text10.Text, 1, InStr(Text10.Text, "*") - 1)
                str_buff = Mid(sv_sat, 1, InStr(Text10.Text, "*") - 1)
            End If
            If hit_buff = str_buff Then
                Call lstv_data_set(ct)
                Exit Sub
            End If
        End If

        'QRA
        If Text7.Text = "" Then
        Else
            If InStr(Text7.Text, "*") <= 1 Then
                hit_buff = Text7.Text
                str_buff = sv_qra
            Else
                hit_buff = Mid(Text7.Text, 1, InStr(Text7.Text, "*") - 1)
                str_buff = Mid(sv_qra, 1, InStr(Text7.Text, "*") - 1)
            End If
            If hit_buff = str_buff Then
                Call lstv_data_set(ct)
                Exit Sub
            End If

            ' A second pass repeats the test with the full-width ＊, so QRA accepts either
            ' asterisk. It runs only after the half-width test failed, so no row is added twice.
            ' If the input has no ＊, it repeats the exact comparison that already failed.
            If InStr(Text7.Text, "＊") <= 1 Then
                hit_buff = Text7.Text
                str_buff = sv_qra
            Else
                hit_buff = Mid(Text7.Text, 1, InStr(Text7.Text, "＊") - 1)
                str_buff = Mid(sv_qra, 1, InStr(Text7.Text, "＊") - 1)
            End If
            If hit_buff = str_buff Then
                Call lstv_data_set(ct)
                Exit Sub
            End If
        End If

        'QTH
        If Text8.Text = "" Then
        Else
            If InStr(Text8.Text, "*") <= 1 Then
                hit_buff = Text8.Text
                str_buff = sv_qth
            Else
                hit_buff = Mid(Text8.Text, 1, InStr(Text8.Text, "*") - 1)
                str_buff = Mid(sv_qth, 1, InStr(Text8.Text, "*") - 1)
            End If
            If hit_buff = str_buff Then
                Call lstv_data_set(ct)
                Exit Sub
            End If

            ' The same full-width pass for QTH. As the last test it needs no Exit Sub.
            If InStr(Text8.Text, "＊") <= 1 Then
                hit_buff = Text8.Text
                str_buff = sv_qth
            Else
                hit_buff = Mid(Text8.Text, 1, InStr(Text8.Text, "＊") - 1)
                str_buff = Mid(sv_qth, 1, InStr(Text8.Text, "＊") - 1)
            End If
            If hit_buff = str_buff Then
                Call lstv_data_set(ct)
            End If
        End If

	End Sub
	
	''' <summary>
	''' Adds one row from the sv_ variables in display order. The date is the item text, followed by
	''' times, sv_call, sv_sat, sv_qra, sv_qth, the RST pair, sv_bikou, send and receive values,
	''' sv_power and the QSL pair. This order differs from the CSV field order, so a new column must
	''' be placed here and in bk_data_read alike.
	''' </summary>
	Private Sub lstv_data_set(ByRef ct As Short)
		
		Dim itm As System.Windows.Forms.ListViewItem
		
		itm = ListView1.Items.Add("")
		
		itm.Text = sv_ymd
		
		' A newly added item holds only its own text as subitem 0, so each test takes the Insert
		' branch and indexes 1 to 16 fill in turn. Each Insert needs the one before it, because
		' inserting past the end of the collection throws.
		If itm.SubItems.Count > 1 Then
            itm.SubItems.Item(1).Text = sv_st_time
        Else
            itm.SubItems.Insert(1, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, sv_st_time))
		End If
		
		If itm.SubItems.Count > 2 Then
            itm.SubItems.Item(2).Text = sv_ed_time
        Else
            itm.SubItems.Insert(2, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, sv_ed_time))
		End If
		
		If itm.SubItems.Count > 3 Then
            itm.SubItems.Item(3).Text = sv_call
        Else
            itm.SubItems.Insert(3, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, sv_call))
		End If
		
		If itm.SubItems.Count > 4 Then
            itm.SubItems.Item(4).Text = sv_sat
        Else
            itm.SubItems.Insert(4, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, sv_sat))
		End If
		
		If itm.SubItems.Count > 5 Then
            itm.SubItems.Item(5).Text = sv_qra
        Else
            itm.SubItems.Insert(5, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, sv_qra))
		End If
		
		If itm.SubItems.Count > 6 Then
            itm.SubItems.Item(6).Text = sv_qth
        Else
            itm.SubItems.Insert(6, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, sv_qth))
		End If
		
		If itm.SubItems.Count > 7 Then
            itm.SubItems.Item(7).Text = sv_s_rst
        Else
            itm.SubItems.Insert(7, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, sv_s_rst))
		End If
		
		If itm.SubItems.Count > 8 Then
            itm.SubItems.Item(8).Text = sv_r_rst
        Else
            itm.SubItems.Insert(8, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, sv_r_rst))
		End If
		
		If itm.SubItems.Count > 9 Then
            itm.SubItems.Item(9).Text = sv_bikou
        Else
            itm.SubItems.Insert(9, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, sv_bikou))
		End If
		
		If itm.SubItems.Count > 10 Then
            itm.SubItems.Item(10).Text = sv_send_freq
        Else
            itm.SubItems.Insert(10, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, sv_send_freq))
		End If
		
		If itm.SubItems.Count > 11 Then
            itm.SubItems.Item(11).Text = sv_send_type
        Else
            itm.SubItems.Insert(11, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, sv_send_type))
		End If
		
		If itm.SubItems.Count > 12 Then
            itm.SubItems.Item(12).Text = sv_recive_freq
        Else
            itm.SubItems.Insert(12, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, sv_recive_freq))
		End If
		
		If itm.SubItems.Count > 13 Then
            itm.SubItems.Item(13).Text = sv_recive_type
        Else
            itm.SubItems.Insert(13, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, sv_recive_type))
		End If
		
		If itm.SubItems.Count > 14 Then
            itm.SubItems.Item(14).Text = sv_power
        Else
            itm.SubItems.Insert(14, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, sv_power))
		End If
		
		If itm.SubItems.Count > 15 Then
            itm.SubItems.Item(15).Text = sv_qsl_s
        Else
            itm.SubItems.Insert(15, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, sv_qsl_s))
		End If
		
		If itm.SubItems.Count > 16 Then
            itm.SubItems.Item(16).Text = sv_qsl_r
        Else
            itm.SubItems.Insert(16, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, sv_qsl_r))
		End If
	End Sub
	
	
	''' <summary>
	''' Clears the search boxes and the list. The loaded rows go too, so listing the whole file
	''' again means reloading it. rec_cnt keeps its count, so a new search still works.
	''' </summary>
	Private Sub Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3.Click
		Text1.Text = ""
		Text4.Text = ""
		Text7.Text = ""
		Text8.Text = ""
		Text10.Text = ""
		Label5.Text = "0"
		ListView1.Items.Clear()
		Text4.Focus()
	End Sub
	
	''' <summary>
	''' Loads the file named in Label11 and arms Timer1 to sort later instead of sorting at once.
	''' Label7 shows the in-progress text until the tick hides it. Setting SORT_SW to 1 makes the
	''' timed Command6_Click switch it to 0, and the caption stays at SORT昇順.
	''' </summary>
	Private Sub Command4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command4.Click
		
		If Label11.Text = "" Then
            MsgBox("バックアップファイルが選択されていません")
            Exit Sub
		End If
		
		Call bk_data_read()
		
        SORT_SW = 1
        Timer1.Enabled = True
		
		Label7.Visible = True
		Label7.Text = "ＳＯＲＴ中"
        Command6.Text = "SORT昇順"
	End Sub
	
    ''' <summary>
    ''' Being Public, it can be called from outside this form. It parses lines exactly as
    ''' Command2_Click does and builds rows in the same column order as lstv_data_set, but adds
    ''' every line without filtering.
    ''' </summary>
    Public Sub bk_data_read()
		
		Dim i As Short
		Dim iData As String
		Dim itm As System.Windows.Forms.ListViewItem
		Dim buff(17) As String
		
		' Reset before the file check. A file that fails the check leaves rec_cnt at 0, so later
		' searches are refused, while the old rows stay in the list.
		rec_cnt = 0
		
        '該当CSVのファイル内容に問題がないか
        Dim CSV_AD As String = My.Application.Info.DirectoryPath & "\" & Label11.Text
        i = GetCntCSV(CSV_AD)
        If i < 1 Then Exit Sub

        ListView1.Items.Clear()
		
		FileOpen(1, My.Application.Info.DirectoryPath & "\" & Label11.Text, OpenMode.Input, , , 32000)
		
		' Finally closes the file even when a line fails, so a later load or search can open it.
		Try
		Do While Not EOF(1)
			
			iData = LineInput(1)
			ReDim buff(17)
			i = 1
			Do While InStr(iData, ",") > 0
				
				buff(i) = Mid(iData, 1, InStr(iData, ",") - 1)
				iData = Mid(iData, InStr(iData, ",") + 1)
				i = i + 1
				If i > UBound(buff) Then ReDim Preserve buff(i)
				
			Loop 
			
			buff(i) = iData
			
            sv_ymd = VB6.Format(buff(1), "yyyy/mm/dd")  'V2.0 annex 2
            sv_st_time = buff(2)
            sv_ed_time = buff(3)
            sv_call = buff(4)
            sv_send_freq = buff(5)
            sv_power = buff(6)
            sv_send_type = buff(7)
            sv_recive_freq = buff(8)
            sv_recive_type = buff(9)
            sv_qra = buff(10)
            sv_qth = buff(11)
            sv_bikou = buff(12)
            sv_sat = buff(13)
			
			If i >= 14 Then
                sv_s_rst = buff(14)
                sv_r_rst = buff(15)
            Else
                sv_s_rst = ""
                sv_r_rst = ""
            End If
			
			If i >= 16 Then
                sv_qsl_s = buff(16)
                sv_qsl_r = buff(17)
            Else
                sv_qsl_s = ""
                sv_qsl_r = ""
			End If
			
			
			itm = ListView1.Items.Add("")
			
			itm.Text = sv_ymd
			
			If itm.SubItems.Count > 1 Then
                itm.SubItems.Item(1).Text = sv_st_time
            Else
                itm.SubItems.Insert(1, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, sv_st_time))
            End If
			
			If itm.SubItems.Count > 2 Then
                itm.SubItems.Item(2).Text = sv_ed_time
            Else
                itm.SubItems.Insert(2, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, sv_ed_time))
            End If
			
			If itm.SubItems.Count > 3 Then
                itm.SubItems.Item(3).Text = sv_call
            Else
                itm.SubItems.Insert(3, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, sv_call))
            End If
			
			If itm.SubItems.Count > 4 Then
                itm.SubItems.Item(4).Text = sv_sat
            Else
                itm.SubItems.Insert(4, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, sv_sat))
            End If
			
			If itm.SubItems.Count > 5 Then
                itm.SubItems.Item(5).Text = sv_qra
            Else
                itm.SubItems.Insert(5, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, sv_qra))
            End If
			
			If itm.SubItems.Count > 6 Then
                itm.SubItems.Item(6).Text = sv_qth
            Else
                itm.SubItems.Insert(6, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, sv_qth))
            End If
			
			If itm.SubItems.Count > 7 Then
                itm.SubItems.Item(7).Text = sv_s_rst
            Else
                itm.SubItems.Insert(7, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, sv_s_rst))
            End If
			
			If itm.SubItems.Count > 8 Then
                itm.SubItems.Item(8).Text = sv_r_rst
            Else
                itm.SubItems.Insert(8, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, sv_r_rst))
            End If
			
			If itm.SubItems.Count > 9 Then
                itm.SubItems.Item(9).Text = sv_bikou
            Else
                itm.SubItems.Insert(9, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, sv_bikou))
            End If
			
			If itm.SubItems.Count > 10 Then
                itm.SubItems.Item(10).Text = sv_send_freq
            Else
                itm.SubItems.Insert(10, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, sv_send_freq))
            End If
			
			If itm.SubItems.Count > 11 Then
                itm.SubItems.Item(11).Text = sv_send_type
            Else
                itm.SubItems.Insert(11, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, sv_send_type))
            End If
			
			If itm.SubItems.Count > 12 Then
                itm.SubItems.Item(12).Text = sv_recive_freq
            Else
                itm.SubItems.Insert(12, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, sv_recive_freq))
            End If
			
			If itm.SubItems.Count > 13 Then
                itm.SubItems.Item(13).Text = sv_recive_type
            Else
                itm.SubItems.Insert(13, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, sv_recive_type))
            End If
			
			If itm.SubItems.Count > 14 Then
                itm.SubItems.Item(14).Text = sv_power
            Else
                itm.SubItems.Insert(14, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, sv_power))
            End If
			
			If itm.SubItems.Count > 15 Then
                itm.SubItems.Item(15).Text = sv_qsl_s
            Else
                itm.SubItems.Insert(15, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, sv_qsl_s))
            End If
			
			If itm.SubItems.Count > 16 Then
                itm.SubItems.Item(16).Text = sv_qsl_r
            Else
                itm.SubItems.Insert(16, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, sv_qsl_r))
			End If
			
			' This count is the gate that Command2_Click checks before searching.
			rec_cnt = rec_cnt + 1
			
		Loop 
		Finally
		FileClose(1)
		End Try
		
		' Label5 shows the rows now listed, which a later search replaces with its hit count.
		' Label6 keeps the total loaded.
		Label5.Text = CStr(ListView1.Items.Count)
		Label6.Text = CStr(ListView1.Items.Count)
		
	End Sub
	
	''' <summary>
	''' Deletes the selected file after confirmation. Deleting klog.csv asks a second time, since
	''' its message says a restart is needed, and then ends the program. Any other file is removed,
	''' then File1 is refreshed and the selection and list are cleared.
	''' </summary>
	Private Sub Command5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command5.Click

        Dim ans As Short

		If Label11.Text = "" Then
            MsgBox("削除するファイルが選択されていません")
            Exit Sub
		End If
		
        ans = MsgBox(My.Application.Info.DirectoryPath & "\" & Label11.Text & "のファイルを削除します", MsgBoxStyle.YesNo)

		If ans = MsgBoxResult.Yes Then
			
			If Label11.Text = "klog.csv" Then
				
                ans = MsgBox("現在のマスターデータを削除しようとしています。これを削除する場合は、プログラムの再起動が必要です。それでも実行しますか", MsgBoxStyle.YesNo)

				If ans = MsgBoxResult.Yes Then
					
					' End stops the whole application at once, without the normal closing of
					' forms.
					Kill(My.Application.Info.DirectoryPath & "\" & Label11.Text)
					End
					
				End If
				
			Else
				
				Kill(My.Application.Info.DirectoryPath & "\" & Label11.Text)
				File1.Refresh()
				Label11.Text = ""
				ListView1.Items.Clear()
				
			End If
			
		End If
		
	End Sub
	
	''' <summary>
	''' Both branches set column 0 and call Sort, so any change of direction comes from
	''' ListViewItemCompare itself. SORT_SW only flips the caption between SORT降順 and SORT昇順.
	''' </summary>
	Private Sub Command6_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command6.Click
		
		If SORT_SW = 0 Then
			
			SORT_SW = 1
            Command6.Text = "SORT降順"
			
			listViewItemSorter.Column = 0
			ListView1.Sort()
			
		Else
			
			SORT_SW = 0
            Command6.Text = "SORT昇順"
			
			listViewItemSorter.Column = 0
			ListView1.Sort()
			
		End If
		
	End Sub
	
	Private Sub File1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles File1.SelectedIndexChanged
		'ファイル選択時に一覧にセットする
        'バックアップファイル一覧表示変更
		Label11.Text = File1.FileName
		
        ' Label11 has to be set first, because the load path reads the file name from it.
        Call Command4_Click(Command4, New System.EventArgs())

		Text4.Focus()
		
	End Sub
	
	Private Sub Form5_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

		
	End Sub
	
	Private Sub Form5_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        ' The sorter must exist before any load, since Command6 and column clicks set its Column
        ' without checking for Nothing.
        listViewItemSorter = New ListViewItemCompare
        listViewItemSorter.ColumnModes = New ListViewItemCompare.ComparerMode() _
            {ListViewItemCompare.ComparerMode.String, _
            ListViewItemCompare.ComparerMode.String}
        ListView1.ListViewItemSorter = listViewItemSorter

		Text1.Text = ""
		Text4.Text = ""
		Text7.Text = ""
		Text8.Text = ""
		Text10.Text = ""
		
		Label5.Text = "0"
		Label6.Text = "0"
		
		' Pointing File1 at the application folder keeps its file names consistent with the paths
		' this form builds from DirectoryPath and Label11.
		File1.Path = My.Application.Info.DirectoryPath
		
		Label11.Text = ""
		
		Label7.Visible = False
		Label7.Text = ""
        Command6.Text = "SORT昇順"
		
	End Sub
	
	''' <summary>
	''' Runs once per load: it calls WaitTimer1(5), hides the sort label and sorts through
	''' Command6_Click. It then disables itself so the tick does not repeat.
	''' </summary>
	Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick
		
		WaitTimer1(5)
		
		Label7.Visible = False
		Label7.Text = ""
		
        Command6_Click(Command6, New System.EventArgs())

		Timer1.Enabled = False
		
	End Sub
	

    Private Sub ListView1_ColumnClick(ByVal sender As Object, _
        ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles ListView1.ColumnClick

        ' カラムのクリックイベントが発生した時の処理
        ' キーとするカラムを変更して並び変え
        listViewItemSorter.Column = e.Column

        ' Unlike Command6, this keeps the clicked column as the sort key until the next Command6
        ' click resets it to 0.
        ListView1.Sort()
    End Sub

End Class
