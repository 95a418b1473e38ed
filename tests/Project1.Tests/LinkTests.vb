''' <summary>リンク開始 / リンク停止, the admin message, the logs and the broadcast switch.</summary>
Public Class LinkTests

    <Fact>
    Public Sub LinkLoadsTerminalsCuesMessageAndLog()
        InNewFolder(
            Sub()
                Dim Main = StartProgram()
                File.WriteAllLines(DayLog(2), {"earlier line"})
                ' First and Last are 600 and 1000 seconds ahead, so every row in the schedule lies
                ' in the future.
                Dim First As String = At(600), Last As String = At(1000)
                'terminal 2 reads columns 3 and 4; rows with no time, 00:00:00 or cue 0 are skipped
                WriteSchedule(Schedule, """本日は予定通り""",
                              "1," & First & ",1," & First & ",3",
                              "2," & At(700) & ",1,,",
                              "3," & At(800) & ",1,00:00:00,4",
                              "4," & At(900) & ",1," & At(900) & ",0",
                              "5," & Last & ",1," & Last & ",5")
                ' Link selects index 1 in PC_ID, which is terminal 2, and then presses リンク開始.
                Link(Main, 2)
                Assert.Equal("リンク停止", Main.Cmd_Link.Text)
                ' Terminal 2 keeps only rows 1 and 5. Row 2 has no time, row 3 has 00:00:00 and
                ' row 4 has cue 0, so the third slot stays empty. The expected text is
                ' CStr(CDate(...)) because the form shows the time in that form.
                Assert.Equal({CStr(CDate(First)), CStr(CDate(Last)), ""}, {Main.TimeProg_Time(1).Text, Main.TimeProg_Time(2).Text, Main.TimeProg_Time(3).Text})
                ' Terminal 2's cue numbers 3 and 5 appear under these names.
                Assert.Equal({"終了1分前", "移動開始"}, {Main.TimeProg_Name(1).Text, Main.TimeProg_Name(2).Text})
                ' The CSV quotes around the message are gone from the shown text.
                Assert.Equal("本日は予定通り", Main.Text_Memo.Text)
                ' A message that is not empty is shown at 48 points. The empty case below stays at
                ' 18.
                Assert.Equal(48.0F, Main.Text_Memo.Font.SizeInPoints)
                ' Linking as terminal 2 leaves a file named "update 2" in c:\OSCE.
                Assert.True(File.Exists("c:\OSCE\update 2"))
                Dim Log As String() = File.ReadAllLines(DayLog(2))
                ' The line already in the day's log is still first, so the load is appended to the
                ' log rather than replacing it.
                Assert.Equal("earlier line", Log(0))
                ' The load entry starts with an empty first field and ends with the admin message.
                Assert.Contains(Log, Function(Line) Line.StartsWith(",放送スケジュールを読み込みました。") AndAlso Line.EndsWith("管理者からのメッセージ：本日は予定通り"))
            End Sub)
    End Sub

    <Fact>
    Public Sub EmptyAdminMessageKeepsPlaceholder()
        InNewFolder(
            Sub()
                Dim Main = StartProgram()
                ' The message field is empty, so the placeholder text and its 18-point size stay.
                WriteSchedule(Schedule, "", Cues(600, 1))
                Link(Main, 1)
                Assert.Equal("管理者からメッセージがある場合は、ここに表示されます", Main.Text_Memo.Text)
                Assert.Equal(18.0F, Main.Text_Memo.Font.SizeInPoints)
            End Sub)
    End Sub

    <Fact>
    Public Sub OtherFolderOptionCopiesScheduleFirst()
        InNewFolder(
            Sub()
                Dim Main = StartProgram()
                ' Form_PCSetting now reads admin/sched.csv from the folder admin/. The schedule
                ' written next replaces the empty one that ChooseAdminSchedule made.
                ChooseAdminSchedule(Main)
                WriteSchedule("admin/sched.csv", "", Cues(600, 2))
                Link(Main, 1)
                ' With the other-folder option, linking copies the admin file over the local
                ' schedule before it reads it.
                Assert.Equal(File.ReadAllLines("admin/sched.csv"), File.ReadAllLines(Schedule))
                Assert.Equal("試験開始", Main.TimeProg_NameNow.Text)
                ' The update marker goes into the admin folder as well.
                Assert.True(File.Exists("admin/update 1"))
                ' DayLog uses backslashes, which are not separators under Mono. The Replace lets
                ' GetFileName find the log's own name, which must also appear under admin/.
                Assert.True(File.Exists("admin/" & Path.GetFileName(DayLog(1).Replace("\", "/"))))
            End Sub)
    End Sub

    <Fact>
    Public Sub MissingScheduleResetsLinkWithMessage()
        InNewFolder(
            Sub()
                Dim Main = StartProgram()
                ' The new folder has no schedule file, so linking fails. Answering clicks OK on
                ' the single box this shows.
                Dim Shown = Answering(DialogResult.OK, Sub() Link(Main, 1))
                Assert.StartsWith("管理コンピューターに接続できません", Shown.Single())
                ' After the failure, the button and the terminal choice go back to their unlinked
                ' state.
                Assert.Equal("リンク開始", Main.Cmd_Link.Text)
                Assert.True(Main.PC_ID.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub LinkStopClearsListAndClosingIsRefusedWhileLinked()
        InNewFolder(
            Sub()
                Dim Main = StartProgram()
                WriteSchedule(Schedule, "", Cues(600, 1))
                Link(Main, 1)
                ' Closing the window and pressing 終了 are each refused while linked, with the same
                ' message, and the form is not disposed.
                Dim Shown = Answering(DialogResult.OK,
                                      Sub()
                                          Main.Close()
                                          Main.Cmd_End.PerformClick()
                                      End Sub)
                Assert.Equal({"リンクを停止しなければ、終了できません", "リンクを停止しなければ、終了できません"}, Shown)
                Assert.False(Main.IsDisposed)
                ' The button reads リンク停止 here, so this press ends the link.
                Main.Cmd_Link.PerformClick()
                Assert.Equal("リンク開始", Main.Cmd_Link.Text)
                Assert.Equal("", Main.TimeProg_Time(1).Text)
                ' Once unlinked, the broadcast switch is disabled again.
                Assert.False(Main.Com_OnOff.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub ForcedLinkKeepsTheLastScheduleWhenTheAdminFileCannotBeOpened()
        InNewFolder(
            Sub()
                Dim Main = StartProgram()
                ChooseAdminSchedule(Main)
                WriteSchedule("admin/sched.csv", "", Cues(600, 1))
                Link(Main, 1)
                Main.Com_OnOff.PerformClick()
                ' Keep the schedule as loaded, then delete its admin source before forcing a new
                ' link.
                Dim Loaded As String() = File.ReadAllLines(Schedule)
                File.Delete("admin/sched.csv")
                Main.Cmd_Link.PerformClick()
                ' The local copy is left unchanged, so cue 1 is still the next one shown.
                Assert.Equal(Loaded, File.ReadAllLines(Schedule))
                Assert.Equal("課題読み開始", Main.TimeProg_NameNow.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub BroadcastStartsAndStops()
        InNewFolder(
            Sub()
                Dim Main = StartProgram()
                WriteSchedule(Schedule, "", Cues(600, 1))
                Link(Main, 1)
                ' Starting the broadcast turns the link button into 強制リンク and shows the running
                ' marker.
                Main.Com_OnOff.PerformClick()
                Assert.Equal("強制リンク", Main.Cmd_Link.Text)
                Assert.Equal("放送停止", Main.Com_OnOff.Text)
                Assert.True(Main.Com_Runnig(0).Visible)
                ' Stopping asks for confirmation. Yes brings the button back to リンク停止 and hides
                ' the marker.
                Dim Shown = Answering(DialogResult.Yes, Sub() Main.Com_OnOff.PerformClick())
                Assert.Equal({"放送を停止しますか？"}, Shown)
                Assert.Equal("リンク停止", Main.Cmd_Link.Text)
                Assert.False(Main.Com_Runnig(0).Visible)
            End Sub)
    End Sub

End Class
