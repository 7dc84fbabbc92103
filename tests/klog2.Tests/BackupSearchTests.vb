''' <summary>
''' Drives the backup search window (Form5) through its buttons, file list and column headers, and
''' checks what its ListView shows after each step. Every test opens the window through OpenBackup,
''' which writes a three-row backup file beside the program and selects it, so rows JA1ABC, JH2XYZ
''' and JA1QQQ are loaded before anything else happens. Rows are identified by their call sign in
''' column 3, read by Calls. Most tests turn Timer1 off so the delayed date sort cannot reorder rows
''' while they are checked.
''' </summary>
Public Class BackupSearchTests
    Const Backup As String = "2024/01/07,10:00,10:05,JA1ABC,145.80,10,FM,435.80,FM,PM95,東京都,,FO-29,59,57" & vbLf &
                             "2024/1/5,11:00,11:10,JH2XYZ,7.05,50,CW,7.05,CW,PM84,名古屋市,,,599,579" & vbLf &
                             "2024/01/06,12:00,12:10,JA1QQQ,21.2,50,SSB,21.2,SSB,PM85,名古屋港,,AO-27,59,59" & vbLf

    ' Opens Form5 from the main window and chooses the backup file; the delayed sort is left off
    ' unless keepTimer.
    Private Function OpenBackup(Optional ByVal keepTimer As Boolean = False) As klog2.Form5
        Start("2024/02/01,10:00,10:05,JR3AAA,21.2,10,SSB,21.2,SSB,PM74,Osaka,,,59,57" & vbLf).Command5.PerformClick()
        File.WriteAllText(Path.Combine(AppDir, "klog_20240101.csv"), Backup)
        Dim backupForm = Forms.Form5
        ' The file is written after the window opened, so File1 must read the folder again; a
        ' ListBox cannot select a name it does not list.
        backupForm.File1.Refresh()
        backupForm.File1.SelectedItem = "klog_20240101.csv"
        ' Turned off only after the file is chosen, so the timer cannot run the delayed sort
        ' unless keepTimer is set.
        backupForm.Timer1.Enabled = keepTimer
        Return backupForm
    End Function

    Private Function Calls(ByVal backupForm As klog2.Form5) As String
        ' Joins call signs in display order, such as "JH2XYZ JA1QQQ JA1ABC", so one assertion
        ' checks both which rows are shown and their order.
        Return String.Join(" ", backupForm.ListView1.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(3).Text))
    End Function

    <Fact>
    Public Sub ChoosingAFileLoadsItAndSortsItByDateAfterTheDelay()
        Dim backupForm = OpenBackup(True)
        ' File1 sorts the names, so klog.csv comes before klog_20240101.csv.
        Assert.Equal({"klog.csv", "klog_20240101.csv"}, backupForm.File1.Items.Cast(Of String))
        Assert.Equal("3", backupForm.Label5.Text)
        Assert.Equal("3", backupForm.Label6.Text)
        Dim until = Now.AddSeconds(15)
        ' Polls for up to 15 seconds, pumping messages so Timer1's Tick can run; the timer turning
        ' itself off is taken as the sort being done.
        Do While backupForm.Timer1.Enabled And Now < until
            Application.DoEvents()
        Loop
        Assert.Equal("JH2XYZ JA1QQQ JA1ABC", Calls(backupForm))
        ' The row written as 2024/1/5 is shown padded; only padded dates sort as text in date
        ' order, since "2024/1/5" would compare after "2024/01/06" ('1' > '0').
        Assert.Equal("2024/01/05", backupForm.ListView1.Items(0).Text)
        Assert.Equal("SORT昇順", backupForm.Command6.Text)
        backupForm.Command6.PerformClick()
        Assert.Equal("JA1ABC JA1QQQ JH2XYZ", Calls(backupForm))
        Assert.Equal("SORT降順", backupForm.Command6.Text)
        backupForm.Command6.PerformClick()
        Assert.Equal("JH2XYZ JA1QQQ JA1ABC", Calls(backupForm))
    End Sub

    <Fact>
    Public Sub SearchNeedsACriterionAndClearEmptiesEverything()
        Dim backupForm = OpenBackup()
        Assert.Equal({"検索項目が設定されていません"}, Messages(Sub() backupForm.Command2.PerformClick()))
        Assert.Equal(0, backupForm.ListView1.Items.Count)
        backupForm.Text4.Text = "ja1*"
        backupForm.Text7.Text = "PM84"
        backupForm.Command2.PerformClick()
        ' Criteria combine by OR: ja1* takes JA1ABC and JA1QQQ, PM84 takes JH2XYZ, and hits keep
        ' the file's row order.
        Assert.Equal("JA1ABC JH2XYZ JA1QQQ", Calls(backupForm))
        Assert.Equal("JA1*", backupForm.Text4.Text)
        Assert.Equal("3", backupForm.Label5.Text)
        backupForm.Command3.PerformClick()
        Assert.Equal("", backupForm.Text1.Text & backupForm.Text4.Text & backupForm.Text7.Text & backupForm.Text8.Text & backupForm.Text10.Text)
        Assert.Equal("0", backupForm.Label5.Text)
        Assert.Equal(0, backupForm.ListView1.Items.Count)
    End Sub

    ''' <summary>
    ''' A criterion matches its whole field unless it ends in * or the full-width ＊, which makes it
    ''' a prefix: JA1 alone finds nothing. ao-27 finding AO-27 shows case is ignored, and 2024/01/05
    ''' finding the row written 2024/1/5 shows dates compare in padded form.
    ''' </summary>
    <Theory>
    <InlineData("Text4", "JA1ABC", "JA1ABC")>
    <InlineData("Text4", "JA1", "")>
    <InlineData("Text4", "JH*", "JH2XYZ")>
    <InlineData("Text1", "2024/01/05", "JH2XYZ")>
    <InlineData("Text1", "2024/01/0*", "JA1ABC JH2XYZ JA1QQQ")>
    <InlineData("Text10", "ao-27", "JA1QQQ")>
    <InlineData("Text10", "FO*", "JA1ABC")>
    <InlineData("Text7", "PM8*", "JH2XYZ JA1QQQ")>
    <InlineData("Text7", "PM9＊", "JA1ABC")>
    <InlineData("Text8", "名古屋市", "JH2XYZ")>
    <InlineData("Text8", "名古屋＊", "JH2XYZ JA1QQQ")>
    Public Sub EachCriterionMatchesExactlyOrByItsPrefix(ByVal box As String, ByVal criterion As String, ByVal expected As String)
        Dim backupForm = OpenBackup()
        backupForm.Command3.PerformClick()
        ' Finds the box by its property name, so one theory covers all five boxes.
        CType(backupForm.GetType().GetProperty(box).GetValue(backupForm), TextBox).Text = criterion
        backupForm.Command2.PerformClick()
        Assert.Equal(expected, Calls(backupForm))
    End Sub

    <Fact>
    Public Sub ARowMatchingEveryCriterionIsListedOnce()
        Dim backupForm = OpenBackup()
        backupForm.Text4.Text = "JA1ABC"
        backupForm.Text1.Text = "2024/01/07"
        backupForm.Text10.Text = "FO-29"
        backupForm.Text7.Text = "PM95"
        backupForm.Text8.Text = "東京都"
        backupForm.Command2.PerformClick()
        ' JA1ABC matches all five criteria yet must appear only once.
        Assert.Equal("JA1ABC", Calls(backupForm))
    End Sub

    <Fact>
    Public Sub ColumnHeaderClickSortsByThatColumnAndAgainReverses()
        Dim backupForm = OpenBackup()
        ' The expected orders follow the rule that clicking the same column again reverses and a
        ' new column starts ascending, so column 5 gives PM84 PM85 PM95.
        Raise(backupForm.ListView1, "ColumnClick", New ColumnClickEventArgs(3))
        Assert.Equal("JA1ABC JA1QQQ JH2XYZ", Calls(backupForm))
        Raise(backupForm.ListView1, "ColumnClick", New ColumnClickEventArgs(3))
        Assert.Equal("JH2XYZ JA1QQQ JA1ABC", Calls(backupForm))
        Raise(backupForm.ListView1, "ColumnClick", New ColumnClickEventArgs(5))
        Assert.Equal("JH2XYZ JA1QQQ JA1ABC", Calls(backupForm))
        Assert.Equal("PM84 PM85 PM95", String.Join(" ", backupForm.ListView1.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(5).Text)))
    End Sub

    <Fact>
    Public Sub ASearchAfterAColumnSortListsItsHits()
        Dim backupForm = OpenBackup()
        Raise(backupForm.ListView1, "ColumnClick", New ColumnClickEventArgs(3))
        backupForm.Text4.Text = "JA1*"
        backupForm.Command2.PerformClick()
        ' The order of hits under the column sort is not asserted; the names are sorted before
        ' comparing.
        Assert.Equal({"JA1ABC", "JA1QQQ"}, Calls(backupForm).Split(" "c).OrderBy(Function(c) c))
        backupForm.Command4.PerformClick()
        Assert.Equal(3, backupForm.ListView1.Items.Count)
    End Sub

    <Fact>
    Public Sub AShortLineAfterALongerOneHasEmptyRstAndQslAndAnOverlongLineLoads()
        Dim backupForm = OpenBackup()
        ' JS1NEW stops after its satellite field, and JR1LNG's remarks hold extra commas, making
        ' it longer than the other lines.
        File.WriteAllText(Path.Combine(AppDir, "klog_20240301.csv"), "2023/12/20,10:00,10:05,JA1ABC,145.80,10,FM,435.80,FM,PM95,Tokyo,,FO-29,59,57,Y,N" & vbLf &
                          "2023/12/21,10:30,10:40,JS1NEW,145.90,5,FM,435.90,FM,PM95,Kawasaki,,SO-50" & vbLf &
                          "2023/12/22,11:00,11:05,JR1LNG,145.80,10,FM,435.80,FM,PM95,Tokyo,rig, ant, wx,FO-29,59,57,N,Y" & vbLf)
        backupForm.File1.Refresh()
        backupForm.File1.SelectedItem = "klog_20240301.csv"
        backupForm.Timer1.Enabled = False
        Dim rstAndQsl As Func(Of String) = Function() String.Join("|", {7, 8, 15, 16}.Select(Function(c) backupForm.ListView1.FindItemWithText("JS1NEW", True, 0).SubItems(c).Text))
        ' "|||" is four empty texts: the short row must not carry over values from the longer row
        ' read before it, and a search must not change that.
        Assert.Equal("|||", rstAndQsl())
        backupForm.Text7.Text = "PM95"
        backupForm.Command2.PerformClick()
        Assert.Equal({"JA1ABC", "JR1LNG", "JS1NEW"}, Calls(backupForm).Split(" "c).OrderBy(Function(c) c))
        Assert.Equal("|||", rstAndQsl())
    End Sub

    <Fact>
    Public Sub DeletingABackupFileAsksThenRemovesIt()
        Dim backupForm = OpenBackup()
        Dim backup = Path.Combine(AppDir, "klog_20240101.csv")
        ' Answering No keeps the file and its three rows; Yes deletes it, leaves File1 with
        ' klog.csv alone, and empties the list and Label11.
        Assert.Equal(1, Messages(Sub() backupForm.Command5.PerformClick(), DialogResult.No).Count)
        Assert.True(File.Exists(backup))
        Assert.Equal(3, backupForm.ListView1.Items.Count)
        Assert.Equal({AppDir & "\klog_20240101.csvのファイルを削除します"}, Messages(Sub() backupForm.Command5.PerformClick(), DialogResult.Yes))
        Assert.False(File.Exists(backup))
        Assert.Equal({"klog.csv"}, backupForm.File1.Items.Cast(Of String))
        Assert.Equal("", backupForm.Label11.Text)
        Assert.Equal(0, backupForm.ListView1.Items.Count)
        ' With no file chosen, the delete button only shows a message.
        Assert.Equal({"削除するファイルが選択されていません"}, Messages(Sub() backupForm.Command5.PerformClick()))
    End Sub
End Class
