''' <summary>
''' Start loads klog.csv into the main window's List1, Form2's ListView1 and the counts on Form2 and
''' Form4. The other tests call Module1's file helpers directly against klog.csv, a scratch CSV and
''' klog.ini beside the program.
''' </summary>
Public Class MainWindowTests
    Const Log As String = "2024/01/05,10:00,10:05,JA1ABC,145.80,10,FM,435.80,FM,PM95,Tokyo,test,FO-29,59,57,N,Y" & vbLf &
                          "2024/2/6,11:00,11:10,JH2XYZ,7.05,50,CW,7.05,CW,PM84,Nagoya,,,599,579" & vbLf

    <Fact>
    Public Sub StartLoadsTheLogIntoListListViewAndCounts()
        Dim main = Start(Log)
        Assert.Equal({"2024/01/05,10:00,10:05,JA1ABC,145.80,10,FM,435.80,FM,PM95,Tokyo,test,FO-29,59,57,N,Y",
                      "2024/2/6,11:00,11:10,JH2XYZ,7.05,50,CW,7.05,CW,PM84,Nagoya,,,599,579"}, main.List1.Items.Cast(Of String))
        ' ListView1 reorders the fields: satellite and grid follow the call, the reports come
        ' before remarks and frequencies, and fields 5, 15 and 16 come last. The short second line
        ' gets empty subitems and its date padded to 2024/02/06, while List1 keeps it raw.
        Assert.Equal("2024/01/05|10:00|10:05|JA1ABC|FO-29|PM95|Tokyo|59|57|test|145.80|FM|435.80|FM|10|N|Y", Row(Forms.Form2.ListView1.Items(0)))
        Assert.Equal("2024/02/06|11:00|11:10|JH2XYZ||PM84|Nagoya|599|579||7.05|CW|7.05|CW|50||", Row(Forms.Form2.ListView1.Items(1)))
        Assert.Equal("2", Forms.Form2.Label18.Text)
        Assert.Equal("2", Forms.Form4.Label6.Text)
    End Sub

    <Fact>
    Public Sub ALineOfMoreThan17FieldsIsLoadedWithItsFirst17()
        ' The unquoted comma in "rig, ant" makes 19 fields, so everything after it shifts: field
        ' 12 is " ant", and fields 17 and 18 are dropped.
        Start(Log & "2024/03/01,09:00,09:01,JR3AAA,21.2,100,SSB,21.2,SSB,PM74,Osaka,rig, ant,,59,59,N,N,x" & vbLf)
        Assert.Equal("3", Forms.Form4.Label6.Text)
        Assert.Equal("2024/03/01|09:00|09:01|JR3AAA| ant|PM74|Osaka||59|rig|21.2|SSB|21.2|SSB|100|59|N", Row(Forms.Form2.ListView1.Items(2)))
    End Sub

    <Fact>
    Public Sub DataWriteThenDataSetKeepsEveryLine()
        Dim main = Start(Log)
        main.List1.Items.Add("2024/03/01,09:00,09:01,JR3AAA,21.2,100,SSB,21.2,SSB,,,,")
        main.data_write()
        main.List1.Items.Clear()
        klog2.Module1.data_set()
        Assert.Equal(3, main.List1.Items.Count)
        Assert.Equal("2024/03/01,09:00,09:01,JR3AAA,21.2,100,SSB,21.2,SSB,,,,", main.List1.Items(2))
        Assert.Equal(File.ReadAllLines(Path.Combine(AppDir, "klog.csv")), main.List1.Items.Cast(Of String))
    End Sub

    <Fact>
    Public Sub GetCntCSVCountsTheFirstLinesFields()
        Dim csv = Path.Combine(AppDir, "klog_cnt.csv")
        File.WriteAllText(csv, "a,""b,c"",d" & vbLf & "x")
        ' A quoted comma does not split, so a,"b,c",d counts 3, and only the first line is
        ' counted; a line with no comma, an unclosed quote and a missing file all give 0.
        Assert.Equal(3S, klog2.Module1.GetCntCSV(csv))
        File.WriteAllText(csv, "abc" & vbLf)
        Assert.Equal(0S, klog2.Module1.GetCntCSV(csv))
        File.WriteAllText(csv, "a,""b,c" & vbLf)
        Assert.Equal(0S, klog2.Module1.GetCntCSV(csv))
        File.Delete(csv)
        Assert.Equal(0S, klog2.Module1.GetCntCSV(csv))
    End Sub

    <Fact>
    Public Sub IniValuesAreWrittenAndReadBack()
        Start(Nothing)
        Dim ini = AppDir & "\klog.ini"
        ' GetINIValue gives "ERROR" for a missing file, a missing key, or a key asked for in
        ' another section; writing CALL twice keeps only the second value.
        Assert.Equal("ERROR", klog2.Module1.GetINIValue("CALL", "INFOMATION", ini))
        Assert.True(klog2.Module1.SetINIValue("3,10,12,JA1ZZZ", "CALL", "INFOMATION", ini))
        Assert.True(klog2.Module1.SetINIValue("ＭＳ 明朝", "FONT", "INFOMATION", ini))
        Assert.True(klog2.Module1.SetINIValue("4,10,12,JA1YYY", "CALL", "INFOMATION", ini))
        Assert.Equal("4,10,12,JA1YYY", klog2.Module1.GetINIValue("CALL", "INFOMATION", ini))
        Assert.Equal("ＭＳ 明朝", klog2.Module1.GetINIValue("FONT", "INFOMATION", ini))
        Assert.Equal("ERROR", klog2.Module1.GetINIValue("ZIP", "INFOMATION", ini))
        Assert.Equal("ERROR", klog2.Module1.GetINIValue("CALL", "TABLE", ini))
    End Sub
End Class
