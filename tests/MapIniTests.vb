''' <summary>
''' Checks what the form's oil and rank tabs write to map.ini. xUnit builds a fresh instance for
''' each test, so the constructor overwrites map.ini with placeholder text and shows a new form, and
''' Dispose closes it. Each test fills a tab's fields, clicks through ClickClosingMessages and reads
''' the file back; the StartsWith checks also prove that the placeholder was replaced, not appended
''' to.
''' </summary>
Public Class MapIniTests
    Implements IDisposable

    Private ReadOnly form As New Form1

    Public Sub New()
        File.WriteAllText(MapIni, "left from before")
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    <Fact>
    Public Sub OilChangeWritesTheDerrickBlock()
        form.capturebonus.Text = "500"
        form.normalbonus.Text = "150"
        ' The 30 entered here is expected back as DepositTiming = 30000, a factor of 1000.
        form.time.Text = "30"
        ClickClosingMessages(form, 1, form.Button1)

        Dim ini = File.ReadAllText(MapIni)
        Assert.StartsWith("Object TechOilDerrick", ini)
        Assert.Contains("DepositTiming = 30000" & vbCrLf & "DepositAmount = 150" & vbCrLf & "InitialCaptureBonus = 500", ini)
        Assert.DoesNotContain("Rank 1", ini)
    End Sub

    <Fact>
    Public Sub RankChangeWritesTheFiveRankBlocks()
        Dim skill = {form.Rank11, form.Rank22, form.Rank33, form.Rank44, form.Rank55}
        Dim points = {form.Rank1, form.Rank2, form.Rank3, form.Rank4, form.Rank5}
        For i = 0 To 4
            ' Box i gets 100+i and 7+i for i from 0, so Rank 1 expects 100 and 7, hence 99+i and
            ' 6+i below.
            skill(i).Text = CStr(100 + i)
            points(i).Text = CStr(7 + i)
        Next
        ClickClosingMessages(form, 2, form.Button2)

        Dim ini = File.ReadAllText(MapIni)
        Assert.StartsWith("Rank 1", ini)
        For i = 1 To 5
            Assert.Contains("Rank " & i & vbCrLf & vbTab & "RankName                      = INI:RankLevel" & i & vbCrLf &
                            vbTab & "SkillPointsNeeded             = " & (99 + i) & vbCrLf &
                            vbTab & "SciencesGranted               = SCIENCE_Rank" & i & vbCrLf &
                            vbTab & "SciencePurchasePointsGranted  = " & (6 + i), ini)
        Next
        Assert.DoesNotContain("TechOilDerrick", ini)
    End Sub

    <Fact>
    Public Sub BothTabsWriteOneFileWithRanksFirst()
        ClickClosingMessages(form, 1, form.Button1)
        ClickClosingMessages(form, 2, form.Button2)

        Dim ini = File.ReadAllText(MapIni)
        Assert.StartsWith("Rank 1", ini)
        ' Equal first and last positions mean that the derrick block appears only once after both
        ' tabs wrote.
        Assert.Equal(ini.IndexOf("Object TechOilDerrick"), ini.LastIndexOf("Object TechOilDerrick"))
        ' No field is set in this test, so the 1000 is the capture bonus that the form starts
        ' with.
        Assert.EndsWith("InitialCaptureBonus = 1000" & vbCrLf & "End" & vbCrLf & "End" & vbCrLf & "End", ini)
    End Sub
End Class
