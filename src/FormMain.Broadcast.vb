' Runs a timed broadcast schedule for one terminal. Timer1 compares the hour-adjusted clock with
' the cue time, shows a countdown or a not-broadcasting notice, and at the cue plays the mapped
' sound and logs it. The link and on/off buttons keep their state in their own captions, and
' Timer1 reads those captions. OpenLinkFile copies the admin schedule CSV locally, parses it into
' CurrentProgram_All and extracts this terminal's cues before calling NextData. RecLog and
' Error_Log rewrite their log files in full to append to them, then copy them to the admin folder.
Option Strict Off
Option Explicit On
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Partial Friend Class FormMain
	Inherits System.Windows.Forms.Form
	'データ全ての放送プログラム
	'時間調整
    Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick
        Dim a As Integer
        Dim CueSoundFile As String '音声ファイル名
        Dim FileNum As Integer
        ' TimeAdj is an hour offset added to the time of day, and the same adjusted time is used
        ' for every comparison below.
        Text_Time.Text = DateAdd("h", TimeAdj, TimeOfDay) '現在時刻の表示
        Label3.Text = ""
        '時刻チェック
        '未放送の表示
        If Cmd_Link.Text = "強制リンク" AndAlso Com_OnOff.Text <> "放送開始" Then '放送ONOFF
            Select Case DateAdd("h", TimeAdj, TimeOfDay)
                Case Is <= CurrentProgram_Time(ProgNum)
                    a = 0 '放送している
                Case Else
                    a = 1 '放送していない
            End Select
        Else
            a = 1
        End If
        Select Case a
            Case 1
                TimeProg_LastTime.Font = VB6.FontChangeSize(TimeProg_LastTime.Font, 50) 'フォントの変更
                TimeProg_LastTime.ForeColor = System.Drawing.Color.Red
                TimeProg_LastTime.Text = "放送していません" '時間の表示
                Label3.Text = ""
            Case Else
                TimeProg_LastTime.Font = VB6.FontChangeSize(TimeProg_LastTime.Font, 110)
                TimeProg_LastTime.ForeColor = System.Drawing.Color.Black
                ' Seconds to the cue are turned into a fraction of a day so FromOADate yields a
                ' time of day: 90 seconds gives 90/86400 ≈ 0.00104, which shows as 0:01:30.
                TimeProg_LastTime.Text = System.Date.FromOADate(DateDiff("s", DateAdd("h", TimeAdj, TimeOfDay), CurrentProgram_Time(0)) / 60 / 60 / 24) '時間の表示
                ' DateDiff returns whole seconds, so the 5 To 6.9 range matches only 5 or 6
                ' seconds before the cue.
                Select Case DateDiff("s", DateAdd("h", TimeAdj, TimeOfDay), CurrentProgram_Time(0))
                    Case 5 To 6.9
                        a = 1
                    Case Else
                        a = 0
                End Select
                Select Case a
                    Case 1
                        If Menu_ESC.Checked = True Then
                            Me.Focus()
                            System.Windows.Forms.SendKeys.Send("{PRTSC} ")
                            ' Disabling and then re-enabling Timer4 restarts its interval from
                            ' zero.
                            Timer4.Enabled = False
                            Timer4.Enabled = True
                        End If
                End Select
                ' OnSound is set only within 3 seconds either side of the cue. Outside that window
                ' AfterSound is cleared, which re-arms the sound trigger for the next cue.
                Select Case DateDiff("s", DateAdd("h", TimeAdj, TimeOfDay), CurrentProgram_Time(0))
                    Case -3 To 3
                        a = 1
                    Case Else
                        a = 0
                End Select
                Select Case a
                    Case 1
                        OnSound = True
                    Case Else
                        OnSound = False
                        AfterSound = False
                End Select
                '音スタート
                If CDate(Text_Time.Text) >= CurrentProgram_Time(0) AndAlso TimeProg_NameNow.Text <> "全ての放送が終了" AndAlso Com_OnOff.Text = "放送停止" AndAlso AfterSound = False Then '放送OFF
                    TimeProg_LastTime.Text = "0:00:00"
                    Label3.Text = ""
                    AfterSound = True
                    ' FileIndex rows 1 to 33 are searched for the one whose column 1 matches the
                    ' program number. If none matches, FileNum stays 0 and row 0 is used.
                    For i = 1 To 33
                        If CDbl(FileIndex(i, 1)) = CurrentProgram_Name(0) Then
                            FileNum = i
                            Exit For
                        End If
                    Next i
                    CueSoundFile = "c:\OSCE\" & FileIndex(FileNum, 4) & "\" & FileIndex(FileNum, 2)
                    ' SND_ASYNC makes the call return at once, so the timer keeps ticking while
                    ' the sound plays.
                    a = PlaySound(CueSoundFile, 0, SND_ASYNC)
                    Label3.Text = FileIndex(FileNum, 2)
                    ' RecLog(True) writes the cue line and then advances the schedule through
                    ' NextData.
                    RecLog(True)
                End If
        End Select
    End Sub
    Private Sub Cmd_Link_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Cmd_Link.Click
        Form_ProgAll.Visible = False
        '放送部門選択
        If Cmd_Link.Text = "リンク開始" And PC_ID.SelectedIndex <> -1 Then
            Cmd_Link.Text = "リンク停止"
            Com_OnOff.Enabled = True
            PC_ID.Enabled = False
            Cmd_ProgAll.Enabled = True
            ' NewFileName is the admin folder plus "update"; the terminal number is appended when
            ' the marker and error files are written.
            NewFileName = Form_PCSetting.Text_FileFolder.Text & "update"
            OpenLinkFile(True)
            RecLog(False)
            Exit Sub
        End If
        If Cmd_Link.Text = "リンク停止" Then
            Cmd_Link.Text = "リンク開始"
            Com_OnOff.Enabled = False
            PC_ID.Enabled = True
            Cmd_ProgAll.Enabled = False
            ' Stopping the link clears the 15 displayed schedule rows.
            For i = 1 To 15
                TimeProg_Time(i).Text = ""
                TimeProg_Name(i).Text = ""
            Next i
            TimeProg_LastTime.Text = ""
            Exit Sub
        End If
        If Cmd_Link.Text = "強制リンク" Then
            ' A forced link reloads without a message box: errors go to the memo box and the error
            ' log instead.
            OpenLinkFile(False)
            Exit Sub
        End If
    End Sub
    Private Sub Com_OnOff_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Com_OnOff.Click
        If Cmd_Link.Text = "リンク開始" Then
            temp = MsgBox("リンクを開始しなければ、放送できません", MsgBoxStyle.OkOnly, "注目！！！")
            Exit Sub
        End If
        If Com_OnOff.Text = "放送開始" Then
            Com_OnOff.Text = "放送停止"
            ' Setting the link caption to "強制リンク" is what lets Timer1 start counting down, and it
            ' turns the link button into a reload.
            Cmd_Link.Text = "強制リンク"
            Me.BackColor = System.Drawing.ColorTranslator.FromOle(&HC0C0FF)
            Com_Runnig.Item(0).Visible = True
            NextData()
            Exit Sub
        End If
        ' DefaultButton2 makes No the default, so pressing Enter does not stop broadcasting.
        temp = MsgBox("放送を停止しますか？", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "注目！！！")
        If temp = MsgBoxResult.No Then
            Exit Sub
        End If
        Com_OnOff.Text = "放送開始"
        Cmd_Link.Text = "リンク停止"
        Com_Runnig.Item(0).Visible = False
        Me.BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Exit Sub
    End Sub
    Private Sub OpenLinkFile(ByRef Show_LinkError As Boolean)
        On Error GoTo ErrorINCsv
        ' ErrorCode is set before each stage, so the handler reports the stage that failed.
        ErrorCode = "放送プログラムファイルを開けない"
        ConnectOK = True
        ContFileName = Form_PCSetting.Text_FileName.Text
        '連続データファイルをコピー
        If Form_PCSetting.Op_ContFile(1).Checked = True And ConnectOK = True Then
            ' The copy is skipped when the configured file is already the local copy, since a file
            ' cannot be copied onto itself.
            If ContFileName <> "c:\OSCE\OSCE放送スケジュール.csv" Then
                FileOpen(1, ContFileName, OpenMode.Input, OpenAccess.Default, OpenShare.Default, -1)
                ' Only when the admin file opened (number 1 is taken) is the local copy rewritten;
                ' otherwise the last copy is read again below.
                If FreeFile() > 1 Then
                    FileOpen(2, "c:\OSCE\OSCE放送スケジュール.csv", OpenMode.Output, OpenAccess.Default, OpenShare.Default, -1)
                    For i = 1 To 100000
                        If EOF(1) = True Then
                            Exit For
                        End If
                        dumy = LineInput(1)
                        PrintLine(2, dumy)
                    Next i
                End If
                FileClose()
            End If
        End If
        '放送スケジュールファイルのクリアー
        For i = 0 To 1000
            For j = 0 To 20
                CurrentProgram_All(i, j) = ""
            Next j
        Next i
        ErrorCode = "放送プログラムファイルを開けない"
        FileOpen(1, "c:\OSCE\OSCE放送スケジュール.csv", OpenMode.Input, OpenAccess.Default, OpenShare.Default, -1)
        ' The first line is a title and is skipped, so row 0 holds the first data line.
        dumy = LineInput(1) '題名の取り込み
        ErrorCode = "放送プログラムファイルの中身に異常"
        '放送スケジュールの読み込み
        For i = 0 To 1000
            If EOF(1) = True Then
                Exit For
            End If
            dumy = LineInput(1)
            Dim temp As String
            temp = ""
            Dim ii As Short
            '数的条件の配列化
            ii = 0
            ' Fields are split on every comma with no quote handling. For "a,b,c", columns 0 and 1
            ' get a and b at the commas, and c is stored when j reaches the last character. An
            ' empty line leaves its row empty.
            For j = 1 To Len(dumy)
                If "," <> Mid(dumy, j, 1) Then
                    temp = temp & Mid(dumy, j, 1)
                Else
                    If "," = Mid(dumy, j, 1) Then
                        CurrentProgram_All(i, ii) = temp
                        ii = ii + 1
                        temp = ""
                    End If
                End If
                If j = Len(dumy) Then
                    CurrentProgram_All(i, ii) = temp
                End If
            Next j
        Next i
        FileClose()
        '管理者のメモ
        ErrorCode = "管理者からメッセージに異常"
        ' The memo is column 0 of the first data row. Empty or a bare pair of quotes shows the
        ' grey placeholder; otherwise the first and last characters are stripped, so "Hello" in
        ' quotes shows Hello.
        If CurrentProgram_All(0, 0) = """""" Or CurrentProgram_All(0, 0) = "" Then
            Text_Memo.BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
            Text_Memo.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC0C0C0)
            Text_Memo.Font = VB6.FontChangeSize(Text_Memo.Font, 18)
            Text_Memo.Text = "管理者からメッセージがある場合は、ここに表示されます"
        Else
            Text_Memo.BackColor = System.Drawing.Color.FromArgb(255, 255, 0)
            Text_Memo.ForeColor = System.Drawing.Color.Black
            Text_Memo.Font = VB6.FontChangeSize(Text_Memo.Font, 48)
            Text_Memo.Text = Mid(CurrentProgram_All(0, 0), 2, Len(CurrentProgram_All(0, 0)) - 2)
        End If
        '放送スケジュールファイルのクリアー
        For i = 1 To 1000
            ' Only entries 1 to 1000 are reset, and entry 0 is left as it was.
            CurrentProgram_Time(i) = "00:00:00"
            CurrentProgram_Name(i) = 0
            CurrentProgram_LineNum(i) = 0
        Next i
        ProgNum = 0 '現在のプログラム数をクリアー
        ErrorCode = "端末IDデータのみの抽出にエラー"
        ' Terminal k = SelectedIndex+1 uses time column 2k-1 and program column 2k; SelectedIndex
        ' 2 reads columns 5 and 6. Rows with no time, "00:00:00", an empty program or program 0
        ' are skipped.
        For i = 1 To 1000
            If CurrentProgram_All(i, (PC_ID.SelectedIndex + 1) * 2 - 1) <> "00:00:00" And CurrentProgram_All(i, (PC_ID.SelectedIndex + 1) * 2 - 1) <> "" And CurrentProgram_All(i, (PC_ID.SelectedIndex + 1) * 2) <> "" And CurrentProgram_All(i, (PC_ID.SelectedIndex + 1) * 2) <> "0" Then
                ProgNum = ProgNum + 1
                CurrentProgram_LineNum(ProgNum) = i + 2
                CurrentProgram_Time(ProgNum) = CurrentProgram_All(i, (PC_ID.SelectedIndex + 1) * 2 - 1)
                CurrentProgram_Name(ProgNum) = CShort(CurrentProgram_All(i, (PC_ID.SelectedIndex + 1) * 2))
            End If
        Next i
        ErrorCode = "Updateファイルの書き出し失敗"
        Label2.Item(6).Text = DateAdd("h", TimeAdj, Now)
        FileClose()
        ' Str puts a leading space before a positive number, so terminal 1 writes an empty file
        ' named "update 1" in the admin folder.
        FileOpen(1, NewFileName & Str(PC_ID.SelectedIndex + 1), OpenMode.Output, OpenAccess.Default, OpenShare.Default, -1)
        FileClose()
        RecLog(False)
        NextData()
        Exit Sub
ErrorINCsv:
        ' With Show_LinkError the handler ends the method after resetting the caption. Otherwise
        ' Resume Next continues with the following statement, so later stages still run.
        If Show_LinkError = True Then
            temp = MsgBox("管理コンピューターに接続できません！！" & vbLf & vbCr & vbLf & vbCr & "管理コンピューターの設定を確認してください。", MsgBoxStyle.Critical, "問題発生")
            Cmd_Link.Text = "リンク開始"
            PC_ID.Enabled = True
        Else
            Text_Memo.Font = VB6.FontChangeSize(Text_Memo.Font, 20)
            Text_Memo.ForeColor = System.Drawing.Color.Blue
            Text_Memo.Text = ErrorCode
            Error_Log(ErrorCode) 'エラーリプログ
            Resume Next
        End If
    End Sub
    Private Sub RecLog(ByRef AfterAudio As Boolean)
        Dim FileNameLog As String
        Dim OldFile As String
        Dim NowTime
        Dim NextDone As Boolean
        On Error GoTo ErrorExit
        ErrorCode = "Logファイルの書き出し失敗" 'Logファイルの書き出しにエラー
        Text_Time.Text = DateAdd("h", TimeAdj, TimeOfDay) '現在時刻の表示
        ' The log is named per day and terminal, for example "0315-log 2.log" for terminal 2,
        ' including the space that Str adds.
        FileNameLog = "c:\OSCE\" & VB6.Format(Today, "mmdd") & "-log" & Str(PC_ID.SelectedIndex + 1) & ".log"
        If My.Computer.FileSystem.FileExists(FileNameLog) = False Then
            FileOpen(2, FileNameLog, OpenMode.Output, OpenAccess.Default, OpenShare.Default, -1)
            FileClose(2)
        End If
        FileClose()
        '前回の内容を加える
        FileCopy(FileNameLog, FileNameLog & "-Old")
        FileClose()
        FileOpen(1, FileNameLog & "-Old", OpenMode.Input, OpenAccess.Default, OpenShare.Default, -1)
        FileOpen(2, FileNameLog, OpenMode.Output, OpenAccess.Default, OpenShare.Default, -1)
        For i = 1 To 60000
            If EOF(1) = True Then
                Exit For
            End If
            dumy = LineInput(1)
            PrintLine(2, dumy)
        Next i
        '実行ログの書き出し
        If AfterAudio = True Then
            PrintLine(2, CurrentProgram_LineNum(0) & ", " & CurrentProgram_Time(0) & ", " & CurrentProgram_Name(0) & ", " & NameChange(CurrentProgram_Name(0)))
            NowTime = Timer
            ' The one-second wait also stops if Timer drops below its start value, as it does when
            ' Timer resets to zero at midnight, so the loop cannot hang.
            Do While Timer < NowTime + 1 And Timer >= NowTime
                System.Windows.Forms.Application.DoEvents()
            Loop
            Text_Time.Text = DateAdd("h", TimeAdj, TimeOfDay) '現在時刻の表示
            NextData()
            ' NextDone records that NextData has already run, so the error handler does not call
            ' it a second time.
            NextDone = True
        Else
            dumy = ""
            If Text_Memo.Text <> "管理者からメッセージがある場合は、ここに表示されます" Then
                dumy = Text_Memo.Text
            End If
            PrintLine(2, "")
            ' The memo is logged only when it holds a real admin message, not the placeholder.
            PrintLine(2, ",放送スケジュールを読み込みました。" & DateString & " " & TimeString & " , 管理者からのメッセージ：" + dumy)
        End If
        FileClose()
        Kill(FileNameLog & "-Old")
        '最新ログを舎管理PCに送る
        OldFile = ""
        ' The finished log is copied to the admin folder under the same name.
        If Form_PCSetting.Op_ContFile(1).Checked = True And ConnectOK = True Then
            OldFile = Form_PCSetting.Text_FileFolder.Text & VB6.Format(Today, "mmdd") & "-log" & Str(PC_ID.SelectedIndex + 1) & ".log"
            FileCopy(FileNameLog, OldFile)
        End If
        Exit Sub
' NextData runs on failure as well, so a log error does not stop the schedule from advancing;
' not twice, though, when it ran before the failure: the second call would skip the next cue.
ErrorExit:
        NowTime = Timer
        Do While Timer < NowTime + 1 And Timer >= NowTime
            System.Windows.Forms.Application.DoEvents()
            Text_Time.Text = DateAdd("h", TimeAdj, TimeOfDay) '現在時刻の表示
        Loop
        Error_Log(ErrorCode) 'エラーリプログ
        If Not NextDone Then NextData()
    End Sub
    Private Sub Error_Log(ByRef ErrorCode As Object)
        Dim Open_Error(1000) As String
        Dim ErrorMax As Short
        ' File 1 is closed first because the caller may fail while it still holds file 1 open.
        FileClose(1)
        ErrorMax = 0
        ' Any failure jumps to the end, so an error while logging an error is dropped rather than
        ' raised.
        On Error GoTo ErrorContinue
        If My.Computer.FileSystem.FileExists("c:\OSCE\update" & Str(PC_ID.SelectedIndex + 1) & "-Error.log") = True Then
            FileOpen(1, "c:\OSCE\update" & Str(PC_ID.SelectedIndex + 1) & "-Error.log", OpenMode.Input, OpenAccess.Default, OpenShare.Default, -1)
            ' At most 1000 earlier lines are kept; any beyond that are lost when the file is
            ' rewritten.
            For i = 1 To 1000
                If EOF(1) = True Then
                    Exit For
                End If
                Open_Error(i) = LineInput(1)
                ErrorMax = ErrorMax + 1
            Next i
            FileClose(1)
        End If
        FileOpen(1, "c:\OSCE\update" & Str(PC_ID.SelectedIndex + 1) & "-Error.log", OpenMode.Output, OpenAccess.Default, OpenShare.Default, -1)
        For i = 1 To ErrorMax
            PrintLine(1, Open_Error(i))
        Next i
        ' Each entry is the adjusted time, the stage message and a blank separator line.
        PrintLine(1, DateAdd("h", TimeAdj, TimeOfDay))
        PrintLine(1, ErrorCode)
        PrintLine(1, "")
        FileClose(1)
        '管理PCに送る
        If Form_PCSetting.Op_ContFile(1).Checked = True And ConnectOK = True Then
            ' The error log is copied next to the update marker in the admin folder.
            FileCopy("c:\OSCE\update" & Str(PC_ID.SelectedIndex + 1) & "-Error.log", NewFileName & Str(PC_ID.SelectedIndex + 1) & "-Error.log")
        End If
ErrorContinue:
    End Sub
End Class
