''' <summary>
''' Printing goes through Form6: each selected row becomes one QSL_nnnn.png page beside the program.
''' Module1's YOU_ fields are left holding the last row printed, and the NO value in klog.ini goes
''' up by one per card.
''' </summary>
Public Class PrintTests
    <Fact>
    Public Sub PrintingTwoChosenRowsMakesTwoPagesAndCountsTheCardNumber()
        Start("2024/01/05,10:00,10:05,JA1ABC,145.80,10,FM,435.80,FM,PM95,Tokyo,,FO-29,59,57" & vbLf &
              "2024/01/06,11:00,11:10,JH2XYZ,7.05,50,CW,7.05,CW,PM84,Nagoya,,,599,579" & vbLf &
              "2024/01/07,12:00,12:10,JR3AAA,21.2,100,SSB,21.2,SSB,,,,,59,59" & vbLf,
              "[INFOMATION]" & vbLf & "CALL=2,5,14,JA1ZZZ" & vbLf & "Y_CALL=8,5,16," & vbLf & "Y_NO=1,30,10," & vbLf &
              "PRINT=1" & vbLf & "KEISEN=1" & vbLf & "LINE1=10,0,10,40,2" & vbLf & "NO=41" & vbLf)
        ' Y_CALL's first number, row 8, is read into YOU_CALL_GYOU as soon as the program starts.
        Assert.Equal(8.0!, klog2.Module1.YOU_CALL_GYOU)
        Forms.Form6.Show()
        Forms.Form6.ListView1.Items(0).Selected = True
        Forms.Form6.ListView1.Items(2).Selected = True
        Forms.Form6.Command1.PerformClick()
        Assert.Equal({"QSL_0001.png", "QSL_0002.png"}, Directory.GetFiles(AppDir, "QSL_*.png").Select(Function(f) Path.GetFileName(f)).OrderBy(Function(f) f))
        Assert.Equal("JR3AAA", klog2.Module1.YOU_CALL)
        ' NO started at 41 and two cards were printed, giving 43.
        Assert.Equal("43", klog2.Module1.GetINIValue("NO", "INFOMATION", AppDir & "\klog.ini"))
    End Sub

    <Fact>
    Public Sub ClosingTheLogListAndTheCountKeepsTheLogForPrinting()
        Dim main = Start("2024/01/05,10:00,10:05,JA1ABC,145.80,10,FM,435.80,FM,PM95,Tokyo,,FO-29,59,57" & vbLf &
                         "2024/01/06,11:00,11:10,JH2XYZ,7.05,50,CW,7.05,CW,PM84,Nagoya,,,599,579" & vbLf)
        main.Command1.PerformClick()
        main.Command2.PerformClick()
        Application.DoEvents()
        ' Closing Form2 and Form4 and opening them again must still show both contacts and the
        ' count, and Form6 must still print from the same log.
        Forms.Form2.Close()
        Forms.Form4.Close()
        Application.DoEvents()
        main.Command1.PerformClick()
        main.Command2.PerformClick()
        Assert.Equal(2, Forms.Form2.ListView1.Items.Count)
        Assert.Equal("2", Forms.Form2.Label18.Text)
        Assert.Equal("2", Forms.Form4.Label6.Text)
        main.Command3.PerformClick()
        Forms.Form6.ListView1.Items(1).Selected = True
        Forms.Form6.Command1.PerformClick()
        Assert.Equal({"QSL_0001.png"}, Directory.GetFiles(AppDir, "QSL_*.png").Select(Function(f) Path.GetFileName(f)))
        Assert.Equal("JH2XYZ", klog2.Module1.YOU_CALL)
        ' 599 is the sent report, field 13 of the JH2XYZ line.
        Assert.Equal("599", klog2.Module1.YOU_S_RST)
    End Sub
End Class
