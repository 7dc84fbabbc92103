''' <summary>
''' Each test starts the program with a one-contact klog.csv, and sometimes a klog.ini, and clicks
''' the main window's Command4 to reach Form10. It then drives Form10's boxes and buttons and checks
''' three things: what the boxes hold, what klog.csv holds afterwards, and what List1 and Form2's
''' ListView1 show. Clicks that should be refused run inside Messages, which closes each message box
''' and returns its text, so no dialog blocks the test.
''' </summary>
Public Class LogEntryTests
    Const Log As String = "2024/01/05,10:00,10:05,JA1ABC,145.80,10,FM,435.80,FM,PM95,Tokyo,eyeball,FO-29,59,57" & vbLf

    Private Function OpenEntry(Optional ByVal ini As String = Nothing) As klog2.Form10
        Start(Log, ini).Command4.PerformClick()
        ' Lets the window messages queued by the click run before Form10 is handed back.
        Application.DoEvents()
        Return Forms.Form10
    End Function

    <Fact>
    Public Sub EntryOpensFromTheMainWindowAndClosesBackToIt()
        Dim entry = OpenEntry()
        Assert.False(Forms.Form1.Visible)
        Assert.True(entry.Visible)
        Assert.Equal(Today.ToString("yyyy\/MM\/dd"), entry.Text1.Text)
        Assert.Equal(TimeOfDay.ToString("HH\:mm"), entry.Text2.Text)
        entry.Command1.PerformClick()
        Assert.True(Forms.Form1.Visible)
    End Sub

    <Fact>
    Public Sub TheStartTimeShownIsTheOneSaved()
        Dim entry = OpenEntry()
        Assert.Equal(entry.Text2.Text, entry.Combo9.Text & ":" & entry.Combo10.Text)
        entry.Text4.Text = "JA2BBB"
        entry.Combo6.Text = "430"
        entry.Command2.PerformClick()
        Assert.Equal(entry.Combo9.Text & ":" & entry.Combo10.Text, File.ReadAllLines(Path.Combine(AppDir, "klog.csv"))(1).Split(","c)(1))
    End Sub

    <Fact>
    Public Sub SavingWithoutCallSignOrFrequencyShowsItsMessageAndSavesNothing()
        Dim entry = OpenEntry()
        ' The checks run in a fixed order, one message per click: call sign first, then the
        ' receive frequency when only it is empty, then the send frequency once both are empty.
        Assert.Equal({"コールサインを入力してください"}, Messages(Sub() entry.Command2.PerformClick()))
        entry.Text4.Text = "JA2BBB"
        entry.Combo6.Text = "430"
        entry.Combo7.Text = ""
        Assert.Equal({"受信周波数を入力してください"}, Messages(Sub() entry.Command2.PerformClick()))
        entry.Combo6.Text = ""
        Assert.Equal({"送信周波数を入力してください"}, Messages(Sub() entry.Command2.PerformClick()))
        Assert.Equal(Log, File.ReadAllText(Path.Combine(AppDir, "klog.csv")))
    End Sub

    <Fact>
    Public Sub TwoContactsInARowAreSavedAndListed()
        Dim entry = OpenEntry()
        entry.Text1.Text = "2024/05/01"
        entry.Text2.Text = "09:00"
        entry.Text3.Text = "09:05"
        entry.Combo6.Text = "145.9"
        entry.Combo7.Text = "435.9"
        entry.Combo8.Text = "AO-27"
        entry.Text4.Text = "JA2BBB"
        entry.Text7.Text = "PM85"
        entry.Text8.Text = "Gifu"
        entry.Text9.Text = "first"
        entry.Command2.PerformClick()
        ' A save empties the call sign, grid, QTH and remarks boxes but keeps the frequencies,
        ' satellite, date and end time, so the second save needs only a new call sign.
        Assert.Equal("", entry.Text4.Text & entry.Text7.Text & entry.Text8.Text & entry.Text9.Text)
        Assert.Equal("145.9|435.9|AO-27|2024/05/01|09:05", String.Join("|", entry.Combo6.Text, entry.Combo7.Text, entry.Combo8.Text, entry.Text1.Text, entry.Text3.Text))
        entry.Text4.Text = "JA3CCC"
        entry.Command2.PerformClick()
        Dim lines = File.ReadAllLines(Path.Combine(AppDir, "klog.csv"))
        Assert.Equal(3, lines.Length)
        ' The test never sets field 5 or the two reports, so 50, 59 and 59 are the values Form10
        ' starts with.
        Assert.Equal("2024/05/01,09:00,09:05,JA2BBB,145.9,50,FM,435.9,FM,PM85,Gifu,first,AO-27,59,59", lines(1))
        Assert.Equal("2024/05/01,09:00,09:05,JA3CCC,145.9,50,FM,435.9,FM,,,,AO-27,59,59", lines(2))
        Assert.Equal(lines, Forms.Form1.List1.Items.Cast(Of String))
        Assert.Equal("JA3CCC", Forms.Form2.ListView1.Items(2).SubItems(3).Text)
    End Sub

    <Fact>
    Public Sub ACommaTypedInABoxIsSavedAsAFullWidthComma()
        Dim entry = OpenEntry()
        entry.Text4.Text = "JA2BBB"
        entry.Combo3.Text = "1,000"
        entry.Text8.Text = "Gifu, Japan"
        entry.Command2.PerformClick()
        Dim fields = File.ReadAllLines(Path.Combine(AppDir, "klog.csv"))(1).Split(","c)
        Assert.Equal(15, fields.Length)
        ' Each typed comma becomes a full-width comma, so the line still splits into 15 fields and
        ' field 5 and the QTH in field 10 stay whole.
        Assert.Equal("1，000|Gifu， Japan", fields(5) & "|" & fields(10))
        Assert.Equal("Gifu， Japan", Forms.Form2.ListView1.Items(1).SubItems(6).Text)
    End Sub

    <Fact>
    Public Sub EnterOnTheCallSignRecallsTheEarlierContact()
        Dim entry = OpenEntry()
        entry.Text4.Text = "ja1abc"
        ' Enter, character 13, on a lower-case call sign upper-cases it and fills the boxes from
        ' the earlier JA1ABC contact in klog.csv.
        Raise(entry.Text4, "KeyPress", New KeyPressEventArgs(Chr(13)))
        Assert.Equal("JA1ABC", entry.Text4.Text)
        Assert.Equal("145.80|FM|435.80|FM|PM95|Tokyo|FO-29|eyeball|10", String.Join("|", entry.Combo6.Text, entry.Combo1.Text, entry.Combo7.Text, entry.Combo2.Text, entry.Text7.Text, entry.Text8.Text, entry.Combo8.Text, entry.Text9.Text, entry.Combo3.Text))
    End Sub

    <Fact>
    Public Sub ClickingADayWritesItToTheDateBox()
        Dim entry = OpenEntry()
        entry.MonthView1.Value = #3/7/2025#
        ' The date box is written from the DateSelected event, zero-padded: 7 March 2025 gives
        ' 2025/03/07.
        Raise(entry.MonthView1, "DateSelected", New DateRangeEventArgs(#3/7/2025#, #3/7/2025#))
        Assert.Equal("2025/03/07", entry.Text1.Text)
    End Sub

    <Fact>
    Public Sub TimeBoxesSetStartAndEndAndTheArrowsMoveTheEndByAMinute()
        Dim entry = OpenEntry()
        entry.Combo9.Text = "23"
        entry.Combo10.Text = "59"
        Assert.Equal("23:59", entry.Text2.Text)
        Assert.Equal("23:59", entry.Text3.Text)
        Assert.Equal({"時間の入力をしてください"}, Messages(Sub() entry.Combo10.Text = "x"))
        Assert.Equal("23:59", entry.Text2.Text)
        ' UpDown2 adds a minute to the end time and wraps past midnight, 23:59 to 00:00; UpDown1
        ' takes it back, 00:00 to 23:59.
        Raise(entry.UpDown2, "Click", EventArgs.Empty)
        Assert.Equal("00:00", entry.Text3.Text)
        Raise(entry.UpDown1, "Click", EventArgs.Empty)
        Assert.Equal("23:59", entry.Text3.Text)
    End Sub

    <Fact>
    Public Sub SendFrequencyBelow144IsCopiedToReceive()
        Dim entry = OpenEntry()
        entry.Combo7.Text = "435"
        ' 144 itself is not copied; only a send frequency below it, here 143.99, overwrites the
        ' receive box.
        entry.Combo6.Text = "144"
        Assert.Equal("435", entry.Combo7.Text)
        entry.Combo6.Text = "143.99"
        Assert.Equal("143.99", entry.Combo7.Text)
    End Sub

    <Fact>
    Public Sub SatelliteNamesFromKlogIniAreAdded()
        Dim entry = OpenEntry("[TABLE]" & vbLf & "SAT=XW-2A,,CAS-4B," & vbLf)
        ' The first eight built-in names are skipped and VO-52 follows them; then come the
        ' klog.ini names in order, where the empty name between two commas becomes an empty item
        ' and the trailing comma adds none.
        Assert.Equal({"VO-52", "XW-2A", "", "CAS-4B"}, entry.Combo8.Items.Cast(Of String).Skip(8))
    End Sub
End Class
