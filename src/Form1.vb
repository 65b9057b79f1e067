Imports UpdateVB
Imports System.IO
Public Class Form1
    ''' <summary>
    ''' Shared by every call in Button3_Click, which reads the updateavailable and downloadsuccess
    ''' flags from it after each step, so the same instance must carry state from one call to the
    ''' next.
    ''' </summary>
    Public updater As New UpdateVB.UpdateVB
    ''' <summary>
    ''' Turns on the rank section and rebuilds map.ini from scratch; oilsettings keeps whatever
    ''' value an earlier click gave it, so the oil section is written again too if Button1 was used
    ''' since load.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        My.Settings.ranksettings = True
        ' The delete is needed because updatesettings opens the file in append mode; without it,
        ' each click would add another copy of the sections to the end of the old file.
        If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "/map.ini") = True Then
            My.Computer.FileSystem.DeleteFile(My.Application.Info.DirectoryPath & "/map.ini")
        End If
        ' Writes the sections that the two flags now select, e.g. Button1 then Button2 gives a
        ' file holding the rank block followed by the oil block.
        updatesettings()
    End Sub

    ''' <summary>
    ''' Mirror of Button2_Click for the oil section: sets its flag, clears the old file, then
    ''' rewrites every section whose flag is on.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        My.Settings.oilsettings = True
        If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "/map.ini") = True Then
            My.Computer.FileSystem.DeleteFile(My.Application.Info.DirectoryPath & "/map.ini")
        End If
        updatesettings()
    End Sub

    ''' <summary>
    ''' Runs the update steps in order, and each step decides whether the next one runs.
    ''' </summary>
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click

        updater.checkinternet()
        ' The literal version string is the one compared against whatever is read from the first
        ' address, so it has to be edited whenever the program's version changes.
        updater.checkversion("https://updates.example/mapcreator/NewVersion", "2.0.1.2")
        ' Two separate If blocks test the same flag, so exactly one of them runs after
        ' checkversion sets it.
        If Not updater.updateavailable Then
            MsgBox("You have the latest version")
        End If
        If updater.updateavailable Then
            MsgBox("The program is now downloading the update, it will load automaticly.", MsgBoxStyle.Information)
            updater.downloadupdate("https://updates.example/mapcreator/Map.ini-Creator-Setup.exe")
            ' runupdate is only reached when the download flag is set; otherwise the user just
            ' sees an error box and the program keeps running.
            If updater.downloadsuccess Then
                updater.runupdate()
            Else
                MsgBox("░Program isn't able to run, or the download failed.░", MsgBoxStyle.Critical, "Run Error")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Both flags start False on each launch, so a new session writes nothing until a button turns
    ''' a section on.
    ''' </summary>
    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        My.Settings.oilsettings = False
        My.Settings.ranksettings = False
    End Sub

    ''' <summary>
    ''' Picks one of four cases from the two flags, appends the chosen sections to map.ini, and
    ''' reports "Saved!" each time it writes.
    ''' </summary>
    Public Sub updatesettings()
        Dim writer As StreamWriter
        ' Case oil on: the rank block is written first when it is also on, so the order in the
        ' file is always ranks, then oil.
        If My.Settings.oilsettings = True Then
            If My.Settings.ranksettings = True Then
                writer = New StreamWriter((My.Application.Info.DirectoryPath & "/map.ini"), True)
                ' Five rank entries, each taking its SkillPointsNeeded from RankNN and its
                ' SciencePurchasePointsGranted from RankN. The text boxes go in as typed with no
                ' checks, so an empty box leaves nothing after the equals sign.
                writer.Write("Rank 1" & ControlChars.NewLine & ControlChars.Tab & "RankName                      = INI:RankLevel1" & ControlChars.NewLine & ControlChars.Tab & "SkillPointsNeeded             = " & Me.Rank11.Text & ControlChars.NewLine & ControlChars.Tab & "SciencesGranted               = SCIENCE_Rank1" & ControlChars.NewLine & ControlChars.Tab & "SciencePurchasePointsGranted  = " & Me.Rank1.Text & ControlChars.NewLine & ControlChars.Tab & "End" & ControlChars.NewLine & ControlChars.NewLine & "Rank 2" & ControlChars.NewLine & ControlChars.Tab & "RankName                      = INI:RankLevel2" & ControlChars.NewLine & ControlChars.Tab & "SkillPointsNeeded             = " & Me.Rank22.Text & ControlChars.NewLine & ControlChars.Tab & "SciencesGranted               = SCIENCE_Rank2" & ControlChars.NewLine & ControlChars.Tab & "SciencePurchasePointsGranted  = " & Me.Rank2.Text & ControlChars.NewLine & ControlChars.Tab & "End" & ControlChars.NewLine & ControlChars.NewLine & "Rank 3" & ControlChars.NewLine & ControlChars.Tab & "RankName                      = INI:RankLevel3" & ControlChars.NewLine & ControlChars.Tab & "SkillPointsNeeded             = " & Me.Rank33.Text & ControlChars.NewLine & ControlChars.Tab & "SciencesGranted               = SCIENCE_Rank3" & ControlChars.NewLine & ControlChars.Tab & "SciencePurchasePointsGranted  = " & Me.Rank3.Text & ControlChars.NewLine & ControlChars.Tab & "End" & ControlChars.NewLine & ControlChars.NewLine & "Rank 4" & ControlChars.NewLine & ControlChars.Tab & "RankName                      = INI:RankLevel4" & ControlChars.NewLine & ControlChars.Tab & "SkillPointsNeeded             = " & Me.Rank44.Text & ControlChars.NewLine & ControlChars.Tab & "SciencesGranted               = SCIENCE_Rank4" & ControlChars.NewLine & ControlChars.Tab & "SciencePurchasePointsGranted  = " & Me.Rank4.Text & ControlChars.NewLine & ControlChars.Tab & "End" & ControlChars.NewLine & ControlChars.NewLine & "Rank 5" & ControlChars.NewLine & ControlChars.Tab & "RankName                      = INI:RankLevel5" & ControlChars.NewLine & ControlChars.Tab & "SkillPointsNeeded             = " & Me.Rank55.Text & ControlChars.NewLine & ControlChars.Tab & "SciencesGranted               = SCIENCE_Rank5" & ControlChars.NewLine & ControlChars.Tab & "SciencePurchasePointsGranted  = " & Me.Rank5.Text & ControlChars.NewLine & ControlChars.Tab & "End" & ControlChars.NewLine & ControlChars.NewLine)
                ' Three zeros are appended to the time box's text, so "30" is written as
                ' "DepositTiming = 30000". The block closes with three End lines and no final
                ' newline.
                writer.Write("Object TechOilDerrick" & vbNewLine & "ReplaceModule ModuleTag_04" & vbNewLine & "Behavior = AutoDepositUpdate ModuleTag_04_Override" & vbNewLine & "DepositTiming = " & Me.time.Text & "000" & vbNewLine & "DepositAmount = " & Me.normalbonus.Text & vbNewLine & "InitialCaptureBonus = " & Me.capturebonus.Text & vbNewLine & "End" & vbNewLine & "End" & vbNewLine & "End")
                ' Close flushes the buffered text to disk, so the file is only complete after this
                ' call.
                writer.Close()
                MsgBox("Saved!", MsgBoxStyle.Information, "")
            ElseIf My.Settings.ranksettings = False Then
                ' Same oil block as above, written alone when ranks are off.
                writer = New StreamWriter((My.Application.Info.DirectoryPath & "/map.ini"), True)
                writer.Write("Object TechOilDerrick" & vbNewLine & "ReplaceModule ModuleTag_04" & vbNewLine & "Behavior = AutoDepositUpdate ModuleTag_04_Override" & vbNewLine & "DepositTiming = " & Me.time.Text & "000" & vbNewLine & "DepositAmount = " & Me.normalbonus.Text & vbNewLine & "InitialCaptureBonus = " & Me.capturebonus.Text & vbNewLine & "End" & vbNewLine & "End" & vbNewLine & "End")
                writer.Close()
                MsgBox("Saved!", MsgBoxStyle.Information, "")
            End If
        ElseIf My.Settings.oilsettings = False Then
            If My.Settings.ranksettings = True Then
                ' Text and layout are identical to the rank block in the both-on case, so a change
                ' to the rank format has to be made in both places.
                writer = New StreamWriter((My.Application.Info.DirectoryPath & "/map.ini"), True)
                writer.Write("Rank 1" & ControlChars.NewLine & ControlChars.Tab & "RankName                      = INI:RankLevel1" & ControlChars.NewLine & ControlChars.Tab & "SkillPointsNeeded             = " & Me.Rank11.Text & ControlChars.NewLine & ControlChars.Tab & "SciencesGranted               = SCIENCE_Rank1" & ControlChars.NewLine & ControlChars.Tab & "SciencePurchasePointsGranted  = " & Me.Rank1.Text & ControlChars.NewLine & ControlChars.Tab & "End" & ControlChars.NewLine & ControlChars.NewLine & "Rank 2" & ControlChars.NewLine & ControlChars.Tab & "RankName                      = INI:RankLevel2" & ControlChars.NewLine & ControlChars.Tab & "SkillPointsNeeded             = " & Me.Rank22.Text & ControlChars.NewLine & ControlChars.Tab & "SciencesGranted               = SCIENCE_Rank2" & ControlChars.NewLine & ControlChars.Tab & "SciencePurchasePointsGranted  = " & Me.Rank2.Text & ControlChars.NewLine & ControlChars.Tab & "End" & ControlChars.NewLine & ControlChars.NewLine & "Rank 3" & ControlChars.NewLine & ControlChars.Tab & "RankName                      = INI:RankLevel3" & ControlChars.NewLine & ControlChars.Tab & "SkillPointsNeeded             = " & Me.Rank33.Text & ControlChars.NewLine & ControlChars.Tab & "SciencesGranted               = SCIENCE_Rank3" & ControlChars.NewLine & ControlChars.Tab & "SciencePurchasePointsGranted  = " & Me.Rank3.Text & ControlChars.NewLine & ControlChars.Tab & "End" & ControlChars.NewLine & ControlChars.NewLine & "Rank 4" & ControlChars.NewLine & ControlChars.Tab & "RankName                      = INI:RankLevel4" & ControlChars.NewLine & ControlChars.Tab & "SkillPointsNeeded             = " & Me.Rank44.Text & ControlChars.NewLine & ControlChars.Tab & "SciencesGranted               = SCIENCE_Rank4" & ControlChars.NewLine & ControlChars.Tab & "SciencePurchasePointsGranted  = " & Me.Rank4.Text & ControlChars.NewLine & ControlChars.Tab & "End" & ControlChars.NewLine & ControlChars.NewLine & "Rank 5" & ControlChars.NewLine & ControlChars.Tab & "RankName                      = INI:RankLevel5" & ControlChars.NewLine & ControlChars.Tab & "SkillPointsNeeded             = " & Me.Rank55.Text & ControlChars.NewLine & ControlChars.Tab & "SciencesGranted               = SCIENCE_Rank5" & ControlChars.NewLine & ControlChars.Tab & "SciencePurchasePointsGranted  = " & Me.Rank5.Text & ControlChars.NewLine & ControlChars.Tab & "End" & ControlChars.NewLine & ControlChars.NewLine)
                writer.Close()
                MsgBox("Saved!", MsgBoxStyle.Information, "")
            ElseIf My.Settings.ranksettings = False Then

            End If
        End If
    End Sub
End Class
