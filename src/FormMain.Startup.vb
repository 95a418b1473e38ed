#Region " インポート "

Imports System.Net
Imports Microsoft.VisualBasic.Compatibility

#End Region

Partial Friend Class FormMain
    Inherits System.Windows.Forms.Form

#Region "Windows フォーム デザイナで生成されたコード "
#End Region

    ''' <summary>
    ''' Each tick sends Print Screen followed by a space to this form. When the menu item is
    ''' unchecked, the timer is switched off but this last tick still sends the keys.
    ''' </summary>
    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                                                                                Handles Timer4.Tick

        'スクリーンセーバー時の動作

        If Not Menu_ESC.Checked Then
            Timer4.Enabled = False
        End If
        Me.Focus()
        SendKeys.Send("{PRTSC} ")   'PrintScreen
        Sleep(1)
    End Sub

    Private Sub Menu_ESC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                                                                            Handles Menu_ESC.Click
        ' Timer4 simply follows the menu check mark: checked keeps the key sends running,
        ' unchecked stops them.
        If Menu_ESC.Checked Then
            Timer4.Enabled = True
        Else
            Timer4.Enabled = False
        End If

    End Sub

    Private Sub 時計の自動同期ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                                                                            Handles 時計の自動同期ToolStripMenuItem1.Click
        On Error GoTo Error_Initial
        Dim SyncBatch As New Process
        Dim Regkey1 As String = "HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\W32Time\TimeProviders\NtpClient"
        Dim Regkey2 As String = "SpecialPollInterval"

        If 時計の自動同期ToolStripMenuItem1.Checked = True Then

            dumy = Shell("c:\OSCE\設定\時計同期（同期間隔1週間：デフォルト）.bat", AppWinStyle.MinimizedFocus, False, -1)
            ' The batch is also started through Process with the RunAs verb, which asks Windows
            ' for elevation. WaitForExit blocks the UI until the batch finishes, so the registry
            ' read below sees its result.
            SyncBatch.StartInfo.FileName = "c:\OSCE\設定\時計同期（同期間隔1週間：デフォルト）.bat"
            SyncBatch.StartInfo.Verb = "RunAs"
            SyncBatch.Start()
            SyncBatch.WaitForExit()
            SyncBatch.Close()
            時計の自動同期ToolStripMenuItem1.Checked = False

        Else
            dumy = Shell("c:\OSCE\設定\時計同期（同期間隔10分間）.bat", AppWinStyle.MinimizedFocus, False, -1)
            SyncBatch.StartInfo.FileName = "c:\OSCE\設定\時計同期（同期間隔10分間）.bat"
            SyncBatch.StartInfo.Verb = "RunAs"
            SyncBatch.Start()
            SyncBatch.WaitForExit()
            SyncBatch.Close()
        End If

        ' SpecialPollInterval is the Windows Time client poll interval in seconds. 600 (10
        ' minutes) checks the item and 604800 (one week) unchecks it; any other value, or a
        ' missing key, leaves the check mark as it is.
        If My.Computer.Registry.GetValue(Regkey1, Regkey2, Nothing) = "600" Then
            時計の自動同期ToolStripMenuItem1.Checked = True
        ElseIf My.Computer.Registry.GetValue(Regkey1, Regkey2, Nothing) = "604800" Then
            時計の自動同期ToolStripMenuItem1.Checked = False
        End If

        Exit Sub
' Every failure here, including a refused elevation, resumes at the next statement, so the method
' never reports an error.
Error_Initial:
        Resume Next
    End Sub

    Function Main_InitialSetup() As Integer
        Dim ResumeBroadcast As Boolean = False  '再起動のための設定（開始時刻が現在時刻と一致していたらRestart）

        On Error GoTo Startup_ErrorPrg

        ConnectOK = True '初期リンク状態

        ResumeBroadcast = False

        Timer4.Enabled = True

        'File Index読み込み
        ErrorCode = "File Indexの読み込みエラー"

        ' The first line is a header and is skipped. Then up to 50 rows of 6 comma-separated
        ' fields fill FileIndex(1..50, 0..5). At end of file the inner loop exits on every
        ' remaining row, so later rows stay as they were.
        FileOpen(1, "c:\OSCE\設定\FileIndex.ini", OpenMode.Input)
        dumy = LineInput(1)
        For i = 1 To 50
            For j = 0 To 5
                If EOF(1) = True Then Exit For
                Input(1, dumy)
                FileIndex(i, j) = dumy
            Next j
        Next i
        FileClose(1)


        '初期設定（ファイル）読み込み
        ErrorCode = "OSCE Program Settingの読み込みエラー"

        If My.Computer.FileSystem.FileExists("c:\OSCE\設定\OSCE Program Setting.ini") = True Then

            ' The file follows the layout SaveSetting writes: a heading line before each value.
            ' Input reads the unquoted heading as one field, and LineInput reads the whole value
            ' line, so commas in a path survive.
            FileOpen(1, "c:\OSCE\設定\OSCE Program Setting.ini", OpenMode.Input)
            Input(1, dumy)
            dumy = LineInput(1)
            Input(1, dumy)
            temp2 = LineInput(1)
            Input(1, dumy)
            temp = LineInput(1)

            ' Any schedule path other than the local copy turns on admin-PC mode (option 1); the
            ' local path selects option 0 and resets the folder to c:\OSCE\.
            If temp <> "c:\OSCE\OSCE放送スケジュール.csv" Then

                Form_PCSetting.Op_ContFile(1).Checked = True
                Form_PCSetting.Text_FileFolder.Text = temp2
                Form_PCSetting.Text_FileName.Text = temp

            Else

                Form_PCSetting.Op_ContFile(0).Checked = True
                Form_PCSetting.Text_FileFolder.Text = "c:\OSCE\"
                Form_PCSetting.Text_FileName.Text = "c:\OSCE\OSCE放送スケジュール.csv"

            End If

            Input(1, dumy)
            Input(1, dumy)
            ' The stored ID is 1-based and may carry Str's leading space; e.g. " 3" gives
            ' SelectedIndex 2.
            PC_ID.SelectedIndex = CShort(dumy) - 1


            ' The field after the ID decides resumption: the text Restart turns it on.
            Input(1, dumy)
            If dumy = "Restart" Then
                ResumeBroadcast = True
            End If


            FileClose(1)

        End If

        If ResumeBroadcast = True Then
            SaveSetting()
            Cmd_Link_Click(Cmd_Link, New System.EventArgs())
            Com_OnOff_Click(Com_OnOff, New System.EventArgs())
        End If


        '--------------------------------------------------------------------------------------
        'テキストボックス等の設定

        ErrorCode = "起動エラー"

        TimeProg_NameNow.Text = ""
        TimeProg_TimeNow.Text = ""
        For i = 1 To 15
            TimeProg_Time(i).Text = ""
            TimeProg_Name(i).Text = ""
        Next i

        TimeProg_LastTime.Text = ""


        Text_Memo.BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Text_Memo.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC0C0C0)

        'フォントの大きさ設定
        Text_Memo.Font = VB6.FontChangeSize(Text_Memo.Font, 18)
        Text_Memo.Text = "管理者からメッセージがある場合は、ここに表示されます"

        'ラベル内文字、イメージ書き込み
        NextData()

        'タイマー設定
        Timer1.Enabled = True '時刻表示

        ' Timer1 drives the countdown once a second. Timer2 polls for schedule updates every 2
        ' seconds, but only its interval is set here.
        Timer1.Interval = 1000
        Timer2.Interval = 2000 'UpCast（番組のアップデート作業時間）


        'バージョン表示

        Label_Version.Text = "Version: " & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Revision

        frmAbout.lblVersion.Text = Label_Version.Text


        Exit Function
' After logging, Resume Next skips just the failing statement, so setup carries on with the
' remaining steps.
Startup_ErrorPrg:
        If ErrorCode = "Webアクセスエラー" Then
            Resume Next
        Else
            Error_Log(ErrorCode)
            Resume Next
        End If
    End Function

    Private Sub アップデート確認ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles アップデート確認ToolStripMenuItem.Click
        On Error GoTo Update_ErrorPrg

        ' Both captions mean the link is running, and the update check is refused then.
        If Cmd_Link.Text = "リンク停止" Or Cmd_Link.Text = "強制リンク" Then
            temp = MsgBox("リンクを停止しなければ、アップデートの確認を行うことができません", MsgBoxStyle.OkOnly, "注目！！！")
            Exit Sub
        End If

        ErrorCode = "Webアクセスエラー"

        Dim WebBrowse As New WebClient
        Dim VersionNextProg As String = "0"

        WebBrowse.DownloadFile("http://www.osce-update.example/files/UpdateProgram.dat", "c:\OSCE\Check_ProgVersion.dat")
        WebBrowse.Dispose()

        FileOpen(2, "c:\OSCE\Check_ProgVersion.dat", OpenMode.Input)

        Input(2, dumy)
        ' The version is the second comma-separated field of the downloaded file.
        Input(2, VersionNextProg)
        FileClose(2)

        My.Computer.FileSystem.DeleteFile("c:\OSCE\Check_ProgVersion.dat")

        ' Versions compare part by part, e.g. a downloaded 2.5 beats a current 2.3. The current
        ' string is built from Major and Revision, not Minor.
        If New Version(VersionNextProg) > New Version(My.Application.Info.Version.Major & "." & My.Application.Info.Version.Revision) Then

            dumy = MsgBox("新しいバージョンのプログラムが公開されています。" & vbLf & vbCr & vbLf & vbCr & "更新することをお勧めします。" & vbLf & vbCr & vbLf & vbCr & "更新しますか？", MsgBoxStyle.YesNo + MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2)
            If dumy = MsgBoxResult.Yes Then

                ErrorCode = "ソフトの更新エラー"

                WebBrowse.DownloadFile("http://www.osce-update.example/files/Tanmatsu", "c:\OSCE\設定\OSCE時間管理プログラム（端末用）New.exe")

                dumy = MsgBox("プログラムを再起動してもよいですか？", MsgBoxStyle.YesNo + MsgBoxStyle.Critical)

                If dumy = MsgBoxResult.Yes Then
                    SaveSetting()
                    ' Shell returns at once and End stops this program, so the new executable runs
                    ' on its own after settings are saved.
                    dumy = Shell("c:\OSCE\設定\OSCE時間管理プログラム（端末用）New.exe", AppWinStyle.MinimizedNoFocus)
                    End
                End If

            End If
        Else
            dumy = MsgBox("最新バージョンです", MsgBoxStyle.Information)
        End If


        Exit Sub
Update_ErrorPrg:
        ' Only the two web steps show a message; any other failure leaves the method silently.
        If ErrorCode = "Webアクセスエラー" Or ErrorCode = "ソフトの更新エラー" Then
            dumy = MsgBox("インターネットに接続できません。ダウンロードを中止します。" & vbLf & vbCr & vbLf & vbCr & "設定を確かめてください。", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "注意")
        End If
    End Sub

    Private Sub SaveSetting()

        '設定保持
        FileOpen(1, "c:\OSCE\設定\OSCE Program Setting.ini", OpenMode.Output)
        PrintLine(1, "＜最終使用日時＞")
        PrintLine(1, VB6.Format(Now(), "yyyy/mm/dd  HH:mm:ss"))
        PrintLine(1, "＜放送スケジュールフォルダ名＞")
        PrintLine(1, Form_PCSetting.Text_FileFolder.Text)
        PrintLine(1, "＜放送スケジュールファイル名＞")
        PrintLine(1, Form_PCSetting.Text_FileName.Text)
        PrintLine(1, "＜端末ID＞")
        ' Str writes the ID with a leading space, which CShort accepts on reading.
        PrintLine(1, Str(PC_ID.SelectedIndex + 1))
        ' This empty line sits where Main_InitialSetup looks for Restart, which clears any
        ' resumption request.
        PrintLine(1, "")
        FileClose(1)

    End Sub

    Private Sub PCSet_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PCSet.Click

        If Cmd_Link.Text = "リンク停止" Or Cmd_Link.Text = "強制リンク" Then
            temp = MsgBox("リンクを停止しなければ、設定を変更することはできません", MsgBoxStyle.OkOnly, "注目！！！")
        Else
            Form_PCSetting.Visible = True
            Form_PCSetting.Activate()

            ' Schedule polling and the main form stay off while the settings form is open, so no
            ' update can run mid-edit.
            Timer2.Enabled = False
            Me.Enabled = False

        End If
    End Sub

End Class
