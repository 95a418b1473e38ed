''' <summary>The schedule file choice (Form_PCSetting), the settings file and the admin update watch.</summary>
Public Class SettingsTests

    ''' <summary>
    ''' Checking option 0 after admin paths were typed must overwrite both text boxes with the local
    ''' defaults and disable the file picker, so a stale admin path cannot survive the switch back.
    ''' </summary>
    <Fact>
    Public Sub OptionZeroResetsScheduleFile()
        InNewFolder(
            Sub()
                Dim Main = StartProgram()
                Main.PCSet.PerformClick()
                Dim Setting = Program.Form_PCSetting
                ' Option 1 is checked first so that checking option 0 afterwards is a real change
                ' of choice.
                Setting.Op_ContFile(1).Checked = True
                Setting.Text_FileName.Text = "admin/sched.csv"
                Setting.Text_FileFolder.Text = "admin/"
                Setting.Op_ContFile(0).Checked = True
                Assert.Equal(Schedule, Setting.Text_FileName.Text)
                Assert.Equal("c:\OSCE\", Setting.Text_FileFolder.Text)
                Assert.False(Setting.Cmd_SelectFile.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub ChoiceIsRefusedWhileTheFileIsMissing()
        InNewFolder(
            Sub()
                Dim Main = StartProgram()
                Main.PCSet.PerformClick()
                Dim Setting = Program.Form_PCSetting
                Setting.Op_ContFile(1).Checked = True
                Setting.Text_FileName.Text = "admin/sched.csv"
                ' Shown holds the message texts captured while the click runs, and Single()
                ' requires exactly one message.
                Dim Shown = Answering(DialogResult.OK, Sub() Setting.Cmd_Close.PerformClick())
                Assert.Contains("再度ファイルを指定してください", Shown.Single())
                ' While the chosen file is missing, the settings form stays open and the main form
                ' stays disabled, so the user cannot go back to work with a bad choice.
                Assert.True(Setting.Visible)
                Assert.False(Main.Enabled)
                ' An empty file is enough for the same click to succeed, so only the file's
                ' existence is checked here, not its content.
                Directory.CreateDirectory("admin")
                WriteSchedule("admin/sched.csv", "")
                Setting.Cmd_Close.PerformClick()
                Assert.False(Setting.Visible)
                Assert.True(Main.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub SettingsSurviveSaveAndNewStart()
        InNewFolder(
            Sub()
                Dim Main = StartProgram()
                ChooseAdminSchedule(Main)
                Main.PC_ID.SelectedIndex = 2
                SaveSettingsAsOnExit(Main)
                Dim Saved As String() = File.ReadAllLines("c:\OSCE\設定\OSCE Program Setting.ini")
                ' The second line of the ini holds the save time, with two spaces between date and
                ' time, and it must fall within the last minute.
                Assert.InRange(Date.ParseExact(Saved(1), "yyyy/MM/dd  HH:mm:ss", Nothing), Now.AddMinutes(-1), Now)
                ' The restarted program runs on a fresh UI thread and reads its choices back from
                ' the saved ini.
                OnNewUiThread(
                    Sub()
                        Dim Restarted = StartProgram()
                        Assert.Equal(2, Restarted.PC_ID.SelectedIndex)
                        Assert.True(Program.Form_PCSetting.Op_ContFile(1).Checked)
                        Assert.Equal("admin/sched.csv", Program.Form_PCSetting.Text_FileName.Text)
                        Assert.Equal("admin/", Program.Form_PCSetting.Text_FileFolder.Text)
                    End Sub)
            End Sub)
    End Sub

    <Fact>
    Public Sub UntouchedChoiceSavesDefaultScheduleAndNextStartLinksIt()
        InNewFolder(
            Sub()
                Dim Main = StartProgram()
                SaveSettingsAsOnExit(Main)
                OnNewUiThread(
                    Sub()
                        Dim Restarted = StartProgram()
                        ' The default schedule is written only after the restart, and linking to
                        ' it must raise no message and show the first cue's name.
                        WriteSchedule(Schedule, "", Cues(600, 1))
                        Assert.Empty(Answering(DialogResult.OK, Sub() Link(Restarted, 1)))
                        Assert.Equal("課題読み開始", Restarted.TimeProg_NameNow.Text)
                    End Sub)
            End Sub)
    End Sub

    <Fact>
    Public Sub NewUpdateFileReloadsScheduleOnce()
        InNewFolder(
            Sub()
                Dim Main = StartProgram()
                ChooseAdminSchedule(Main)
                WriteSchedule("admin/sched.csv", "", Cues(600, 1))
                Link(Main, 1)
                'the admin PC publishes a new schedule
                WriteSchedule("admin/sched.csv", "", Cues(600, 2))
                ' Deleting "admin/update 1" means a leftover file cannot end the wait early, so
                ' its reappearance marks the reaction to the new "admin/update".
                File.WriteAllText("admin/update", "")
                File.Delete("admin/update 1")
                PumpUntil(Function() File.Exists("admin/update 1"), 6)
                ' The local schedule must now match the admin file line for line, and the current
                ' cue name comes from the new content.
                Assert.Equal(File.ReadAllLines("admin/sched.csv"), File.ReadAllLines(Schedule))
                Assert.Equal("試験開始", Main.TimeProg_NameNow.Text)
                ' The never-true condition pumps four more seconds of polling, so the count of 3
                ' load lines shows the new update file caused one reload, not one per poll.
                PumpUntil(Function() False, 4)
                Assert.Equal(3, File.ReadAllLines(DayLog(1)).Count(Function(Line) Line.StartsWith(",放送スケジュールを読み込みました。")))
            End Sub)
    End Sub

    <Fact>
    Public Sub MissingAdminScheduleShowsLostLinkAndLogsIt()
        InNewFolder(
            Sub()
                Dim Main = StartProgram()
                ChooseAdminSchedule(Main)
                WriteSchedule("admin/sched.csv", "", Cues(600, 1))
                Link(Main, 1)
                File.Delete("admin/sched.csv")
                ' Removing the admin schedule must change the memo within five seconds and add a
                ' line to terminal 1's error log.
                PumpUntil(Function() Main.Text_Memo.Text.StartsWith("管理PC"), 5)
                Assert.Equal("管理PCとの通信途絶。至急、管理者に連絡！", Main.Text_Memo.Text)
                Assert.Contains("Updateファイルの確認失敗", File.ReadAllLines("c:\OSCE\update 1-Error.log"))
            End Sub)
    End Sub

End Class
