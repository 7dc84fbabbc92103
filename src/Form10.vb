' Records one log entry: date, start and end time, call sign, frequencies and other boxes from
' this form. On load it fills the date and time from the clock and loads the Combo8 choices from
' the SAT/TABLE value of klog.ini. Pressing Enter in the call-sign box looks up an earlier row in
' Form2.ListView1 and copies its values back. Command2 checks three required boxes, then data_save
' writes the entry twice: as a comma-joined line in Form1.List1, followed by data_write, and as a
' row in Form2.ListView1. Closing this form makes Form1 visible again.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Friend Class Form10
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Combo9 holds the hour and Combo10 the minute, so "21" and "05" put "21:05" in both time
    ''' boxes; an empty box is not numeric either, so clearing one shows the message and leaves the
    ''' times unchanged.
    ''' </summary>
    Private Sub Combo10_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo10.TextChanged
        If IsNumeric(Combo10.Text) = False Then
            MsgBox("時間の入力をしてください")
            Exit Sub
        End If

        Text2.Text = Combo9.Text & ":" & Combo10.Text
        Text3.Text = Text2.Text
    End Sub

    ''' <summary>
    ''' Picking from the list joins the two parts without the numeric check.
    ''' </summary>
    Private Sub Combo10_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo10.SelectedIndexChanged
        Text2.Text = Combo9.Text & ":" & Combo10.Text
        Text3.Text = Text2.Text
    End Sub

    Private Sub Combo6_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo6.TextChanged
        ' Val reads up to the first non-numeric character and gives 0 for empty text, so "14.2" is
        ' copied to Combo7, "430" is not, and an empty box empties Combo7 too.
        If Val(Combo6.Text) < 144 Then
            Combo7.Text = Combo6.Text
        End If
    End Sub


    Private Sub Combo6_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo6.SelectedIndexChanged
        If Val(Combo6.Text) < 144 Then
            Combo7.Text = Combo6.Text
        End If

    End Sub

    Private Sub Combo9_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo9.TextChanged
        If IsNumeric(Combo9.Text) = False Then
            MsgBox("時間の入力をしてください")
            Exit Sub
        End If
        Text2.Text = Combo9.Text & ":" & Combo10.Text
        Text3.Text = Text2.Text
    End Sub

    Private Sub Combo9_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo9.SelectedIndexChanged
        Text2.Text = Combo9.Text & ":" & Combo10.Text
        Text3.Text = Text2.Text
    End Sub

    ''' <summary>
    ''' Form10_FormClosed also sets Form1 visible, so both ways out of the form restore it.
    ''' </summary>
    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        klog2.Form1.Visible = True
        Me.Close()
    End Sub

    Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click

        ' Checks run in order (call sign, send frequency, receive frequency); the first empty box
        ' gets focus and nothing is saved.
        If Text4.Text = "" Then
            MsgBox("コールサインを入力してください")
            Text4.Focus()
            Exit Sub
        End If

        If Combo6.Text = "" Then
            MsgBox("送信周波数を入力してください")
            Combo6.Focus()
            Exit Sub
        End If
        If Combo7.Text = "" Then
            MsgBox("受信周波数を入力してください")
            Combo7.Focus()
            Exit Sub
        End If
        ' After saving, only the call sign and Text7 to Text9 are cleared, so date, times and
        ' frequencies carry over to the next entry.
        data_save()


        Text7.Text = ""
        Text8.Text = ""
        Text9.Text = ""
        Text4.Text = ""
        Text4.Focus()


    End Sub

    ''' <summary>
    ''' The saved line has 15 fields in this order: Text1, Text2, Text3, Text4, Combo6, Combo3,
    ''' Combo1, Combo7, Combo2, Text7, Text8, Text9, Combo8, Combo4, Combo5; this order differs from
    ''' the list view column order.
    ''' </summary>
    Private Sub data_save()
        Dim log_st As String
        ' A comma typed in a box would split the saved line into extra fields, so it is saved, and
        ' listed, as the full-width "，".
        For Each box As Control In New Control() {Text1, Text2, Text3, Text4, Combo6, Combo3, Combo1, Combo7, Combo2, Text7, Text8, Text9, Combo8, Combo4, Combo5}
            If InStr(box.Text, ",") > 0 Then box.Text = Replace(box.Text, ",", "，")
        Next
        log_st = Text1.Text & "," & Text2.Text & "," & Text3.Text & "," & Text4.Text & "," & Combo6.Text
        log_st = log_st & "," & Combo3.Text & "," & Combo1.Text & "," & Combo7.Text & "," & Combo2.Text & ","
        log_st = log_st & Text7.Text & "," & Text8.Text & "," & Text9.Text & "," & Combo8.Text & ","
        log_st = log_st & Combo4.Text & "," & Combo5.Text
        ' The line is added to List1 before data_write is called.
        klog2.Form1.List1.Items.Add((log_st))
        klog2.Form1.List1.Refresh()
        klog2.Form1.data_write()

        Call data_set()
        Call listv_add()

    End Sub

    ''' <summary>
    ''' Column order here is the one lv1_search reads back by index (3 call sign, 4 Combo8, 5 Text7,
    ''' 6 Text8, 9 Text9, 10 to 14 Combo6, Combo1, Combo7, Combo2, Combo3), so a change here must be
    ''' mirrored there.
    ''' </summary>
    Private Sub listv_add()
        Dim log_list As System.Windows.Forms.ListViewItem

        ' A new item created from a string holds only its own text as subitem 0, so each check
        ' below finds the count equal to its index and inserts, building columns 1 to 14 in order;
        ' the placeholder text is overwritten next.
        log_list = klog2.Form2.ListView1.Items.Add(",,,,,,,,,,,,,,,,")

        log_list.Text = Text1.Text

        If log_list.SubItems.Count > 1 Then
            log_list.SubItems(1).Text = Text2.Text
        Else
            log_list.SubItems.Insert(1, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, Text2.Text))
        End If

        If log_list.SubItems.Count > 2 Then
            log_list.SubItems(2).Text = Text3.Text
        Else
            log_list.SubItems.Insert(2, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, Text3.Text))
        End If

        If log_list.SubItems.Count > 3 Then
            log_list.SubItems(3).Text = Text4.Text
        Else
            log_list.SubItems.Insert(3, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, Text4.Text))
        End If

        If log_list.SubItems.Count > 4 Then
            log_list.SubItems(4).Text = Combo8.Text
        Else
            log_list.SubItems.Insert(4, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, Combo8.Text))
        End If

        If log_list.SubItems.Count > 5 Then
            log_list.SubItems(5).Text = Text7.Text
        Else
            log_list.SubItems.Insert(5, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, Text7.Text))
        End If

        If log_list.SubItems.Count > 6 Then
            log_list.SubItems(6).Text = Text8.Text
        Else
            log_list.SubItems.Insert(6, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, Text8.Text))
        End If

        If log_list.SubItems.Count > 7 Then
            log_list.SubItems(7).Text = Combo4.Text
        Else
            log_list.SubItems.Insert(7, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, Combo4.Text))
        End If

        If log_list.SubItems.Count > 8 Then
            log_list.SubItems(8).Text = Combo5.Text
        Else
            log_list.SubItems.Insert(8, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, Combo5.Text))
        End If

        If log_list.SubItems.Count > 9 Then
            log_list.SubItems(9).Text = Text9.Text
        Else
            log_list.SubItems.Insert(9, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, Text9.Text))
        End If

        If log_list.SubItems.Count > 10 Then
            log_list.SubItems(10).Text = Combo6.Text
        Else
            log_list.SubItems.Insert(10, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, Combo6.Text))
        End If
        If log_list.SubItems.Count > 11 Then
            log_list.SubItems(11).Text = Combo1.Text
        Else
            log_list.SubItems.Insert(11, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, Combo1.Text))
        End If

        If log_list.SubItems.Count > 12 Then
            log_list.SubItems(12).Text = Combo7.Text
        Else
            log_list.SubItems.Insert(12, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, Combo7.Text))
        End If
        If log_list.SubItems.Count > 13 Then
            log_list.SubItems(13).Text = Combo2.Text
        Else
            log_list.SubItems.Insert(13, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, Combo2.Text))
        End If
        If log_list.SubItems.Count > 14 Then
            log_list.SubItems(14).Text = Combo3.Text
        Else
            log_list.SubItems.Insert(14, New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, Combo3.Text))
        End If
    End Sub

    Private Sub Form10_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        klog2.Form1.Visible = True
    End Sub


    Private Sub Form10_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load


        Dim ret As String
        Dim sat_ct As Short


        Dim sat(100) As String

        ' In the VB6 format, mm after yyyy means month, and hh:mm gives a two-digit 24-hour time
        ' such as "09:30".
        Text1.Text = VB6.Format(Today, "yyyy/mm/dd")
        Text2.Text = VB6.Format(TimeOfDay, "hh:mm")
        Text3.Text = Text2.Text
        ' Their handlers write Combo9 & ":" & Combo10 back to Text2 and Text3.
        Dim st_time As String = Text2.Text
        ' The split relies on that fixed "hh:mm" shape: "09:30" gives "09" and "30".
        Combo9.Text = Mid(st_time, 1, 2)
        Combo10.Text = Mid(st_time, 4, 2)

        ' The file is read from the program's own folder; the result "ERROR" is taken to mean the
        ' section or key is absent.
        ret = GetINIValue("SAT", "TABLE", My.Application.Info.DirectoryPath & "\" & "klog.ini")
        If ret <> "ERROR" Then		'セクションがあるか
            Dim stCount As Short, st_cnt As Short
            stCount = 0
            sat_ct = 0

            ' A value without commas is a single entry unless it is empty.
            If InStr(ret, ",") = 0 Then
                If ret <> "" Then
                    sat(stCount) = ret
                    sat_ct = 1
                End If
            End If
            ' Tracing "A,B,C": the first pass stores "A", the second stores "B" and then the last
            ' "C", giving 3 entries; "A,B," stops at an empty remainder and gives 2, while "A,,B"
            ' keeps an empty entry.
            While InStr(ret, ",") <> 0 '区切り符号がなくなるまでループ
                sat(stCount) = Mid(ret, 1, InStr(ret, ",") - 1) '区切り符号の前までを出力
                ret = Mid(ret, InStr(ret, ",") + 1)
                stCount = stCount + 1
                sat_ct = sat_ct + 1
                If InStr(ret, ",") = 0 Then
                    If ret <> "" Then
                        sat(stCount) = ret
                        sat_ct = sat_ct + 1
                    End If
                End If
            End While


            ' sat holds indices 0 to 100, so at most 101 entries fit; they are added to Combo8 in
            ' file order.
            If sat_ct > 0 Then
                For st_cnt = 0 To sat_ct - 1
                    Combo8.Items.Add((sat(st_cnt)))
                Next st_cnt
            End If
        End If

    End Sub

    Private Sub MonthView1_DateClick(ByVal eventSender As System.Object, ByVal eventArgs As AxMSComCtl2.DMonthViewEvents_DateClickEvent) Handles MonthView1.DateClick
        ' Clicking a date uses the same format as the date set on load.
        Text1.Text = VB6.Format(MonthView1.Value, "yyyy/mm/dd")
    End Sub

    Private Sub Text2_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text2.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        ' Enter copies the start time into the end time.
        If KeyAscii = 13 Then
            '-----<チェック　キー割り当て変更　2002.10.12>
            Text3.Text = Text2.Text
            '----- ここまで
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        ' A KeyAscii of 0 marks the key as handled so it is not typed.
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub Text4_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text4.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        ' Enter upper-cases the call sign before the lookup, so stored call signs only match if
        ' they were saved in upper case.
        If KeyAscii = 13 Then
            Text4.Text = UCase(Text4.Text)
            lv1_search(Text4.Text)
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Scans Form2.ListView1 from the first row, comparing the call-sign box with column 3 as an
    ''' exact, case-sensitive string; the first match copies its values into the boxes, while no
    ''' match or an empty list moves focus to Text7.
    ''' </summary>
    Private Sub lv1_search(ByRef call_sign As String)
        Dim max_cnt As Short
        Dim chk_cnt As Short
        Dim item_cnt As Short

        If Form2.ListView1.Items.Count <= 0 Then
            Text7.Focus()
            Exit Sub
        End If

        item_cnt = 0
        max_cnt = (Form2.ListView1.Items.Count) - 1

        For chk_cnt = item_cnt To max_cnt

            If Text4.Text = Form2.ListView1.Items.Item(chk_cnt).SubItems(3).Text Then
                ' Setting Combo6 fires its change handler, which may copy into Combo7; Combo7 is
                ' set from the row afterwards, so the stored receive frequency wins.
                Combo6.Text = Form2.ListView1.Items.Item(chk_cnt).SubItems(10).Text
                Combo1.Text = Form2.ListView1.Items.Item(chk_cnt).SubItems(11).Text
                Combo7.Text = Form2.ListView1.Items.Item(chk_cnt).SubItems(12).Text
                Combo2.Text = Form2.ListView1.Items.Item(chk_cnt).SubItems(13).Text
                Text7.Text = Form2.ListView1.Items.Item(chk_cnt).SubItems(5).Text
                Text8.Text = Form2.ListView1.Items.Item(chk_cnt).SubItems(6).Text
                Combo8.Text = Form2.ListView1.Items.Item(chk_cnt).SubItems(4).Text
                Text9.Text = Form2.ListView1.Items.Item(chk_cnt).SubItems(9).Text
                ' Date, times, Combo4 and Combo5 are not copied from the earlier row.
                Combo3.Text = Form2.ListView1.Items.Item(chk_cnt).SubItems(14).Text

                Exit Sub

            End If

        Next chk_cnt
        Text7.Focus()

    End Sub
    Private Sub UpDown1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpDown1.Click
        ' CDate of a bare time gives the first day of year 1, so a day is added before going back.
        Dim iTime As Date = CDate(Text3.Text).AddDays(1)

        ' Only the time is shown, so "00:00" becomes the previous day's "23:59".
        Text3.Text = VB6.Format(DateAdd(DateInterval.Minute, -1, iTime), "hh:mm")

    End Sub
    Private Sub UpDown2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpDown2.Click
        Dim iTime As Date = CDate(Text3.Text)

        ' Going past midnight wraps the display: "23:59" becomes "00:00".
        Text3.Text = VB6.Format(DateAdd(DateInterval.Minute, 1, iTime), "hh:mm")

    End Sub
End Class
