Imports System.Drawing

''' <summary>
''' Form8, opened by the main window's Command6, edits the own-station layout; Form9, opened by
''' Form8's Command2, edits fixed texts and ruled lines. Both write klog.ini, and the tests read the
''' Picture1 preview and the printed card.
''' </summary>
Public Class StationLayoutTests
    Const Log As String = "2024/01/05,10:00,10:05,JA1ABC,145.80,10,FM,435.80,FM,PM95,Tokyo,,FO-29,59,57" & vbLf
    ''' <summary>
    ''' Each print item is row, column, point size and text; LINE1 holds five numbers for a ruled
    ''' line at row 20.
    ''' </summary>
    Const Layout As String = "[INFOMATION]" & vbLf & "CALL=2,5,14,JA1ZZZ" & vbLf & "ZIP=3,5,10,100-0001" & vbLf &
        "Y_CALL=8,5,16," & vbLf & "NO=41" & vbLf & "PRINT=1" & vbLf & "TXT1=1,20,10,TNX QSO" & vbLf & "LINE1=20,0,20,40,2" & vbLf
    ' Own station entries that pass every check of 登録.
    ReadOnly OwnStation() As String = {"Text1=JA1ZZZ", "Text2=100-0001", "Text3=Chiyoda", "Text5=Taro", "Text6=FT-847", "Text7=GP",
        "Text11=2", "Text12=5", "Text13=14", "Text14=3", "Text15=5", "Text16=10", "Text17=4", "Text18=5", "Text19=10",
        "Text23=5", "Text24=5", "Text25=10", "Text26=6", "Text27=5", "Text28=10", "Text29=7", "Text30=5", "Text31=10"}

    Private Function OpenStation(Optional ByVal ini As String = Nothing) As klog2.Form8
        Start(Log, ini).Command6.PerformClick()
        Return Forms.Form8
    End Function

    Private Function Ini() As String
        Return AppDir & "\klog.ini"
    End Function

    ' Counts the preview's pixels in the area that pass the test.
    Private Function Pixels(ByVal station As klog2.Form8, ByVal area As Rectangle, ByVal test As Func(Of Color, Boolean)) As Integer
        Dim image = CType(station.Picture1.Image, Bitmap)
        Dim count = 0
        ' Rectangle's Right and Bottom lie just outside the area, hence the minus one.
        For x = area.Left To area.Right - 1
            For y = area.Top To area.Bottom - 1
                Dim c = image.GetPixel(x, y)
                ' Pixels with an alpha of 100 or less never count, whatever colour the test
                ' accepts.
                If c.A > 100 AndAlso test(c) Then count += 1
            Next
        Next
        Return count
    End Function

    <Fact>
    Public Sub StationScreenOpensFilledFromKlogIni()
        Dim station = OpenStation(Layout)
        ' Text1 and Text11 to Text13 take CALL's text, row, column and point; Text2 and Text14
        ' come from ZIP, Text41 to Text43 from Y_CALL, and Text80 from NO. Keys absent from Layout
        ' leave their boxes empty.
        Assert.Equal("JA1ZZZ|2|5|14|100-0001|3||||8|5|16|41", String.Join("|", station.Text1.Text, station.Text11.Text, station.Text12.Text, station.Text13.Text,
            station.Text2.Text, station.Text14.Text, station.Text3.Text, station.Text17.Text, station.Text44.Text, station.Text41.Text, station.Text42.Text, station.Text43.Text, station.Text80.Text))
        ' PRINT=1 checks Option1. With no KEISEN key Check1 stays unchecked, and with no FONT key
        ' the font box shows ＭＳ 明朝 while listing the installed fonts.
        Assert.True(station.Option1.Checked)
        Assert.Equal(CheckState.Unchecked, station.Check1.CheckState)
        Assert.Equal("ＭＳ 明朝", station.Combo1.Text)
        Assert.Contains(New Text.InstalledFontCollection().Families(0).Name, station.Combo1.Items.Cast(Of String))
        station.Text1.Text = "ja1yyy"
        Raise(station.Text1, "KeyPress", New KeyPressEventArgs(Chr(13)))
        Assert.Equal("JA1YYY", station.Text1.Text)
    End Sub

    <Fact>
    Public Sub WithoutKlogIniTheSampleLayoutAndNoRuledLinesAreSet()
        Dim station = OpenStation()
        Assert.True(station.Option2.Checked)
        Assert.Equal(CheckState.Unchecked, station.Check1.CheckState)
        Assert.Equal("ＭＳ 明朝", station.Combo1.Text)
        Assert.Equal("", station.Text1.Text & station.Text11.Text & station.Text41.Text & station.Text80.Text)
    End Sub

    <Fact>
    Public Sub PositionBoxesTakeOnlyDigitsMinusPointAndControlKeys()
        Dim station = OpenStation()
        ' Opens Form9 too, so its boxes are checked alongside Form8's.
        station.Command2.PerformClick()
        ' Under a Japanese locale Asc gives a full-width digit or kana a negative code.
        Dim culture = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("ja-JP")
        Try
            For Each box As TextBox In {station.Text11, station.Text13, station.Text41, station.Text67, Forms.Form9.Text11, Forms.Form9.Text80, Forms.Form9.Text107, Forms.Form9.Text154}
                ' Digits, minus, point and backspace keep Handled False; letters, slash, plus,
                ' space, comma, a full-width digit and a katakana are swallowed.
                For Each key In "0589-." & Chr(8)
                    Dim e As New KeyPressEventArgs(key)
                    Raise(box, "KeyPress", e)
                    Assert.False(e.Handled, box.Name & " " & key)
                Next
                For Each key In "Aa/+ ,１ア"
                    Dim e As New KeyPressEventArgs(key)
                    Raise(box, "KeyPress", e)
                    Assert.True(e.Handled, box.Name & " " & key)
                Next
            Next
        Finally
            ' The culture is put back even when an assertion fails, so later tests run under the
            ' one they started with.
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
    End Sub

    <Fact>
    Public Sub PreviewDrawsTheLayoutAndOnRequestRuledLinesAndTheGrid()
        Dim blue As Func(Of Color, Boolean) = Function(c) c.B > 150 And c.R < 100 And c.G < 100
        Dim red As Func(Of Color, Boolean) = Function(c) c.R > 150 And c.G < 100 And c.B < 100
        Dim magenta As Func(Of Color, Boolean) = Function(c) c.R > 150 And c.B > 150 And c.G < 100
        Dim green As Func(Of Color, Boolean) = Function(c) c.G > 60 And c.R < 60 And c.B < 60
        Dim black As Func(Of Color, Boolean) = Function(c) c.R < 60 And c.G < 60 And c.B < 60
        Dim station = OpenStation(Layout)
        Dim whole As New Rectangle(0, 0, 320, 470)
        ' The preview puts a row at 16 pixels and a column at 8. The own call at row 2 column 5
        ' starts at (40, 32) in blue, and the contact's call at row 8 starts at y 128 in red.
        Assert.True(Pixels(station, New Rectangle(40, 32, 120, 24), blue) > 20)
        Assert.True(Pixels(station, New Rectangle(40, 128, 160, 28), red) > 20)
        ' Before Check1 is ticked there is nothing magenta and no line near y 320, which is row
        ' 20. Ticking it adds the TXT1 text at row 1 column 20, which is (160, 16), and the LINE1
        ' line.
        Assert.Equal(0, Pixels(station, whole, magenta))
        Assert.Equal(0, Pixels(station, New Rectangle(0, 318, 320, 4), black))

        Raise(station.Check1, "Click", EventArgs.Empty)
        Assert.True(Pixels(station, New Rectangle(160, 16, 80, 16), magenta) > 20)
        Assert.True(Pixels(station, New Rectangle(0, 318, 320, 4), black) > 100)

        Assert.False(station._Label29_0.Visible)
        Assert.Equal(0, Pixels(station, whole, green))
        ' Check2 shows the grid labels and green grid pixels; a second click hides both.
        Raise(station.Check2, "Click", EventArgs.Empty)
        Assert.True(station._Label29_0.Visible)
        Assert.True(Pixels(station, whole, green) > 500)
        Raise(station.Check2, "Click", EventArgs.Empty)
        Assert.False(station._Label29_0.Visible)
        Assert.Equal(0, Pixels(station, whole, green))

        station.Option2.Checked = True
        ' Command3 redraws for the chosen option: Option2's sample layout puts the own call near y
        ' 240 instead of 32, and a ruled line near y 128.
        station.Command3.PerformClick()
        Assert.True(Pixels(station, New Rectangle(40, 240, 120, 24), blue) > 20)
        Assert.Equal(0, Pixels(station, New Rectangle(40, 32, 120, 24), blue))
        Assert.True(Pixels(station, New Rectangle(100, 126, 100, 4), black) > 100)

        ' A line whose size box holds no positive number is left out of either layout.
        Fill(station, "Text13=0", "Text16=", "Text43=0")
        station.Command3.PerformClick()
        Assert.Equal(0, Pixels(station, New Rectangle(40, 240, 120, 24), blue))
        station.Option1.Checked = True
        station.Command3.PerformClick()
        Assert.Equal(0, Pixels(station, New Rectangle(40, 32, 120, 24), blue))
    End Sub

    <Fact>
    Public Sub SavingTheStationRefusesMissingEntriesAndWritesNothing()
        Dim station = OpenStation()
        ' Single fails unless each click shows exactly one message.
        Dim save = Function() Messages(Sub() station.Command1.PerformClick()).Single()
        Assert.Equal("コールサインが入力されていません", save())
        ' Each step fills the box the previous message named, and the next missing entry is
        ' reported, in this fixed order.
        For Each step_ In {"Text1=JA1ZZZ|郵便番号が入力されていません", "Text2=100-0001|住所が入力されていません", "Text3=Chiyoda|名前が入力されていません",
                           "Text5=Taro|ＲＩＧが入力されていません", "Text6=FT-847|アンテナが入力されていません", "Text7=GP|行、カラム、ポイントを入力してください"}
            Fill(station, step_.Split("|"c)(0))
            Assert.Equal(step_.Split("|"c)(1), save())
        Next
        Fill(station, OwnStation)
        ' With every required entry filled, a partly given item is still refused. In turn: a row
        ' for the second address line without its text, a position missing its point, then lone
        ' boxes for the contact's call, receive frequency, sent report and card number.
        Fill(station, "Text20=1")
        Assert.Equal("住所２の項目を入力してください", save())
        Fill(station, "Text20=", "Text4=2-1", "Text20=1", "Text21=1")
        Assert.Equal("行、カラム、ポイントを入力してください", save())
        Fill(station, "Text4=", "Text20=", "Text21=", "Text41=8")
        Assert.Equal("相手局のコールサインの行、カラム、ポイントを入力してください", save())
        Fill(station, "Text41=", "Text65=8", "Text66=5")
        Assert.Equal("相手局の受信周波数の行、カラム、ポイントを入力してください", save())
        Fill(station, "Text65=", "Text66=", "Text71=8")
        Assert.Equal("相手局の送信ＲＳＴの行、カラム、ポイントを入力してください", save())
        Fill(station, "Text71=", "Text81=1")
        Assert.Equal("カード番号 の行、カラム、ポイントを入力してください", save())
        ' A point size of 99999, or a lone minus in a row box that the key filter lets through,
        ' both give the message asking for numbers.
        Fill(station, "Text81=", "Text41=8", "Text42=5", "Text43=99999")
        Assert.Equal("行、カラム、ポイントを数値で入力してください", save())
        Fill(station, "Text43=16", "Text44=-", "Text45=5", "Text46=10")
        Assert.Equal("行、カラム、ポイントを数値で入力してください", save())
        ' A refused save writes no klog.ini and leaves Form8 open.
        Assert.False(File.Exists(AppDir & "/klog.ini"))
        Assert.True(station.Visible)
    End Sub

    <Fact>
    Public Sub SavingTheStationWritesEveryKeyAndCloses()
        Dim station = OpenStation()
        Fill(station, OwnStation)
        Fill(station, "Text41=8", "Text42=5", "Text43=16", "Text80=7", "Text81=1", "Text82=30", "Text83=10")
        station.Option1.Checked = True
        Raise(station.Check1, "Click", EventArgs.Empty)
        station.Command1.PerformClick()
        Assert.True(station.IsDisposed)
        ' Each item is saved as row,column,point,text; items left empty are saved as ",,," and the
        ' contact's call has no text part.
        Assert.Equal("2,5,14,JA1ZZZ", klog2.Module1.GetINIValue("CALL", "INFOMATION", Ini))
        Assert.Equal(",,,", klog2.Module1.GetINIValue("ADR2", "INFOMATION", Ini))
        Assert.Equal("8,5,16,", klog2.Module1.GetINIValue("Y_CALL", "INFOMATION", Ini))
        Assert.Equal(",,,", klog2.Module1.GetINIValue("Y_BIKOU", "INFOMATION", Ini))
        ' KEISEN comes from Check1, PRINT from Option1, NO from Text80 and FONT from the default
        ' font box.
        Assert.Equal("1|1|7|ＭＳ 明朝", String.Join("|", {"KEISEN", "PRINT", "NO", "FONT"}.Select(Function(k) klog2.Module1.GetINIValue(k, "INFOMATION", Ini))))
        ' 28 keys are written in all, and Module1's INF_CALL and YOU_ position fields take the new
        ' values at once, YOU_NO_COL 30 coming from Text82.
        Assert.Equal(28, File.ReadAllLines(AppDir & "/klog.ini").Count(Function(l) l.Contains("=")))
        Assert.Equal("JA1ZZZ", klog2.Module1.INF_CALL)
        Assert.Equal(8.0!, klog2.Module1.YOU_CALL_GYOU)
        Assert.Equal(30.0!, klog2.Module1.YOU_NO_COL)
    End Sub

    <Fact>
    Public Sub FixedTextsAndLinesOpenFromKlogIniAndSaveAll25Keys()
        OpenStation(Layout).Command2.PerformClick()
        Dim fixedParts = Forms.Form9
        ' TXTn fills TextN plus Text11+3(n-1) to Text13+3(n-1), and LINEn fills five boxes from
        ' Text80+5(n-1). So LINE15 uses Text150 to Text154, and Text85, LINE2's first box, stays
        ' empty.
        Assert.Equal("1|20|10|TNX QSO|20|0|20|40|2|", String.Join("|", fixedParts.Text11.Text, fixedParts.Text12.Text, fixedParts.Text13.Text, fixedParts.Text1.Text,
            fixedParts.Text80.Text, fixedParts.Text81.Text, fixedParts.Text82.Text, fixedParts.Text83.Text, fixedParts.Text84.Text, fixedParts.Text85.Text))
        Fill(fixedParts, "Text14=2", "Text15=3", "Text16=10", "Text2=73", "Text150=1", "Text151=2", "Text152=3", "Text153=4", "Text154=1")
        fixedParts.Command1.PerformClick()
        Assert.True(fixedParts.IsDisposed)
        Assert.Equal("2,3,10,73", klog2.Module1.GetINIValue("TXT2", "INFOMATION", Ini))
        ' All 10 TXT and 15 LINE keys are written, unused ones as ",,," and ",,,,".
        Assert.Equal(",,,", klog2.Module1.GetINIValue("TXT3", "INFOMATION", Ini))
        Assert.Equal("20,0,20,40,2", klog2.Module1.GetINIValue("LINE1", "INFOMATION", Ini))
        Assert.Equal(",,,,", klog2.Module1.GetINIValue("LINE2", "INFOMATION", Ini))
        Assert.Equal("1,2,3,4,1", klog2.Module1.GetINIValue("LINE15", "INFOMATION", Ini))
        Assert.Equal(10 + 15, File.ReadAllLines(AppDir & "/klog.ini").Count(Function(l) l.StartsWith("TXT") Or l.StartsWith("LINE")))
    End Sub

    <Fact>
    Public Sub FixedTextsRefuseATextWithoutPositionAndAPartLine()
        OpenStation().Command2.PerformClick()
        Dim fixedParts = Forms.Form9
        Fill(fixedParts, "Text2=73", "Text14=2")
        ' Each of these is refused with one message and no klog.ini: a text without its full
        ' position, then a line with only its first number, then a point size of 99999.
        Assert.Equal({"テキスト項目2の行、カラム、ポイントを入力してください"}, Messages(Sub() fixedParts.Command1.PerformClick()))
        Fill(fixedParts, "Text2=", "Text14=", "Text11=2", "Text12=3")
        Fill(fixedParts, "Text85=1")
        Assert.Equal({"ＬＩＮＥ２の始点、終点、線の太さを入力してください"}, Messages(Sub() fixedParts.Command1.PerformClick()))
        Fill(fixedParts, "Text85=", "Text13=99999")
        Assert.Equal({"行、カラム、ポイント、始点、終点、線の太さを数値で入力してください"}, Messages(Sub() fixedParts.Command1.PerformClick()))
        Assert.False(File.Exists(AppDir & "/klog.ini"))
        Assert.True(fixedParts.Visible)
    End Sub

    <Fact>
    Public Sub SavedLayoutIsWhatACardShowsNowAndAfterARestart()
        Dim station = OpenStation()
        Fill(station, OwnStation)
        Fill(station, "Text41=8", "Text42=5", "Text43=16")
        station.Option1.Checked = True
        Raise(station.Check1, "Click", EventArgs.Empty)
        station.Command2.PerformClick()
        Fill(Forms.Form9, "Text11=1", "Text12=20", "Text13=10", "Text1=TNX QSO", "Text80=20", "Text81=0", "Text82=20", "Text83=40", "Text84=3")
        Forms.Form9.Command1.PerformClick()
        station.Command1.PerformClick()
        Dim printCard = Function() As Bitmap
                            Forms.Form6.Show()
                            Forms.Form6.ListView1.Items(0).Selected = True
                            Forms.Form6.Command1.PerformClick()
                            ' Max on the names picks the highest-numbered page, the one just
                            ' printed.
                            Dim page = Directory.GetFiles(AppDir, "QSL_*.png").Max()
                            ' Copying into a new Bitmap and disposing the one read from the file
                            ' releases the file, so Start can delete the page before the reprint.
                            Using image = New Bitmap(page)
                                Return New Bitmap(image)
                            End Using
                        End Function
        Dim now = printCard()
        Dim dark = Function(x As Integer, y As Integer, w As Integer, h As Integer) Enumerable.Range(x, w).Sum(Function(i) Enumerable.Range(y, h).Count(Function(j) now.GetPixel(i, j).R < 100))
        ' At 150 dots to the inch a column is 12.5 dots and a row 25: own call at row 2, the
        ' contact's call at row 8, the fixed text at row 1 column 20, the ruled line at row 20.
        Assert.True(dark(62, 50, 100, 25) > 50)
        ' At 12.5 dots a column, column 5 starts at x 62 and column 20 at 250; at 25 dots a row,
        ' row 2 is y 50, row 8 y 200, row 1 y 25 and row 20 y 500.
        Assert.True(dark(62, 200, 120, 30) > 50)
        Assert.True(dark(250, 25, 100, 20) > 50)
        Assert.True(dark(0, 498, 500, 6) > 100)
        Dim saved = File.ReadAllText(Path.Combine(AppDir, "klog.ini"))
        ' Restarting from the saved klog.ini must give the same card pixel for pixel, so none of
        ' the layout is lost in the file.
        Start(Log, saved)
        Dim afterRestart = printCard()
        Assert.True(Enumerable.Range(0, now.Width).All(Function(x) Enumerable.Range(0, now.Height).All(Function(y) now.GetPixel(x, y) = afterRestart.GetPixel(x, y))))
    End Sub
End Class
