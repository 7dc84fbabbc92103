Partial Class Form9
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills every text box on the form from klog.ini. Entries are handled one after another in a
    ''' fixed order: each is read, defaulted, then split from left to right. Every box is assigned
    ''' in both branches, so none keeps text from the designer or from an earlier load.
    ''' </summary>
    Private Sub Form9_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        ' Each TXT entry holds four comma-separated fields. Entry TXTn fills Text(3n+8) through
        ' Text(3n+10), then Textn. TXT1 fills Text11, Text12, Text13 and Text1; TXT10 fills
        ' Text38, Text39, Text40 and Text10. The klog.ini path is built from the executable's
        ' folder, not from the current directory.
        TMP_TXT1 = GetINIValue("TXT1", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
        ' An entry equal to ERROR is replaced by three bare commas. That parses as four empty
        ' fields, so every box in this group is cleared.
        If TMP_TXT1 = "ERROR" Then
            ' Trace of the fallback: the comma sits at position 1 each time, so the three trims
            ' shorten ",,," to ",," then "," and finally "". Mid from position 2 of a
            ' one-character string returns an empty string, and that empty string is what Text1
            ' receives.
            TMP_TXT1 = ",,,"
        End If

        ' InStr gives the 1-based position of the first comma, or 0 when there is none. This test
        ' is therefore true both when no comma remains and when the comma is the first character,
        ' and either case leaves the field blank. Otherwise the text before the comma is taken.
        ' Example: for "ab,cd" InStr is 3, and Mid from 1 for 2 characters gives "ab".
        If InStr(TMP_TXT1, ",") - 1 <= 0 Then
            Text11.Text = ""
        Else
            ' The length passed to Mid is one less than the comma position, so the comma is never
            ' copied. Spaces are not trimmed: for " ab ,cd" InStr is 5, the length is 4, and
            ' Text11 gets " ab " with both spaces. A field that is only a space, as in " ,x", has
            ' its comma at 2 and is copied as one space rather than blanked.
            Text11.Text = Mid(TMP_TXT1, 1, InStr(TMP_TXT1, ",") - 1)
        End If
        ' Drops the field just read and its comma. When no comma remains, InStr is 0 and Mid
        ' starts at 1, so the whole string is kept and nothing is consumed. The later fields then
        ' come out blank and all the text ends up in Text1. Example: "hello" leaves Text11 to
        ' Text13 empty and puts "hello" in Text1.
        TMP_TXT1 = Mid(TMP_TXT1, InStr(TMP_TXT1, ",") + 1)

        ' An empty field, such as the first one in ",x,y,z", is still consumed. Its comma sits at
        ' position 1, so the previous Mid restarts at 2 and "x" reaches Text12.
        If InStr(TMP_TXT1, ",") - 1 <= 0 Then
            Text12.Text = ""
        Else
            ' Each test runs on the string already shortened by the trim above, so the comma it
            ' finds is the second comma of the entry. The order of read, trim, read matters here:
            ' without that trim, "a,b,c,d" would show "a" in both Text11 and Text12.
            Text12.Text = Mid(TMP_TXT1, 1, InStr(TMP_TXT1, ",") - 1)
        End If
        ' When an entry has too few fields, its last field skips ahead instead of filling the next
        ' box. For "a,b", the first trim leaves "b". Text12 finds no comma and is blanked, and
        ' this trim keeps "b" whole because InStr is 0. Text13 is then blanked too, and "b" ends
        ' in Text1.
        TMP_TXT1 = Mid(TMP_TXT1, InStr(TMP_TXT1, ",") + 1)

        ' A one-character field is still taken, because the test is "<= 0" and not "<= 1". For
        ' "x,y,z,w" the remainder here is "z,w": InStr is 2, the length passed to Mid is 1, and
        ' Text13 gets "z".
        If InStr(TMP_TXT1, ",") - 1 <= 0 Then
            Text13.Text = ""
        Else
            Text13.Text = Mid(TMP_TXT1, 1, InStr(TMP_TXT1, ",") - 1)
        End If
        ' When the comma is the last character, the start passed to Mid is one past the end, and
        ' Mid returns "" without raising an error. A trailing comma after the fourth field is
        ' kept, though: "a,b,c,d," leaves "d," here, and Text1 shows it with the comma.
        TMP_TXT1 = Mid(TMP_TXT1, InStr(TMP_TXT1, ",") + 1)

        ' Text1 gets everything left after three commas, including any further commas. Example:
        ' "a,b,c,d,e" gives a, b and c in Text11 to Text13 and "d,e" in Text1. From here on
        ' TMP_TXT1 holds only this remainder, not the whole entry as read.
        Text1.Text = TMP_TXT1

        ' Same steps as TXT1, with Text14 to Text16 and Text2. The ERROR check must come before
        ' the split, or the word itself would land in Text2.
        TMP_TXT2 = GetINIValue("TXT2", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
        ' The comparison is with the whole entry, so only an exact "ERROR" is replaced. A value
        ' such as "ERROR,x,y,z" is split normally and puts "ERROR" in Text14. A value with a
        ' trailing space, "ERROR ", matches nothing; since it holds no comma, Text14 to Text16 are
        ' blanked and it lands whole in Text2.
        If TMP_TXT2 = "ERROR" Then
            TMP_TXT2 = ",,,"
        End If

        ' An empty entry blanks the group just as the fallback does. InStr of "" is 0, so each
        ' test takes the blank branch, every Mid of "" from position 1 stays "", and Text2 is set
        ' to "".
        If InStr(TMP_TXT2, ",") - 1 <= 0 Then
            Text14.Text = ""
        Else
            Text14.Text = Mid(TMP_TXT2, 1, InStr(TMP_TXT2, ",") - 1)
        End If
        TMP_TXT2 = Mid(TMP_TXT2, InStr(TMP_TXT2, ",") + 1)

        ' Two adjacent commas give an empty middle field without shifting the rest. For "x,,y,z",
        ' Text14 gets "x". The remainder ",y,z" has its comma at 1, so Text15 is blank. The trim
        ' then leaves "y,z", Text16 gets "y", and Text2 gets "z".
        If InStr(TMP_TXT2, ",") - 1 <= 0 Then
            Text15.Text = ""
        Else
            Text15.Text = Mid(TMP_TXT2, 1, InStr(TMP_TXT2, ",") - 1)
        End If
        TMP_TXT2 = Mid(TMP_TXT2, InStr(TMP_TXT2, ",") + 1)

        If InStr(TMP_TXT2, ",") - 1 <= 0 Then
            Text16.Text = ""
        Else
            Text16.Text = Mid(TMP_TXT2, 1, InStr(TMP_TXT2, ",") - 1)
        End If
        TMP_TXT2 = Mid(TMP_TXT2, InStr(TMP_TXT2, ",") + 1)

        Text2.Text = TMP_TXT2

        ' TXT3 goes to Text17 through Text19 and Text3, since 3 × 3 + 8 is 17. Each group makes
        ' its own GetINIValue call and uses its own variable, so an ERROR result for TXT3 clears
        ' only these four boxes. The boxes filled from the other TXT entries keep what their own
        ' entries gave.
        TMP_TXT3 = GetINIValue("TXT3", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
        If TMP_TXT3 = "ERROR" Then
            TMP_TXT3 = ",,,"
        End If

        ' Only the comma splits fields; any other separator is plain text. For "a;b,c,d,e" the
        ' first comma is at 4, so Text17 gets "a;b".
        If InStr(TMP_TXT3, ",") - 1 <= 0 Then
            Text17.Text = ""
        Else
            ' Quotes do not protect a comma. For the value "p,q",r,s,t with its double quotes, the
            ' first comma is at 3, so Text17 gets the opening quote and p. Text18 then gets q
            ' followed by the closing quote, Text19 gets r, and Text3 gets "s,t".
            Text17.Text = Mid(TMP_TXT3, 1, InStr(TMP_TXT3, ",") - 1)
        End If
        TMP_TXT3 = Mid(TMP_TXT3, InStr(TMP_TXT3, ",") + 1)

        If InStr(TMP_TXT3, ",") - 1 <= 0 Then
            Text18.Text = ""
        Else
            Text18.Text = Mid(TMP_TXT3, 1, InStr(TMP_TXT3, ",") - 1)
        End If
        TMP_TXT3 = Mid(TMP_TXT3, InStr(TMP_TXT3, ",") + 1)

        If InStr(TMP_TXT3, ",") - 1 <= 0 Then
            Text19.Text = ""
        Else
            Text19.Text = Mid(TMP_TXT3, 1, InStr(TMP_TXT3, ",") - 1)
        End If
        TMP_TXT3 = Mid(TMP_TXT3, InStr(TMP_TXT3, ",") + 1)

        Text3.Text = TMP_TXT3

        ' TXT4 fills Text20 to Text22 and Text4 (3 × 4 + 8 = 20). No group reads another group's
        ' variable or boxes, so moving a whole group changes only the order of the klog.ini reads,
        ' not which box gets which field.
        TMP_TXT4 = GetINIValue("TXT4", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
        If TMP_TXT4 = "ERROR" Then
            TMP_TXT4 = ",,,"
        End If

        ' A fourth comma belongs to the remainder, not to a box. For ",,,," Text20 to Text22 are
        ' blanked, each trim drops one leading comma, and Text4 is left showing ",".
        If InStr(TMP_TXT4, ",") - 1 <= 0 Then
            Text20.Text = ""
        Else
            Text20.Text = Mid(TMP_TXT4, 1, InStr(TMP_TXT4, ",") - 1)
        End If
        TMP_TXT4 = Mid(TMP_TXT4, InStr(TMP_TXT4, ",") + 1)

        If InStr(TMP_TXT4, ",") - 1 <= 0 Then
            Text21.Text = ""
        Else
            Text21.Text = Mid(TMP_TXT4, 1, InStr(TMP_TXT4, ",") - 1)
        End If
        TMP_TXT4 = Mid(TMP_TXT4, InStr(TMP_TXT4, ",") + 1)

        If InStr(TMP_TXT4, ",") - 1 <= 0 Then
            Text22.Text = ""
        Else
            Text22.Text = Mid(TMP_TXT4, 1, InStr(TMP_TXT4, ",") - 1)
        End If
        TMP_TXT4 = Mid(TMP_TXT4, InStr(TMP_TXT4, ",") + 1)

        Text4.Text = TMP_TXT4

        ' TXT5 fills Text23 to Text25 and Text5, as 3 × 5 + 8 is 23. The same test-and-trim steps
        ' are written out separately in all ten TXT groups. A change to the splitting rule has to
        ' be made in every copy, and in the matching steps of the fifteen LINE groups, or boxes in
        ' different groups will split the same text differently.
        TMP_TXT5 = GetINIValue("TXT5", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
        If TMP_TXT5 = "ERROR" Then
            TMP_TXT5 = ",,,"
        End If

        If InStr(TMP_TXT5, ",") - 1 <= 0 Then
            Text23.Text = ""
        Else
            Text23.Text = Mid(TMP_TXT5, 1, InStr(TMP_TXT5, ",") - 1)
        End If
        TMP_TXT5 = Mid(TMP_TXT5, InStr(TMP_TXT5, ",") + 1)

        If InStr(TMP_TXT5, ",") - 1 <= 0 Then
            Text24.Text = ""
        Else
            Text24.Text = Mid(TMP_TXT5, 1, InStr(TMP_TXT5, ",") - 1)
        End If
        TMP_TXT5 = Mid(TMP_TXT5, InStr(TMP_TXT5, ",") + 1)

        If InStr(TMP_TXT5, ",") - 1 <= 0 Then
            Text25.Text = ""
        Else
            Text25.Text = Mid(TMP_TXT5, 1, InStr(TMP_TXT5, ",") - 1)
        End If
        TMP_TXT5 = Mid(TMP_TXT5, InStr(TMP_TXT5, ",") + 1)

        Text5.Text = TMP_TXT5

        ' TXT6 fills Text26 to Text28 and Text6 (3 × 6 + 8 = 26). For "10,20,30,40", Text26 gets
        ' "10", Text27 "20", Text28 "30" and Text6 "40".
        TMP_TXT6 = GetINIValue("TXT6", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
        If TMP_TXT6 = "ERROR" Then
            TMP_TXT6 = ",,,"
        End If

        If InStr(TMP_TXT6, ",") - 1 <= 0 Then
            Text26.Text = ""
        Else
            Text26.Text = Mid(TMP_TXT6, 1, InStr(TMP_TXT6, ",") - 1)
        End If
        TMP_TXT6 = Mid(TMP_TXT6, InStr(TMP_TXT6, ",") + 1)

        If InStr(TMP_TXT6, ",") - 1 <= 0 Then
            Text27.Text = ""
        Else
            Text27.Text = Mid(TMP_TXT6, 1, InStr(TMP_TXT6, ",") - 1)
        End If
        TMP_TXT6 = Mid(TMP_TXT6, InStr(TMP_TXT6, ",") + 1)

        If InStr(TMP_TXT6, ",") - 1 <= 0 Then
            Text28.Text = ""
        Else
            Text28.Text = Mid(TMP_TXT6, 1, InStr(TMP_TXT6, ",") - 1)
        End If
        TMP_TXT6 = Mid(TMP_TXT6, InStr(TMP_TXT6, ",") + 1)

        Text6.Text = TMP_TXT6

        ' TXT7 fills Text29 to Text31 and Text7 (3 × 7 + 8 = 29). Values stay text exactly as
        ' read, so "007" keeps its leading zeros; nothing here converts a field to a number.
        TMP_TXT7 = GetINIValue("TXT7", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
        If TMP_TXT7 = "ERROR" Then
            TMP_TXT7 = ",,,"
        End If

        If InStr(TMP_TXT7, ",") - 1 <= 0 Then
            Text29.Text = ""
        Else
            Text29.Text = Mid(TMP_TXT7, 1, InStr(TMP_TXT7, ",") - 1)
        End If
        TMP_TXT7 = Mid(TMP_TXT7, InStr(TMP_TXT7, ",") + 1)

        If InStr(TMP_TXT7, ",") - 1 <= 0 Then
            Text30.Text = ""
        Else
            Text30.Text = Mid(TMP_TXT7, 1, InStr(TMP_TXT7, ",") - 1)
        End If
        TMP_TXT7 = Mid(TMP_TXT7, InStr(TMP_TXT7, ",") + 1)

        If InStr(TMP_TXT7, ",") - 1 <= 0 Then
            Text31.Text = ""
        Else
            Text31.Text = Mid(TMP_TXT7, 1, InStr(TMP_TXT7, ",") - 1)
        End If
        TMP_TXT7 = Mid(TMP_TXT7, InStr(TMP_TXT7, ",") + 1)

        Text7.Text = TMP_TXT7

        ' TXT8 fills Text32 to Text34 and Text8 (3 × 8 + 8 = 32).
        TMP_TXT8 = GetINIValue("TXT8", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
        If TMP_TXT8 = "ERROR" Then
            TMP_TXT8 = ",,,"
        End If

        If InStr(TMP_TXT8, ",") - 1 <= 0 Then
            Text32.Text = ""
        Else
            Text32.Text = Mid(TMP_TXT8, 1, InStr(TMP_TXT8, ",") - 1)
        End If
        TMP_TXT8 = Mid(TMP_TXT8, InStr(TMP_TXT8, ",") + 1)

        If InStr(TMP_TXT8, ",") - 1 <= 0 Then
            Text33.Text = ""
        Else
            Text33.Text = Mid(TMP_TXT8, 1, InStr(TMP_TXT8, ",") - 1)
        End If
        TMP_TXT8 = Mid(TMP_TXT8, InStr(TMP_TXT8, ",") + 1)

        If InStr(TMP_TXT8, ",") - 1 <= 0 Then
            Text34.Text = ""
        Else
            Text34.Text = Mid(TMP_TXT8, 1, InStr(TMP_TXT8, ",") - 1)
        End If
        TMP_TXT8 = Mid(TMP_TXT8, InStr(TMP_TXT8, ",") + 1)

        Text8.Text = TMP_TXT8

        ' TXT9 fills Text35 to Text37 and Text9 (3 × 9 + 8 = 35).
        TMP_TXT9 = GetINIValue("TXT9", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
        If TMP_TXT9 = "ERROR" Then
            TMP_TXT9 = ",,,"
        End If

        If InStr(TMP_TXT9, ",") - 1 <= 0 Then
            Text35.Text = ""
        Else
            Text35.Text = Mid(TMP_TXT9, 1, InStr(TMP_TXT9, ",") - 1)
        End If
        TMP_TXT9 = Mid(TMP_TXT9, InStr(TMP_TXT9, ",") + 1)

        If InStr(TMP_TXT9, ",") - 1 <= 0 Then
            Text36.Text = ""
        Else
            Text36.Text = Mid(TMP_TXT9, 1, InStr(TMP_TXT9, ",") - 1)
        End If
        TMP_TXT9 = Mid(TMP_TXT9, InStr(TMP_TXT9, ",") + 1)

        If InStr(TMP_TXT9, ",") - 1 <= 0 Then
            Text37.Text = ""
        Else
            Text37.Text = Mid(TMP_TXT9, 1, InStr(TMP_TXT9, ",") - 1)
        End If
        TMP_TXT9 = Mid(TMP_TXT9, InStr(TMP_TXT9, ",") + 1)

        Text9.Text = TMP_TXT9

        TMP_TXT10 = GetINIValue("TXT10", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
        If TMP_TXT10 = "ERROR" Then
            TMP_TXT10 = ",,,"
        End If

        ' For a three-field TXT10 entry such as "x,y,z", Text38 gets x and Text39 gets y. Text40
        ' finds no comma and is blanked, and "z" goes to Text10.
        If InStr(TMP_TXT10, ",") - 1 <= 0 Then
            Text38.Text = ""
        Else
            Text38.Text = Mid(TMP_TXT10, 1, InStr(TMP_TXT10, ",") - 1)
        End If
        TMP_TXT10 = Mid(TMP_TXT10, InStr(TMP_TXT10, ",") + 1)

        If InStr(TMP_TXT10, ",") - 1 <= 0 Then
            Text39.Text = ""
        Else
            Text39.Text = Mid(TMP_TXT10, 1, InStr(TMP_TXT10, ",") - 1)
        End If
        TMP_TXT10 = Mid(TMP_TXT10, InStr(TMP_TXT10, ",") + 1)

        If InStr(TMP_TXT10, ",") - 1 <= 0 Then
            Text40.Text = ""
        Else
            Text40.Text = Mid(TMP_TXT10, 1, InStr(TMP_TXT10, ",") - 1)
        End If
        TMP_TXT10 = Mid(TMP_TXT10, InStr(TMP_TXT10, ",") + 1)

        ' After this line the method has set Text1 to Text40. The numbering then jumps, and Text41
        ' to Text79 are not assigned anywhere in this method.
        Text10.Text = TMP_TXT10

        ' LINE entries hold five fields, and LINEn fills Text(5n+75) through Text(5n+79). LINE1
        ' fills Text80 to Text84; LINE15 fills Text150 to Text154.
        LINE1_P = GetINIValue("LINE1", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")

        If LINE1_P = "ERROR" Then
            ' Four commas make five empty fields, one more than the TXT fallback, matching the
            ' extra field in each LINE entry.
            LINE1_P = ",,,,"
        End If

        If InStr(LINE1_P, ",") - 1 <= 0 Then
            Text80.Text = ""
        Else
            Text80.Text = Mid(LINE1_P, 1, InStr(LINE1_P, ",") - 1)
        End If
        LINE1_P = Mid(LINE1_P, InStr(LINE1_P, ",") + 1)

        ' An empty second field keeps the later fields in place. For "a,,c,d,e" the remainder here
        ' is ",c,d,e"; its comma is at 1, so Text81 is blanked, and c, d and e reach Text82 to
        ' Text84.
        If InStr(LINE1_P, ",") - 1 <= 0 Then
            Text81.Text = ""
        Else
            Text81.Text = Mid(LINE1_P, 1, InStr(LINE1_P, ",") - 1)
        End If
        LINE1_P = Mid(LINE1_P, InStr(LINE1_P, ",") + 1)

        If InStr(LINE1_P, ",") - 1 <= 0 Then
            Text82.Text = ""
        Else
            Text82.Text = Mid(LINE1_P, 1, InStr(LINE1_P, ",") - 1)
        End If
        LINE1_P = Mid(LINE1_P, InStr(LINE1_P, ",") + 1)

        ' A four-field entry shows the skip-ahead. For "1,2,3,4" the remainder here is "4", which
        ' has no comma, so Text83 is blanked and "4" ends in Text84 rather than Text83.
        If InStr(LINE1_P, ",") - 1 <= 0 Then
            Text83.Text = ""
        Else
            Text83.Text = Mid(LINE1_P, 1, InStr(LINE1_P, ",") - 1)
        End If
        ' After this step LINE1_P is not trimmed again, so it still holds the fifth field and
        ' anything after it once the load ends.
        LINE1_P = Mid(LINE1_P, InStr(LINE1_P, ",") + 1)

        ' Unlike the TXT groups, this last field is cut at a further comma when one appears after
        ' its first character, so extra fields are dropped: "1,2,3,4,5,6" puts "5" in Text84. With
        ' no comma left the whole remainder is taken. An entry with no commas at all lands
        ' entirely here: "abc" leaves Text80 to Text83 blank and puts "abc" in Text84.
        If InStr(LINE1_P, ",") - 1 <= 0 Then
            ' This branch takes the remainder exactly as it is. After the ERROR fallback ",,,,"
            ' the four trims leave "", so Text84 is set to "". The same happens for any entry
            ' whose fourth comma is its last character, such as "a,b,c,d,".
            Text84.Text = LINE1_P
        Else
            ' A trailing comma is dropped here, unlike in Text1 to Text10. For "1,2,3,4,5," the
            ' trims leave "5,"; InStr is 2, so Text84 gets "5".
            Text84.Text = Mid(LINE1_P, 1, InStr(LINE1_P, ",") - 1)
        End If

        ' Same steps as LINE1, with Text85 to Text89 and the same cut of the last field at a later
        ' comma.
        LINE2_P = GetINIValue("LINE2", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")

        If LINE2_P = "ERROR" Then
            ' This is the same fallback as LINE1. Each of the four trims removes one leading
            ' comma, giving ",,," then ",," then "," and finally "", so Text85 to Text88 are
            ' blanked and Text89 gets "".
            LINE2_P = ",,,,"
        End If

        If InStr(LINE2_P, ",") - 1 <= 0 Then
            Text85.Text = ""
        Else
            Text85.Text = Mid(LINE2_P, 1, InStr(LINE2_P, ",") - 1)
        End If
        LINE2_P = Mid(LINE2_P, InStr(LINE2_P, ",") + 1)

        If InStr(LINE2_P, ",") - 1 <= 0 Then
            Text86.Text = ""
        Else
            Text86.Text = Mid(LINE2_P, 1, InStr(LINE2_P, ",") - 1)
        End If
        LINE2_P = Mid(LINE2_P, InStr(LINE2_P, ",") + 1)

        If InStr(LINE2_P, ",") - 1 <= 0 Then
            Text87.Text = ""
        Else
            Text87.Text = Mid(LINE2_P, 1, InStr(LINE2_P, ",") - 1)
        End If
        LINE2_P = Mid(LINE2_P, InStr(LINE2_P, ",") + 1)

        If InStr(LINE2_P, ",") - 1 <= 0 Then
            Text88.Text = ""
        Else
            Text88.Text = Mid(LINE2_P, 1, InStr(LINE2_P, ",") - 1)
        End If
        LINE2_P = Mid(LINE2_P, InStr(LINE2_P, ",") + 1)

        If InStr(LINE2_P, ",") - 1 <= 0 Then
            Text89.Text = LINE2_P
        Else
            Text89.Text = Mid(LINE2_P, 1, InStr(LINE2_P, ",") - 1)
        End If

        ' LINE3 fills Text90 to Text94, since 5 × 3 + 75 is 90. For "a,b,c,d,e", Text90 to Text94
        ' get a to e in order.
        LINE3_P = GetINIValue("LINE3", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")

        If LINE3_P = "ERROR" Then
            LINE3_P = ",,,,"
        End If

        If InStr(LINE3_P, ",") - 1 <= 0 Then
            Text90.Text = ""
        Else
            Text90.Text = Mid(LINE3_P, 1, InStr(LINE3_P, ",") - 1)
        End If
        LINE3_P = Mid(LINE3_P, InStr(LINE3_P, ",") + 1)

        If InStr(LINE3_P, ",") - 1 <= 0 Then
            Text91.Text = ""
        Else
            Text91.Text = Mid(LINE3_P, 1, InStr(LINE3_P, ",") - 1)
        End If
        LINE3_P = Mid(LINE3_P, InStr(LINE3_P, ",") + 1)

        If InStr(LINE3_P, ",") - 1 <= 0 Then
            Text92.Text = ""
        Else
            Text92.Text = Mid(LINE3_P, 1, InStr(LINE3_P, ",") - 1)
        End If
        LINE3_P = Mid(LINE3_P, InStr(LINE3_P, ",") + 1)

        If InStr(LINE3_P, ",") - 1 <= 0 Then
            Text93.Text = ""
        Else
            Text93.Text = Mid(LINE3_P, 1, InStr(LINE3_P, ",") - 1)
        End If
        LINE3_P = Mid(LINE3_P, InStr(LINE3_P, ",") + 1)

        If InStr(LINE3_P, ",") - 1 <= 0 Then
            Text94.Text = LINE3_P
        Else
            Text94.Text = Mid(LINE3_P, 1, InStr(LINE3_P, ",") - 1)
        End If

        ' LINE4 fills Text95 to Text99 (5 × 4 + 75 = 95). Every branch in a LINE group assigns its
        ' box, so on each load all five boxes are either set or cleared, even when the entry is
        ' shorter.
        LINE4_P = GetINIValue("LINE4", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")

        If LINE4_P = "ERROR" Then
            LINE4_P = ",,,,"
        End If

        If InStr(LINE4_P, ",") - 1 <= 0 Then
            Text95.Text = ""
        Else
            Text95.Text = Mid(LINE4_P, 1, InStr(LINE4_P, ",") - 1)
        End If
        LINE4_P = Mid(LINE4_P, InStr(LINE4_P, ",") + 1)

        If InStr(LINE4_P, ",") - 1 <= 0 Then
            Text96.Text = ""
        Else
            Text96.Text = Mid(LINE4_P, 1, InStr(LINE4_P, ",") - 1)
        End If
        LINE4_P = Mid(LINE4_P, InStr(LINE4_P, ",") + 1)

        If InStr(LINE4_P, ",") - 1 <= 0 Then
            Text97.Text = ""
        Else
            Text97.Text = Mid(LINE4_P, 1, InStr(LINE4_P, ",") - 1)
        End If
        LINE4_P = Mid(LINE4_P, InStr(LINE4_P, ",") + 1)

        If InStr(LINE4_P, ",") - 1 <= 0 Then
            Text98.Text = ""
        Else
            Text98.Text = Mid(LINE4_P, 1, InStr(LINE4_P, ",") - 1)
        End If
        LINE4_P = Mid(LINE4_P, InStr(LINE4_P, ",") + 1)

        If InStr(LINE4_P, ",") - 1 <= 0 Then
            Text99.Text = LINE4_P
        Else
            Text99.Text = Mid(LINE4_P, 1, InStr(LINE4_P, ",") - 1)
        End If

        ' LINE5 fills Text100 to Text104. It is the first group whose boxes have three-digit
        ' numbers, and the rule still holds: 5 × 5 + 75 is 100.
        LINE5_P = GetINIValue("LINE5", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")

        If LINE5_P = "ERROR" Then
            LINE5_P = ",,,,"
        End If

        If InStr(LINE5_P, ",") - 1 <= 0 Then
            Text100.Text = ""
        Else
            Text100.Text = Mid(LINE5_P, 1, InStr(LINE5_P, ",") - 1)
        End If
        LINE5_P = Mid(LINE5_P, InStr(LINE5_P, ",") + 1)

        If InStr(LINE5_P, ",") - 1 <= 0 Then
            Text101.Text = ""
        Else
            Text101.Text = Mid(LINE5_P, 1, InStr(LINE5_P, ",") - 1)
        End If
        LINE5_P = Mid(LINE5_P, InStr(LINE5_P, ",") + 1)

        If InStr(LINE5_P, ",") - 1 <= 0 Then
            Text102.Text = ""
        Else
            Text102.Text = Mid(LINE5_P, 1, InStr(LINE5_P, ",") - 1)
        End If
        LINE5_P = Mid(LINE5_P, InStr(LINE5_P, ",") + 1)

        If InStr(LINE5_P, ",") - 1 <= 0 Then
            Text103.Text = ""
        Else
            Text103.Text = Mid(LINE5_P, 1, InStr(LINE5_P, ",") - 1)
        End If
        LINE5_P = Mid(LINE5_P, InStr(LINE5_P, ",") + 1)

        If InStr(LINE5_P, ",") - 1 <= 0 Then
            Text104.Text = LINE5_P
        Else
            Text104.Text = Mid(LINE5_P, 1, InStr(LINE5_P, ",") - 1)
        End If

        ' LINE6 fills Text105 to Text109 (5 × 6 + 75 = 105). Field content is not checked, so
        ' non-numeric text is copied into these boxes as it stands.
        LINE6_P = GetINIValue("LINE6", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")

        If LINE6_P = "ERROR" Then
            LINE6_P = ",,,,"
        End If

        If InStr(LINE6_P, ",") - 1 <= 0 Then
            Text105.Text = ""
        Else
            Text105.Text = Mid(LINE6_P, 1, InStr(LINE6_P, ",") - 1)
        End If
        LINE6_P = Mid(LINE6_P, InStr(LINE6_P, ",") + 1)

        If InStr(LINE6_P, ",") - 1 <= 0 Then
            Text106.Text = ""
        Else
            Text106.Text = Mid(LINE6_P, 1, InStr(LINE6_P, ",") - 1)
        End If
        LINE6_P = Mid(LINE6_P, InStr(LINE6_P, ",") + 1)

        If InStr(LINE6_P, ",") - 1 <= 0 Then
            Text107.Text = ""
        Else
            Text107.Text = Mid(LINE6_P, 1, InStr(LINE6_P, ",") - 1)
        End If
        LINE6_P = Mid(LINE6_P, InStr(LINE6_P, ",") + 1)

        If InStr(LINE6_P, ",") - 1 <= 0 Then
            Text108.Text = ""
        Else
            Text108.Text = Mid(LINE6_P, 1, InStr(LINE6_P, ",") - 1)
        End If
        LINE6_P = Mid(LINE6_P, InStr(LINE6_P, ",") + 1)

        If InStr(LINE6_P, ",") - 1 <= 0 Then
            Text109.Text = LINE6_P
        Else
            Text109.Text = Mid(LINE6_P, 1, InStr(LINE6_P, ",") - 1)
        End If

        ' LINE7 fills Text110 to Text114 (5 × 7 + 75 = 110). For "a,b,c,d,e,f", Text114 gets "e",
        ' and "f" appears in no box.
        LINE7_P = GetINIValue("LINE7", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")

        If LINE7_P = "ERROR" Then
            LINE7_P = ",,,,"
        End If

        If InStr(LINE7_P, ",") - 1 <= 0 Then
            Text110.Text = ""
        Else
            Text110.Text = Mid(LINE7_P, 1, InStr(LINE7_P, ",") - 1)
        End If
        LINE7_P = Mid(LINE7_P, InStr(LINE7_P, ",") + 1)

        If InStr(LINE7_P, ",") - 1 <= 0 Then
            Text111.Text = ""
        Else
            Text111.Text = Mid(LINE7_P, 1, InStr(LINE7_P, ",") - 1)
        End If
        LINE7_P = Mid(LINE7_P, InStr(LINE7_P, ",") + 1)

        If InStr(LINE7_P, ",") - 1 <= 0 Then
            Text112.Text = ""
        Else
            Text112.Text = Mid(LINE7_P, 1, InStr(LINE7_P, ",") - 1)
        End If
        LINE7_P = Mid(LINE7_P, InStr(LINE7_P, ",") + 1)

        If InStr(LINE7_P, ",") - 1 <= 0 Then
            Text113.Text = ""
        Else
            Text113.Text = Mid(LINE7_P, 1, InStr(LINE7_P, ",") - 1)
        End If
        LINE7_P = Mid(LINE7_P, InStr(LINE7_P, ",") + 1)

        If InStr(LINE7_P, ",") - 1 <= 0 Then
            Text114.Text = LINE7_P
        Else
            Text114.Text = Mid(LINE7_P, 1, InStr(LINE7_P, ",") - 1)
        End If

        ' LINE8 fills Text115 to Text119 (5 × 8 + 75 = 115).
        LINE8_P = GetINIValue("LINE8", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")

        If LINE8_P = "ERROR" Then
            LINE8_P = ",,,,"
        End If

        If InStr(LINE8_P, ",") - 1 <= 0 Then
            Text115.Text = ""
        Else
            Text115.Text = Mid(LINE8_P, 1, InStr(LINE8_P, ",") - 1)
        End If
        LINE8_P = Mid(LINE8_P, InStr(LINE8_P, ",") + 1)

        If InStr(LINE8_P, ",") - 1 <= 0 Then
            Text116.Text = ""
        Else
            Text116.Text = Mid(LINE8_P, 1, InStr(LINE8_P, ",") - 1)
        End If
        LINE8_P = Mid(LINE8_P, InStr(LINE8_P, ",") + 1)

        If InStr(LINE8_P, ",") - 1 <= 0 Then
            Text117.Text = ""
        Else
            Text117.Text = Mid(LINE8_P, 1, InStr(LINE8_P, ",") - 1)
        End If
        LINE8_P = Mid(LINE8_P, InStr(LINE8_P, ",") + 1)

        If InStr(LINE8_P, ",") - 1 <= 0 Then
            Text118.Text = ""
        Else
            Text118.Text = Mid(LINE8_P, 1, InStr(LINE8_P, ",") - 1)
        End If
        LINE8_P = Mid(LINE8_P, InStr(LINE8_P, ",") + 1)

        If InStr(LINE8_P, ",") - 1 <= 0 Then
            Text119.Text = LINE8_P
        Else
            Text119.Text = Mid(LINE8_P, 1, InStr(LINE8_P, ",") - 1)
        End If

        ' LINE9 fills Text120 to Text124 (5 × 9 + 75 = 120).
        LINE9_P = GetINIValue("LINE9", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")

        If LINE9_P = "ERROR" Then
            LINE9_P = ",,,,"
        End If

        If InStr(LINE9_P, ",") - 1 <= 0 Then
            Text120.Text = ""
        Else
            Text120.Text = Mid(LINE9_P, 1, InStr(LINE9_P, ",") - 1)
        End If
        LINE9_P = Mid(LINE9_P, InStr(LINE9_P, ",") + 1)

        If InStr(LINE9_P, ",") - 1 <= 0 Then
            Text121.Text = ""
        Else
            Text121.Text = Mid(LINE9_P, 1, InStr(LINE9_P, ",") - 1)
        End If
        LINE9_P = Mid(LINE9_P, InStr(LINE9_P, ",") + 1)

        If InStr(LINE9_P, ",") - 1 <= 0 Then
            Text122.Text = ""
        Else
            Text122.Text = Mid(LINE9_P, 1, InStr(LINE9_P, ",") - 1)
        End If
        LINE9_P = Mid(LINE9_P, InStr(LINE9_P, ",") + 1)

        If InStr(LINE9_P, ",") - 1 <= 0 Then
            Text123.Text = ""
        Else
            Text123.Text = Mid(LINE9_P, 1, InStr(LINE9_P, ",") - 1)
        End If
        LINE9_P = Mid(LINE9_P, InStr(LINE9_P, ",") + 1)

        If InStr(LINE9_P, ",") - 1 <= 0 Then
            Text124.Text = LINE9_P
        Else
            Text124.Text = Mid(LINE9_P, 1, InStr(LINE9_P, ",") - 1)
        End If

        ' LINE10 fills Text125 to Text129 (5 × 10 + 75 = 125).
        LINE10_P = GetINIValue("LINE10", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")

        If LINE10_P = "ERROR" Then
            LINE10_P = ",,,,"
        End If

        If InStr(LINE10_P, ",") - 1 <= 0 Then
            Text125.Text = ""
        Else
            Text125.Text = Mid(LINE10_P, 1, InStr(LINE10_P, ",") - 1)
        End If
        LINE10_P = Mid(LINE10_P, InStr(LINE10_P, ",") + 1)

        If InStr(LINE10_P, ",") - 1 <= 0 Then
            Text126.Text = ""
        Else
            Text126.Text = Mid(LINE10_P, 1, InStr(LINE10_P, ",") - 1)
        End If
        LINE10_P = Mid(LINE10_P, InStr(LINE10_P, ",") + 1)

        If InStr(LINE10_P, ",") - 1 <= 0 Then
            Text127.Text = ""
        Else
            Text127.Text = Mid(LINE10_P, 1, InStr(LINE10_P, ",") - 1)
        End If
        LINE10_P = Mid(LINE10_P, InStr(LINE10_P, ",") + 1)

        If InStr(LINE10_P, ",") - 1 <= 0 Then
            Text128.Text = ""
        Else
            Text128.Text = Mid(LINE10_P, 1, InStr(LINE10_P, ",") - 1)
        End If
        LINE10_P = Mid(LINE10_P, InStr(LINE10_P, ",") + 1)

        If InStr(LINE10_P, ",") - 1 <= 0 Then
            Text129.Text = LINE10_P
        Else
            Text129.Text = Mid(LINE10_P, 1, InStr(LINE10_P, ",") - 1)
        End If

        ' LINE11 fills Text130 to Text134 (5 × 11 + 75 = 130).
        LINE11_P = GetINIValue("LINE11", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")

        If LINE11_P = "ERROR" Then
            LINE11_P = ",,,,"
        End If

        If InStr(LINE11_P, ",") - 1 <= 0 Then
            Text130.Text = ""
        Else
            Text130.Text = Mid(LINE11_P, 1, InStr(LINE11_P, ",") - 1)
        End If
        LINE11_P = Mid(LINE11_P, InStr(LINE11_P, ",") + 1)

        If InStr(LINE11_P, ",") - 1 <= 0 Then
            Text131.Text = ""
        Else
            Text131.Text = Mid(LINE11_P, 1, InStr(LINE11_P, ",") - 1)
        End If
        LINE11_P = Mid(LINE11_P, InStr(LINE11_P, ",") + 1)

        If InStr(LINE11_P, ",") - 1 <= 0 Then
            Text132.Text = ""
        Else
            Text132.Text = Mid(LINE11_P, 1, InStr(LINE11_P, ",") - 1)
        End If
        LINE11_P = Mid(LINE11_P, InStr(LINE11_P, ",") + 1)

        If InStr(LINE11_P, ",") - 1 <= 0 Then
            Text133.Text = ""
        Else
            Text133.Text = Mid(LINE11_P, 1, InStr(LINE11_P, ",") - 1)
        End If
        LINE11_P = Mid(LINE11_P, InStr(LINE11_P, ",") + 1)

        If InStr(LINE11_P, ",") - 1 <= 0 Then
            Text134.Text = LINE11_P
        Else
            Text134.Text = Mid(LINE11_P, 1, InStr(LINE11_P, ",") - 1)
        End If

        ' LINE12 fills Text135 to Text139 (5 × 12 + 75 = 135).
        LINE12_P = GetINIValue("LINE12", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")

        If LINE12_P = "ERROR" Then
            LINE12_P = ",,,,"
        End If

        If InStr(LINE12_P, ",") - 1 <= 0 Then
            Text135.Text = ""
        Else
            Text135.Text = Mid(LINE12_P, 1, InStr(LINE12_P, ",") - 1)
        End If
        LINE12_P = Mid(LINE12_P, InStr(LINE12_P, ",") + 1)

        If InStr(LINE12_P, ",") - 1 <= 0 Then
            Text136.Text = ""
        Else
            Text136.Text = Mid(LINE12_P, 1, InStr(LINE12_P, ",") - 1)
        End If
        LINE12_P = Mid(LINE12_P, InStr(LINE12_P, ",") + 1)

        If InStr(LINE12_P, ",") - 1 <= 0 Then
            Text137.Text = ""
        Else
            Text137.Text = Mid(LINE12_P, 1, InStr(LINE12_P, ",") - 1)
        End If
        LINE12_P = Mid(LINE12_P, InStr(LINE12_P, ",") + 1)

        If InStr(LINE12_P, ",") - 1 <= 0 Then
            Text138.Text = ""
        Else
            Text138.Text = Mid(LINE12_P, 1, InStr(LINE12_P, ",") - 1)
        End If
        LINE12_P = Mid(LINE12_P, InStr(LINE12_P, ",") + 1)

        If InStr(LINE12_P, ",") - 1 <= 0 Then
            Text139.Text = LINE12_P
        Else
            Text139.Text = Mid(LINE12_P, 1, InStr(LINE12_P, ",") - 1)
        End If

        ' LINE13 fills Text140 to Text144 (5 × 13 + 75 = 140).
        LINE13_P = GetINIValue("LINE13", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")

        If LINE13_P = "ERROR" Then
            LINE13_P = ",,,,"
        End If

        If InStr(LINE13_P, ",") - 1 <= 0 Then
            Text140.Text = ""
        Else
            Text140.Text = Mid(LINE13_P, 1, InStr(LINE13_P, ",") - 1)
        End If
        LINE13_P = Mid(LINE13_P, InStr(LINE13_P, ",") + 1)

        If InStr(LINE13_P, ",") - 1 <= 0 Then
            Text141.Text = ""
        Else
            Text141.Text = Mid(LINE13_P, 1, InStr(LINE13_P, ",") - 1)
        End If
        LINE13_P = Mid(LINE13_P, InStr(LINE13_P, ",") + 1)

        If InStr(LINE13_P, ",") - 1 <= 0 Then
            Text142.Text = ""
        Else
            Text142.Text = Mid(LINE13_P, 1, InStr(LINE13_P, ",") - 1)
        End If
        LINE13_P = Mid(LINE13_P, InStr(LINE13_P, ",") + 1)

        If InStr(LINE13_P, ",") - 1 <= 0 Then
            Text143.Text = ""
        Else
            Text143.Text = Mid(LINE13_P, 1, InStr(LINE13_P, ",") - 1)
        End If
        LINE13_P = Mid(LINE13_P, InStr(LINE13_P, ",") + 1)

        If InStr(LINE13_P, ",") - 1 <= 0 Then
            Text144.Text = LINE13_P
        Else
            Text144.Text = Mid(LINE13_P, 1, InStr(LINE13_P, ",") - 1)
        End If

        ' LINE14 fills Text145 to Text149 (5 × 14 + 75 = 145).
        LINE14_P = GetINIValue("LINE14", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")

        If LINE14_P = "ERROR" Then
            LINE14_P = ",,,,"
        End If

        If InStr(LINE14_P, ",") - 1 <= 0 Then
            Text145.Text = ""
        Else
            Text145.Text = Mid(LINE14_P, 1, InStr(LINE14_P, ",") - 1)
        End If
        LINE14_P = Mid(LINE14_P, InStr(LINE14_P, ",") + 1)

        If InStr(LINE14_P, ",") - 1 <= 0 Then
            Text146.Text = ""
        Else
            Text146.Text = Mid(LINE14_P, 1, InStr(LINE14_P, ",") - 1)
        End If
        LINE14_P = Mid(LINE14_P, InStr(LINE14_P, ",") + 1)

        If InStr(LINE14_P, ",") - 1 <= 0 Then
            Text147.Text = ""
        Else
            Text147.Text = Mid(LINE14_P, 1, InStr(LINE14_P, ",") - 1)
        End If
        LINE14_P = Mid(LINE14_P, InStr(LINE14_P, ",") + 1)

        If InStr(LINE14_P, ",") - 1 <= 0 Then
            Text148.Text = ""
        Else
            Text148.Text = Mid(LINE14_P, 1, InStr(LINE14_P, ",") - 1)
        End If
        LINE14_P = Mid(LINE14_P, InStr(LINE14_P, ",") + 1)

        If InStr(LINE14_P, ",") - 1 <= 0 Then
            Text149.Text = LINE14_P
        Else
            Text149.Text = Mid(LINE14_P, 1, InStr(LINE14_P, ",") - 1)
        End If

        ' The last group. LINE15 ends at Text154, which is the highest-numbered box filled here.
        LINE15_P = GetINIValue("LINE15", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")

        ' This is the last ERROR check in the method. Its four-comma fallback blanks Text150 to
        ' Text154 the same way as in the other LINE groups.
        If LINE15_P = "ERROR" Then
            LINE15_P = ",,,,"
        End If

        If InStr(LINE15_P, ",") - 1 <= 0 Then
            Text150.Text = ""
        Else
            Text150.Text = Mid(LINE15_P, 1, InStr(LINE15_P, ",") - 1)
        End If
        LINE15_P = Mid(LINE15_P, InStr(LINE15_P, ",") + 1)

        If InStr(LINE15_P, ",") - 1 <= 0 Then
            Text151.Text = ""
        Else
            Text151.Text = Mid(LINE15_P, 1, InStr(LINE15_P, ",") - 1)
        End If
        LINE15_P = Mid(LINE15_P, InStr(LINE15_P, ",") + 1)

        If InStr(LINE15_P, ",") - 1 <= 0 Then
            Text152.Text = ""
        Else
            Text152.Text = Mid(LINE15_P, 1, InStr(LINE15_P, ",") - 1)
        End If
        LINE15_P = Mid(LINE15_P, InStr(LINE15_P, ",") + 1)

        If InStr(LINE15_P, ",") - 1 <= 0 Then
            Text153.Text = ""
        Else
            Text153.Text = Mid(LINE15_P, 1, InStr(LINE15_P, ",") - 1)
        End If
        LINE15_P = Mid(LINE15_P, InStr(LINE15_P, ",") + 1)

        If InStr(LINE15_P, ",") - 1 <= 0 Then
            ' Text154 gets the fifth field of LINE15, or the whole remainder when no comma is left
            ' in it. It is the last box the method assigns.
            Text154.Text = LINE15_P
        Else
            Text154.Text = Mid(LINE15_P, 1, InStr(LINE15_P, ",") - 1)
        End If

    End Sub

End Class
