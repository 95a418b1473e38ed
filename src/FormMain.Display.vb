' Drives the main form's schedule display, its link polling and its shutdown and restart paths.
' Timer2 checks the configured link file and hands a newly published file for this PC to
' OpenLinkFile, switching to a large warning when the link file disappears. NextData fills a
' 15-row page around the next program after the adjusted clock, and Cmd_ProgAll_Click with
' Cmd_VScroll pages the full list 20 rows at a time; both use NameChange to turn program numbers
' into display names. Closing, End and Restart all refuse while the link button shows anything but
' its idle caption, and they save settings before the process ends.
#Region "Option & Imports"
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Imports System.Drawing.Bitmap
Imports System.Convert
Imports System.io
Imports Microsoft.Win32
#End Region

Partial Friend Class FormMain
    Inherits System.Windows.Forms.Form

#Region " 変数定義"
#End Region

    Private Sub Timer2_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer2.Tick

        ' Any runtime error in the tick, including a failed file check, lands in the warning
        ' handler, which logs the current ErrorCode.
        On Error GoTo Jump
        ErrorCode = "Updateファイルの確認失敗"
        '[Comm]をスタートしていれば何もしない
        If Form_PCSetting.Op_ContFile(0).Checked = True Then
            Exit Sub
        End If
        ' A missing file at the configured path is treated as a lost link. It falls into the Jump
        ' handler below, once: after that ConnectOK is False and the tick exits at the next check.
        If ConnectOK = True AndAlso My.Computer.FileSystem.FileExists(Form_PCSetting.Text_FileName.Text) = False Then
            GoTo Jump
        End If

        ' The tick continues only while the link is alive, no sound is playing and the link button
        ' shows the idle caption; the empty ElseIf is the only path that gets past this block.
        If ConnectOK = False OrElse OnSound = True Then
            Exit Sub
        ElseIf Cmd_Link.Text <> "リンク開始" Then

        Else
            Exit Sub
        End If

        ConnectOK = True
        Text_Memo.Text = ""
        '新しいファイルが発行されたならば、ダウンロード処理を開始
        If My.Computer.FileSystem.FileExists(NewFileName) = True Then

            ' A file named NewFileName plus Str of this PC's index + 1 blocks reopening. Str adds
            ' a leading space, so index 2 checks NewFileName & " 3".
            If My.Computer.FileSystem.FileExists(NewFileName + Str(PC_ID.SelectedIndex + 1)) = True Then
                Exit Sub
            End If

            OpenLinkFile(False)

        End If

        Exit Sub

Jump:
        ' The current memo text goes into OriginalMessage before it is replaced by the enlarged
        ' blue warning.
        OriginalMessage = Text_Memo.Text
        Text_Memo.Font = VB6.FontChangeSize(Text_Memo.Font, 26)
        Text_Memo.ForeColor = System.Drawing.Color.Blue
        Text_Memo.Text = "管理PCとの通信途絶。至急、管理者に連絡！"
        ConnectOK = False
        Error_Log(ErrorCode)

    End Sub


    ''' <summary>
    ''' While linked, the close is cancelled. Otherwise it is routed through Cmd_End_Click, whose
    ''' End stops the process before the close finishes.
    ''' </summary>
    Private Sub FormMain_FormClosing(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        Dim Msg As Object

        If Cmd_Link.Text <> "リンク開始" Then
            eventArgs.Cancel = True
            'リンクを停止しなければ、終了できません。
            Msg = MsgBox("リンクを停止しなければ、終了できません", MsgBoxStyle.OkOnly, "注目！！！")
            Exit Sub
        End If

        Cmd_End_Click(Cmd_End, New System.EventArgs())

    End Sub


    Private Sub Cmd_End_Click(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles Cmd_End.Click
        ' Linkが言っているならば、End出来ない
        If Cmd_Link.Text <> "リンク開始" Then
            temp = MsgBox("リンクを停止しなければ、終了できません", MsgBoxStyle.OkOnly, "注目！！！")
            Exit Sub
        End If

        ' End terminates at once, so settings must be saved before it.
        SaveSetting()
        End

    End Sub

    Private Sub Timer6_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer6.Tick

    End Sub

    ''' <summary>
    ''' Searches FileIndex rows 1 to 45, comparing column 1 with the number as text, and returns
    ''' column 5 of the first match. Without a match it returns the error caption, so a number of 12
    ''' needs a row whose column 1 is "12".
    ''' </summary>
    Public Function NameChange(ByRef ProgNumber As Integer) As String

        Dim X As Integer
        ErrorCode = "表示名変換エラー"
        For X = 1 To 45
            '見つかったならば
            If FileIndex(X, 1) = CStr(ProgNumber) Then
                NameChange = FileIndex(X, 5)
                Exit Function
            End If
        Next X

        NameChange = "＜＜ 番号の間違い ＞＞"

    End Function

    Private Sub NextData()

        Dim Row As Integer
        Dim PageTop As Integer

        '表示のクリアー
        TimeProg_NameNow.Text = ""
        TimeProg_TimeNow.Text = ""
        ' The rows and markers are cleared before the empty-schedule exit, so an empty schedule
        ' leaves a blank display.
        For Row = 1 To 15
            TimeProg_Time(Row).Text = ""
            TimeProg_Name(Row).Text = ""
        Next Row
        For Row = 1 To 14
            CurrProg(Row).Visible = False
        Next Row
        If ProgNum = 0 Then
            Exit Sub
        End If

        '次のプログラム（現在時刻より後の最初のプログラム）
        NextProg = 0
        For Row = 1 To ProgNum
            ' The comparison is strict, so a program timed exactly at the shifted clock (TimeOfDay
            ' plus TimeAdj hours) counts as already started.
            If CurrentProgram_Time(Row) > DateAdd("h", TimeAdj, TimeOfDay) Then
                NextProg = Row
                Exit For
            End If
        Next Row

        If NextProg = 0 Then
            TimeProg_NameNow.Text = "全ての放送が終了"
            ' When every program has passed, the last page is shown. With ProgNum 32, PageTop =
            ' (31 \ 15) * 15 = 30, so rows 31 and 32 appear.
            PageTop = ((ProgNum - 1) \ 15) * 15
        Else
            ' Slot 0 holds a copy of the next program for other code that reads index 0.
            CurrentProgram_Time(0) = CurrentProgram_Time(NextProg)
            CurrentProgram_Name(0) = CurrentProgram_Name(NextProg)
            CurrentProgram_LineNum(0) = CurrentProgram_LineNum(NextProg)
            TimeProg_TimeNow.Text = CurrentProgram_Time(0)
            TimeProg_NameNow.Text = NameChange(CurrentProgram_Name(0))
            ' With NextProg 17, PageTop is 15, rows 16 to 30 are listed and the marker lands on
            ' Row 2.
            PageTop = ((NextProg - 1) \ 15) * 15
        End If

        '放送予定（次のプログラムを含む15件）
        For Row = 1 To 15
            If PageTop + Row <= ProgNum Then
                TimeProg_Time(Row).Text = CurrentProgram_Time(PageTop + Row)
                TimeProg_Name(Row).Text = NameChange(CurrentProgram_Name(PageTop + Row))
            End If
            ' Only 14 markers exist, so a next program in a page's 15th row gets no marker.
            If Row <= 14 Then
                CurrProg(Row).Visible = (PageTop + Row = NextProg)
            End If
        Next Row

    End Sub

    Private Sub Cmd_ProgAll_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Cmd_ProgAll.Click

        '全ての放送予定表示（最後の20件まで送れるようにする）
        Form_ProgAll.VScroll1.Value = 1
        ' The top reachable value of a scrollbar is Maximum - LargeChange + 1, so this lets the
        ' top reach ProgNum - 19. With ProgNum 50 and LargeChange 5, Maximum is 35, the top is 31
        ' and rows 31 to 50 fill the page. Under 20 programs the top stays at 1.
        Form_ProgAll.VScroll1.Maximum = Math.Max(ProgNum - 19, 1) + Form_ProgAll.VScroll1.LargeChange - 1
        Cmd_VScroll()
        Form_ProgAll.Visible = True
        Form_ProgAll.Activate()

    End Sub

    ''' <summary>
    ''' Fills 20 rows from the scrollbar value, blanks rows past ProgNum and returns the top index.
    ''' With top 31 and ProgNum 50, row 20 shows program 50.
    ''' </summary>
    Public Function Cmd_VScroll() As Short

        Dim Row As Integer
        Dim ProgTop As Short = Form_ProgAll.VScroll1.Value

        For Row = 1 To 20
            If ProgTop + Row - 1 <= ProgNum Then
                Form_ProgAll.TimeProg_Time(Row).Text = CurrentProgram_Time(ProgTop + Row - 1)
                Form_ProgAll.TimeProg_Name(Row).Text = NameChange(CurrentProgram_Name(ProgTop + Row - 1))
            Else
                Form_ProgAll.TimeProg_Time(Row).Text = ""
                Form_ProgAll.TimeProg_Name(Row).Text = ""
            End If
        Next Row
        Cmd_VScroll = ProgTop

    End Function


    Private Sub Label7_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label7.DoubleClick

        Dim Index As Integer = Label7.GetIndex(eventSender)
        ' The About form opens only for element 5 of Label7 and only while the link is idle.
        If Cmd_Link.Text = "リンク開始" And Index = 5 Then
            frmAbout.Visible = True
            frmAbout.Activate()
            Exit Sub
        End If
    End Sub

    Private Sub Label_Version_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label_Version.DoubleClick

    End Sub


    Private Sub Timer3_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer3.Tick

    End Sub

    Private Sub Cmd_Restart_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Cmd_Restart.DoubleClick

        Dim StartTime As Object

        Dim ShellName As String
        ShellName = ""

        temp = MsgBox("新しいプログラムを管理PCから取り込み、" & vbLf & vbCr & vbLf & vbCr & "本プログラムを再起動しますか？", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "重要！")
        If temp = MsgBoxResult.Yes Then
            ' The folder text is joined without a separator, so it must already end with one.
            ShellName = Form_PCSetting.Text_FileFolder.Text & "設定\OSCE時間管理プログラム（端末用）.exe"

            '[Stop]この操作には、[Data Write]で条件を満たしていなければならない
            '[Stop]の動作を満たすように、初期化
            '再起動の前にする
            SaveSetting()
        Else
            Exit Sub
        End If


        ' 更新 プログラムを使う
        FileOpen(1, "c:\OSCE\設定\File Renew.ini", OpenMode.Output)
        ' The updater file holds four lines: a header, the program to replace, a header and the
        ' new program's path.
        PrintLine(1, "＜更新するプログラム＞")
        PrintLine(1, "c:\OSCE\OSCE時間管理プログラム（端末用）.exe")
        PrintLine(1, "＜新しいプログラム＞")
        PrintLine(1, ShellName)
        FileClose(1)
        StartTime = Timer
        ' Timer counts seconds since midnight, so this waits about 2 seconds while still handling
        ' window messages (less across midnight, where Timer starts again from 0).
        Do While Timer < StartTime + 2 And Timer >= StartTime
            System.Windows.Forms.Application.DoEvents()
        Loop
        ' Shell does not wait, so End runs while the updater is still starting.
        dumy = Shell("c:\OSCE\設定\Update Program.exe", AppWinStyle.MinimizedNoFocus, False)
        End

    End Sub

    Private Sub ホームページへToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ホームページへToolStripMenuItem.Click

        'Timerを停止
        Timer4.Enabled = False

        'HPを表示する
        System.Diagnostics.Process.Start("http://www.author-site.example/program.html")

    End Sub

    Private Sub ユーザー登録ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ユーザー登録ToolStripMenuItem.Click

        'Timerを停止
        Timer4.Enabled = False

        Form_User.Visible = True
        Form_User.Focus()
    End Sub

    Private Sub 利用期限の更新ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 利用期限の更新ToolStripMenuItem.Click

        'Timerを停止
        Timer4.Enabled = False

        frmAbout.Visible = True
        frmAbout.Focus()

    End Sub

    Private Sub バージョン情報ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles バージョン情報ToolStripMenuItem.Click

        'Timerを停止
        Timer4.Enabled = False

        frmAbout.Visible = True
        frmAbout.Focus()
    End Sub

    Private Sub 本プログラムについてToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 本プログラムについてToolStripMenuItem.Click

        'Timerを停止
        Timer4.Enabled = False

        frmAbout.Visible = True
        frmAbout.Focus()

    End Sub

    ''' <summary>
    ''' The Load handler and the other empty handlers are wired to their events but do nothing.
    ''' </summary>
    Private Sub FormMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub _Label7_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Label7_5.Click

    End Sub
End Class
