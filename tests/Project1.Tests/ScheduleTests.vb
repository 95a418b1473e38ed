''' <summary>The next cue, its countdown and sound, and the whole-schedule window.</summary>
Public Class ScheduleTests

    <Fact>
    Public Sub NextCueBeforeBetweenAndAfterTheCues()
        InNewFolder(
            Sub()
                Dim Main = StartProgram()
                ' Two cues lie 10 and 20 minutes ahead. The first one is next, and CurrProg(1)
                ' marks it.
                WriteSchedule(Schedule, "", Cues(600, 1, 1200, 2))
                Link(Main, 1)
                Assert.Equal("課題読み開始", Main.TimeProg_NameNow.Text)
                Assert.True(Main.CurrProg(1).Visible)

                ' Unlink before writing a new schedule, since the schedule is read when linking.
                Main.Cmd_Link.PerformClick()
                ' Two cues lie in the past and two in the future. Row 3, 10 minutes ahead, is the
                ' next cue.
                Dim Rows As String() = Cues(-1200, 1, -600, 2, 600, 3, 1200, 4)
                WriteSchedule(Schedule, "", Rows)
                Link(Main, 1)
                Assert.Equal(CStr(CDate(TimeOf(Rows(2)))), Main.TimeProg_TimeNow.Text)
                Assert.Equal("終了1分前", Main.TimeProg_NameNow.Text)
                ' Only the marker on the row of the next cue shows.
                Assert.Equal({False, False, True, False}, {1, 2, 3, 4}.Select(Function(Row) Main.CurrProg(Row).Visible))

                Main.Cmd_Link.PerformClick()
                ' When every cue is past, the name reads 全ての放送が終了 and the time is blank.
                WriteSchedule(Schedule, "", Cues(-1200, 1, -600, 2))
                Link(Main, 1)
                Assert.Equal("全ての放送が終了", Main.TimeProg_NameNow.Text)
                Assert.Equal("", Main.TimeProg_TimeNow.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub NextCuePastTheFifteenthShowsItsPage()
        InNewFolder(
            Sub()
                Dim Main = StartProgram()
                '16 cues gone, the 17th to the 20th to come
                Dim Rows As String() = Cues(Enumerable.Range(1, 20).SelectMany(Function(N) {(N - 17) * 60 + 30, N}).ToArray())
                ' Cue N lies at (N − 17) × 60 + 30 seconds. That puts cue 16 at −30, so it is
                ' gone, and cue 17 at +30, so it is next.
                WriteSchedule(Schedule, "", Rows)
                Link(Main, 1)
                Assert.Equal("放送17", Main.TimeProg_NameNow.Text)
                ' The list starts at cue 16 in slot 1, so cue 17 sits in slot 2 and cue 20 in slot
                ' 5, leaving slot 6 empty.
                Assert.Equal(CStr(CDate(TimeOf(Rows(15)))), Main.TimeProg_Time(1).Text)
                Assert.Equal("放送20", Main.TimeProg_Name(5).Text)
                Assert.Equal("", Main.TimeProg_Time(6).Text)
                Assert.True(Main.CurrProg(2).Visible)
                Assert.False(Main.CurrProg(1).Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub DueCuePlaysLogsAndMovesOn()
        InNewFolder(
            Sub()
                Dim Main = StartProgram()
                ' Due lies 4 seconds ahead. The broadcast must be on for it to play.
                Dim Due As String = At(4)
                WriteSchedule(Schedule, "", "1," & Due & ",1,,", "2," & At(600) & ",2,,")
                Link(Main, 1)
                Main.Com_OnOff.PerformClick()
                'the screen saver stopper ticks too, with its Sleep call
                Main.Timer4.Interval = 300
                ' Pump up to 15 seconds until cue 1 has played and cue 2 (試験開始) has become the
                ' next cue.
                PumpUntil(Function() Main.TimeProg_NameNow.Text = "試験開始", 15)
                Assert.Equal("試験開始", Main.TimeProg_NameNow.Text)
                ' The last log line holds the time, the number and the name of the cue that
                ' played.
                Assert.Equal("3, " & CStr(CDate(Due)) & ", 1, 課題読み開始", File.ReadAllLines(DayLog(1)).Last())
                ' Label3 shows the sound file played for cue 1.
                Assert.Equal("01.wav", Main.Label3.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub LogCopyFailingAfterACueSkipsNoCue()
        InNewFolder(
            Sub()
                Dim Main = StartProgram()
                'the schedule stays readable; the admin folder, where each log is copied, goes away
                ChooseAdminSchedule(Main, "sched.csv")
                ' Cues lie 3 and 5 seconds ahead, with a third 10 minutes out so that the list
                ' does not run out.
                Dim Rows As String() = Cues(3, 1, 5, 2, 600, 3)
                WriteSchedule("sched.csv", "", Rows)
                Link(Main, 1)
                Main.Com_OnOff.PerformClick()
                ' The admin folder goes away after the broadcast starts. The second cue must still
                ' be logged.
                Directory.Delete("admin", True)
                Dim Second As String = "4, " & CStr(CDate(TimeOf(Rows(1)))) & ", 2, 試験開始"
                ' Read the log on each check until the line for cue 2 appears, or 15 seconds pass.
                PumpUntil(Function() File.ReadAllLines(DayLog(1)).Contains(Second), 15)
                Assert.Contains(Second, File.ReadAllLines(DayLog(1)))
            End Sub)
    End Sub

    <Fact>
    Public Sub WholeScheduleWindowPagesToTheLastCue()
        InNewFolder(
            Sub()
                Dim Main = StartProgram()
                ' There are 25 cues, from 11 to 35 minutes ahead, which is more than one page of
                ' 20.
                Dim Rows As String() = Cues(Enumerable.Range(1, 25).SelectMany(Function(N) {600 + N * 60, N}).ToArray())
                WriteSchedule(Schedule, "", Rows)
                Link(Main, 1)
                Main.Cmd_ProgAll.PerformClick()
                Dim Whole = Program.Form_ProgAll
                Assert.True(Whole.Visible)
                ' The first page shows rows 1 to 20, with cue 1 in slot 1 and cue 20 in slot 20.
                Assert.Equal(CStr(CDate(TimeOf(Rows(0)))), Whole.TimeProg_Time(1).Text)
                Assert.Equal("放送20", Whole.TimeProg_Name(20).Text)
                ' Maximum − LargeChange + 1 is the highest value a user can scroll to.
                Whole.VScroll1.Value = Whole.VScroll1.Maximum - Whole.VScroll1.LargeChange + 1
                ' Cmd_VScroll now reads 6, so rows 6 to 25 are shown, and slot 20 holds 6 + 19 =
                ' 25.
                Assert.Equal(6S, Main.Cmd_VScroll())
                Assert.Equal("放送25", Whole.TimeProg_Name(20).Text)
                Assert.Equal(CStr(CDate(TimeOf(Rows(24)))), Whole.TimeProg_Time(20).Text)
                ' Closing hides the window.
                Whole.Cmd_Close.PerformClick()
                Assert.False(Whole.Visible)
            End Sub)
    End Sub

End Class
