Imports System
Imports System.IO
Imports System.IO.Path
Imports System.Net
Imports Microsoft.Win32

Public Class Form_Start

    ''' <summary>
    ''' Base address that "FileIndex.ini" and every remote file name are appended to directly, so it
    ''' has to keep its trailing "/".
    ''' </summary>
    Public DownloadSite As String = "http://www.sample-univ.example/~staff/HSH15fs12mSF/"
    Public LoadFile As String = ""
    Public SaveFile As String = ""
    Public Folder As String = ""
    ''' <summary>
    ''' Position shown in the progress label as "Count / MaxCount". DownLoad receives it by value,
    ''' so each caller advances it after the call.
    ''' </summary>
    Public Count As Short
    Public MaxCount As Short
    ''' <summary>
    ''' Cleared by DownLoad's error handler or by the cancel click. Once it is False, every later
    ''' DownLoad call returns without downloading, so one failure or a cancel stops the rest of a
    ''' batch.
    ''' </summary>
    Public DownloadOK As Boolean = True

    Dim start As Double

    Private Declare Function SystemParametersInfo Lib "user32" Alias "SystemParametersInfoA" (ByVal uAction As Integer, ByVal uParam As Integer, ByVal lpvParam As Object, ByVal fuWinIni As Integer) As Integer
    Private Const SPIF_SENDWININICHANGE = &H2
    Private Const SPIF_UPDATEINIFILE = &H1
    Private Const SPI_ICONHORIZONTALSPACING = 13
    Public Const SPI_SETSCREENSAVEACTIVE = 17
    Public Const SPI_SETSCREENSAVETIMEOUT = 15
    Public Const SPI_SETPOWEROFFACTIVE = 86
    Public Const SPI_SETLOWPOWERACTIVE = 85
    Public Const SPI_SETLOWPOWERTIMEOUT = 81
    Public Const SPI_SETPOWEROFFTIMEOUT = 82

    Dim uAction As Integer
    Dim uparam As Integer
    Dim dumy
    ''' <summary>
    ''' Filled from FileIndex.ini with rows 1 to 50 and columns 0 to 5; row 0 is never filled.
    ''' Column 2 is the local file name, column 3 the remote name and column 4 the subfolder under
    ''' IniDir. Only rows 1 to 42 are checked or downloaded.
    ''' </summary>
    Public FileIndex(50, 5) As String
    Dim ErrorCode As String
    ''' <summary>
    ''' The loop indexes are form fields, not locals. They keep their values across the DoEvents
    ''' pumping inside DownLoad.
    ''' </summary>
    Dim i, j As Integer
    Private FileExist As Boolean
    Dim IniDir As String

    ''' <summary>
    ''' Opens the main form in the same order as the normal start path, skipping the trial and file
    ''' checks.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        FormMain.Main_InitialSetup()
        FormMain.Visible = True
        FormMain.Focus()
        Me.ShowInTaskbar = False
        Me.Visible = False
    End Sub

    Private Sub Form_Start_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' With Resume Next in the handler, any failing statement is skipped and Load carries on
        ' with the next one. ErrorCode is set but never read here.
        On Error GoTo ErrorHandler
        ErrorCode = "プログラムのアップデートエラー"

        'プログラムの書き換え
        If My.Computer.FileSystem.FileExists("c:\OSCE\設定\OSCE時間管理プログラム（端末用）New.exe") Then
            ' プログラムの上書き
            Me.Visible = False
            ' Moves the current program aside before copying, so the target name is free. The
            ' overwrite flag replaces any earlier -Old copy. The new copy is then started and End
            ' quits this process.
            My.Computer.FileSystem.MoveFile("c:\OSCE\OSCE時間管理プログラム（端末用）.exe", "c:\OSCE\設定\OSCE時間管理プログラム（端末用）-Old.exe", True)
            My.Computer.FileSystem.CopyFile("c:\OSCE\設定\OSCE時間管理プログラム（端末用）New.exe", "c:\OSCE\OSCE時間管理プログラム（端末用）.exe")
            My.Computer.FileSystem.DeleteFile("c:\OSCE\設定\OSCE時間管理プログラム（端末用）New.exe")
            dumy = Shell("c:\OSCE\OSCE時間管理プログラム（端末用）.exe", AppWinStyle.MinimizedNoFocus, False)
            End
        End If

        ErrorCode = "起動ファイルの読み込みエラー"

        IniDir = "c:\OSCE\"
        Me.Height = 290

        '試用期限を過ぎていたら起動禁止
        Dim progID As String
        Dim tmp As String
        tmp = ""
        Dim progID1, LimitDate As String
        progID1 = ""
        progID = ""
        LimitDate = ""
        ' Reads value "SamplePro" under the HKCU root, the same place it is written below. A
        ' missing value gives Nothing, which VB compares equal to "", so a first run takes the
        ' next branch.
        progID1 = My.Computer.Registry.GetValue("HKEY_CURRENT_USER", "SamplePro", Nothing)

        ' First run: the limit is today plus 62 days.
        If progID1 = "" Then      'レジストリー領域がないときは、試用期間を設定
            Label5.Visible = True
            Label4.Visible = True
            frmAbout.Text_LimitDate.Text = Format(DateAdd("d", 62, Now), "yyyy/MM/dd")
            '　レジストリーを作る
            Randomize()
            ' Builds a 14-character ID. Positions 1-3, 5-6, 8-10 and 13-14 are random capitals.
            ' Position 4 is month+65, position 7 is two-digit year+65, position 11 is "O" and
            ' position 12 is day+65. Example: a limit of 2031/03/15 gives 'D' at 4, Chr(96) at 7
            ' and 'P' at 12.
            dumy = Chr(Int(Rnd() * 26) + 65) & Chr(Int(Rnd() * 26) + 65) & Chr(Int(Rnd() * 26) + 65)
            dumy = dumy + Chr(Month(DateAdd("d", 62, Now)) + 65)

            Randomize()
            dumy = dumy + Chr(Int(Rnd() * 26) + 65) + Chr(Int(Rnd() * 26) + 65)
            dumy = dumy + Chr(CInt(Format(DateAdd("d", 62, Now), "yy")) + 65)
            Randomize()
            dumy = dumy + Chr(Int(Rnd() * 26) + 65) + Chr(Int(Rnd() * 26) + 65) + Chr(Int(Rnd() * 26) + 65)
            dumy = dumy + "O"
            Randomize()
            dumy = dumy + Chr(CInt(Format(DateAdd("d", 62, Now), "dd")) + 65)
            dumy = dumy + Chr(Int(Rnd() * 26) + 65) + Chr(Int(Rnd() * 26) + 65)
            ' Stored as a plain string in the same HKCU value that GetValue reads on the next
            ' start.
            My.Computer.Registry.CurrentUser.SetValue("SamplePro", dumy, RegistryValueKind.String)
        Else
            'レジストリーにすでに登録されている場合
            'ｐｒｏｇＩＤは、１１文字目O
            If Mid(progID1, 11, 1) = "O" Then
                Label5.Visible = True
                Label4.Visible = True
                ' Reverses the encoding by subtracting 65 from positions 7, 4 and 12 and padding
                ' to two digits. For example 'D' at position 4 gives month "03".
                frmAbout.Text_LimitDate.Text = "20" & Format(Asc(Mid(progID1, 7, 1)) - 65, "00") & "/" & Format(Asc(Mid(progID1, 4, 1)) - 65, "00") & "/" & Format(Asc(Mid(progID1, 12, 1)) - 65, "00")
                LimitDate = frmAbout.Text_LimitDate.Text  '文字型を日付け型に変更
                ' The string is converted to a date, and one day is added before comparing. With a
                ' limit of 2031/03/15, the program still starts until 2031/03/16 00:00.
                If DateAdd("d", 1, LimitDate) < Now Then
                    Label5.Visible = False
                    Label4.Visible = False
                    Label6.Visible = True
                    Button_Update.Visible = True
                    Label_Now.Visible = False
                    ' When expired, only the expiry label and update button are shown and Load
                    ' stops before any file checks. The form stays at the short height.
                    Exit Sub
                End If
            Else

                tmp = ""
                progID = ""
                LimitDate = ""
                ' In this format the first four characters must be numeric for CInt, and
                ' characters 6-14 must be numeric for CLng.
                progID = Strings.Left(progID1, 4)
                frmAbout.Text_ProgID1.Text = progID
                tmp = Mid(progID1, 6, 9)

                '単純な計算式に変えてみる
                tmp = (456436301 - CLng(tmp)) * CInt(progID) / 1000
                '1000で割る

                LimitDate = "20" & Mid(tmp, 2, 1) & Mid(tmp, 4, 1) & "/" & Mid(tmp, 6, 1) & Mid(tmp, 8, 1) & "/" & "01"    '文字型を日付け型に変更

                ' One day is subtracted, so the limit shown is the last day of the previous month.
                ' In the example that is 2022/12/31.
                frmAbout.Text_LimitDate.Text = DateAdd("d", -1, LimitDate)
                LimitDate = frmAbout.Text_LimitDate.Text  '文字型を日付け型に変更
                If DateAdd("d", 1, LimitDate) < Now Then
                    Label6.Visible = True
                    Label_Now.Visible = False
                    Button_Update.Visible = True
                    Label_Now.Visible = False
                    Exit Sub
                End If

            End If
        End If
        Label_Now.Text = "起動中・・・"
        Me.Height = 290
        Me.Visible = True
        Me.Focus()

        If My.Computer.FileSystem.FileExists(IniDir & "設定\FileIndex.ini") Then
            ' File number 1 is also used by the reader in Cmd_StartInstall, so it must be closed
            ' before that runs. The first LineInput skips a header line.
            FileOpen(1, IniDir & "設定\FileIndex.ini", OpenMode.Input)
            dumy = LineInput(1)
            'FileIndex ＩＮＩファイルの読み込み
            For i = 1 To 50
                For j = 0 To 5
                    ' EOF only leaves the inner loop. Each remaining row then hits EOF at once and
                    ' keeps its empty entries.
                    If EOF(1) Then
                        Exit For
                    End If
                    Input(1, dumy)
                    FileIndex(i, j) = dumy
                Next j
            Next i
            FileClose(1)

            FileExist = True
            Count = 0
            ' Counts missing files among rows 1-42, checking the path IniDir & column 4 & "\" &
            ' column 2. MaxCount keeps this total as the denominator for the missing-only
            ' download.
            For i = 1 To 42
                If My.Computer.FileSystem.FileExists(IniDir & FileIndex(i, 4) & "\" & FileIndex(i, 2)) Then
                Else
                    FileExist = False
                    Count = Count + 1
                End If
            Next
            MaxCount = Count
        Else
            FileExist = False
        End If

        'インストールの判断をする
        If FileExist Then
            start = DateAndTime.Timer
            ' Waits about three seconds while still pumping messages. DateAndTime.Timer counts
            ' seconds since midnight, so the ">= start" test ends the wait if the clock wraps past
            ' midnight.
            Do While DateAndTime.Timer < start + 3 And DateAndTime.Timer >= start
                Application.DoEvents()
                Me.Focus()
            Loop
            FormMain.Main_InitialSetup()
            FormMain.Visible = True
            FormMain.Focus()
            Me.ShowInTaskbar = False
            Me.Visible = False
            'Load の終了後にもう一度隠す（Mono は Load の後でフォームを表示し直す）
            Me.BeginInvoke(New Action(AddressOf Hide))
            Exit Sub
        End If

        ' An index that exists while files are missing selects the missing-only download. No index
        ' at all selects a full install. The Label3 text set here is what Op_Inst_0_CheckedChanged
        ' compares against.
        If My.Computer.FileSystem.FileExists(IniDir & "設定\FileIndex.ini") And Not FileExist Then
            start = DateAndTime.Timer
            Do While DateAndTime.Timer < start + 1 And DateAndTime.Timer >= start
                Application.DoEvents()
                Me.Focus()
            Loop
            Label_Now.Text = "初期設定を行います"
            ' The taller height uncovers the install options and button.
            Me.Height = 521
            Label3.Text = "一部の音声ファイル・設定ファイルが不足しています"
            ' The button caption doubles as the state that Cmd_StartInstall_Click branches on.
            ' Every comparison must match it exactly, including the vbLf & vbCr order.
            Cmd_StartInstall.Text = "使用許諾に同意して" & vbLf & vbCr & "ダウンロード開始（不足ファイルのみ）"
        Else
            start = DateAndTime.Timer
            Do While DateAndTime.Timer < start + 2 And DateAndTime.Timer >= start
                Application.DoEvents()
                Me.Focus()
            Loop
            Label_Now.Text = "初期設定を行います"
            Cmd_StartInstall.Text = "使用許諾に同意して" & vbLf & vbCr & "インストール開始"
            Me.Height = 521
            Me.Focus()
        End If

        Exit Sub
ErrorHandler:
        Resume Next

    End Sub

    Private Sub Op_Inst_0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Op_Inst_0.CheckedChanged
        ' Restores the caption that Op_Inst_1 overwrote. Label3 is read because the button's own
        ' text no longer shows which mode is active.
        If Label3.Text = "一部の音声ファイル・設定ファイルが不足しています" Then
            Cmd_StartInstall.Text = "使用許諾に同意して" & vbLf & vbCr & "ダウンロード開始（不足ファイルのみ）"
            Exit Sub
        End If
        If Label3.Text = "音声ファイル・設定ファイルをインストールします" Then
            Cmd_StartInstall.Text = "使用許諾に同意して" & vbLf & vbCr & "インストール開始"
        End If
    End Sub

    Private Sub Op_Inst_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Op_Inst_1.CheckedChanged
        Cmd_StartInstall.Text = "プログラムの終了" & vbLf & vbCr & "手動でファイルをコピーしてください"
    End Sub
    ''' <summary>
    ''' Acts as a state machine keyed on the button caption. Install or missing-only runs the
    ''' downloads, "cancel" clears DownloadOK, "quit" ends the program and "launch" opens the main
    ''' form.
    ''' </summary>
    Private Sub Cmd_StartInstall_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cmd_StartInstall.Click

        On Error GoTo ErrorHandler
        Dim wc As WebClient = New WebClient()
        ErrorCode = "インターネットのアクセスできない"

        If Op_Inst_0.Checked Then
            Folder = "設定"
            If My.Computer.FileSystem.DirectoryExists(IniDir & Folder) Then
            Else
                My.Computer.FileSystem.CreateDirectory(IniDir & Folder)
            End If

            ' Checks connectivity by downloading the index to a scratch name and deleting it. If
            ' this fails, the handler shows the connection message and leaves before anything else
            ' runs.
            wc.DownloadFile(DownloadSite & "FileIndex.ini", IniDir & "設定\FileIndex2.ini")
            wc.Dispose()
            Kill(IniDir & "設定\FileIndex2.ini")

        End If

        ' From here on, errors take the Resume Next path in the handler instead of aborting.
        ErrorCode = "ダウンロード失敗"

        If Cmd_StartInstall.Text = "使用許諾に同意して" & vbLf & vbCr & "インストール開始" Then   '最初のインストール
            If Op_Inst_0.Checked Then
                Count = 1
                ' A full install always targets rows 1-42 of the freshly downloaded index.
                MaxCount = 42
                Cmd_StartInstall.Text = "ダウンロードをキャンセル"
                Me.UseWaitCursor = True
                DownloadOK = True
                If My.Computer.FileSystem.DirectoryExists(IniDir) Then
                Else
                    My.Computer.FileSystem.CreateDirectory(IniDir)
                End If

                Folder = "音声データ"
                If My.Computer.FileSystem.DirectoryExists(IniDir & Folder) Then
                Else
                    My.Computer.FileSystem.CreateDirectory(IniDir & Folder)
                End If
                Folder = "設定"
                If My.Computer.FileSystem.DirectoryExists(IniDir & Folder) Then
                Else
                    My.Computer.FileSystem.CreateDirectory(IniDir & Folder)
                End If

                ' Replaces any local index with the server copy before it is parsed.
                wc.DownloadFile(DownloadSite & "FileIndex.ini", IniDir & "設定\FileIndex.ini")
                wc.Dispose()

                'FileIndex ＩＮＩファイルの読み込み
                FileOpen(1, IniDir & "設定\FileIndex.ini", OpenMode.Input)
                dumy = LineInput(1)
                For i = 1 To 50
                    For j = 0 To 5
                        If EOF(1) Then
                            Exit For
                        End If
                        Input(1, dumy)
                        FileIndex(i, j) = dumy
                    Next j
                Next i
                FileClose(1)

                For i = 1 To 42
                    ' Remote column 3 is saved as column 2 inside folder column 4. The loop runs
                    ' all 42 rows even after a cancel; the later calls just return early.
                    Call DownLoad(FileIndex(i, 3), FileIndex(i, 2), FileIndex(i, 4), Count, MaxCount)
                    Count = Count + 1
                Next i
                Me.UseWaitCursor = False
                ' Both outcomes move to the launch caption, so a partial install can still start
                ' the program.
                If DownloadOK Then
                    Cmd_StartInstall.Text = "プログラムの起動"
                    Label_Now.Text = "ダウンロードが終了しました"
                Else
                    Cmd_StartInstall.Text = "プログラムの起動"
                    Label_Now.Text = "ダウンロードを中断しました"
                End If
                Beep()
            End If
        Else
            ' Reached by a second click processed during DownLoad's DoEvents pause. Only the flag
            ' is set, and the running loop sees it on its next DownLoad call.
            If Cmd_StartInstall.Text = "ダウンロードをキャンセル" Then
                DownloadOK = False
            Else
                If Cmd_StartInstall.Text = "使用許諾に同意して" & vbLf & vbCr & "ダウンロード開始（不足ファイルのみ）" Then   '不足ファイルのインストール開始
                    If Op_Inst_0.Checked Then
                        Count = 1
                        Cmd_StartInstall.Text = "ダウンロードをキャンセル"
                        Me.UseWaitCursor = True
                        DownloadOK = True
                        If My.Computer.FileSystem.DirectoryExists(IniDir) Then
                        Else
                            My.Computer.FileSystem.CreateDirectory(IniDir)
                        End If

                        Folder = "音声データ"
                        If My.Computer.FileSystem.DirectoryExists(IniDir & Folder) Then
                        Else
                            My.Computer.FileSystem.CreateDirectory(IniDir & Folder)
                        End If
                        Folder = "設定"
                        If My.Computer.FileSystem.DirectoryExists(IniDir & Folder) Then
                        Else
                            My.Computer.FileSystem.CreateDirectory(IniDir & Folder)
                        End If

                        ' Uses FileIndex and MaxCount as left by Load and fetches only the rows
                        ' whose file is still absent.
                        For i = 1 To 42
                            If My.Computer.FileSystem.FileExists(IniDir & FileIndex(i, 4) & "\" & FileIndex(i, 2)) Then
                            Else
                                Call DownLoad(FileIndex(i, 3), FileIndex(i, 2), FileIndex(i, 4), Count, MaxCount)
                                Count = Count + 1
                            End If
                        Next i
                        Me.UseWaitCursor = False
                        If DownloadOK Then
                            Cmd_StartInstall.Text = "プログラムの起動"
                            Label_Now.Text = "ダウンロードが終了しました"
                        Else
                            ' On failure or cancel the retry caption comes back, so the
                            ' missing-only pass can run again.
                            Cmd_StartInstall.Text = "使用許諾に同意して" & vbLf & vbCr & "ダウンロード開始（不足ファイルのみ）"
                            Label_Now.Text = "ダウンロードを中断しました"
                        End If
                        Beep()
                    End If
                Else
                    ' "End" terminates at once without closing other forms.
                    If Cmd_StartInstall.Text = "プログラムの終了" & vbLf & vbCr & "手動でファイルをコピーしてください" Then
                        End
                    Else
                        If Cmd_StartInstall.Text = "プログラムの起動" Then
                            start = DateAndTime.Timer
                            Do While DateAndTime.Timer < start + 1 And DateAndTime.Timer >= start
                                Application.DoEvents()
                                Me.Focus()
                            Loop
                            FormMain.Main_InitialSetup()
                            FormMain.Visible = True
                            FormMain.Focus()
                            Me.ShowInTaskbar = False
                            Me.Visible = False

                        End If
                    End If
                End If
            End If
        End If
        Exit Sub

ErrorHandler:
        ' Only the connectivity stage shows a message and stops. All other errors continue with
        ' the next statement.
        If ErrorCode = "インターネットのアクセスできない" Then
            dumy = MsgBox("インターネットに接続できません。ダウンロードを中止します。" & vbLf & vbCr & vbLf & vbCr & "設定を確かめてください。", MsgBoxStyle.Critical, "注意")
            Exit Sub
        End If

        Resume Next

    End Sub
    Function DownLoad(ByVal LoadFile As String, ByVal SaveFile As String, ByVal Folder As String, ByVal Count As Short, ByVal MaxCount As Short) As Short
        Dim start As Double
        On Error GoTo ErrorHandler
        ' Returns early when an earlier failure or a cancel has cleared the flag. The function's
        ' Short result is never assigned, and callers ignore it.
        If Not DownloadOK Then
            Exit Function
        End If
        Label_Now.Text = "ダウンロード中（ " & SaveFile & " ）（ " & Count & " / " & MaxCount & " ）"
        Me.Focus()
        start = DateAndTime.Timer
        ' The one-second pause pumps messages so a cancel click can run. This is why the flag is
        ' checked again just below.
        Do While DateAndTime.Timer < start + 1 And DateAndTime.Timer >= start
            Application.DoEvents()
        Loop
        Me.Focus()

        If Not DownloadOK Then
            Exit Function
        End If

        ' Skips, without clearing DownloadOK, any entry whose folder and name resolve outside
        ' IniDir. For example Folder "..\Windows" resolves under c:\Windows and is skipped.
        If Not IsInsideIniDir(IniDir & Folder & "\" & SaveFile) Then
            Exit Function
        End If

        Dim wc As WebClient = New WebClient()
        wc.DownloadFile(DownloadSite & LoadFile, IniDir & Folder & "\" & SaveFile)
        wc.Dispose()
        Me.Focus()
        Exit Function
ErrorHandler:
        '失敗したファイルがあれば「ダウンロードを中断しました」と知らせる
        DownloadOK = False
        Resume Next
    End Function

    Private Function IsInsideIniDir(ByVal target As String) As Boolean
        Try
            ' An empty IniDir falls back to the current directory.
            Dim basePath As String = GetFullPath(If(String.IsNullOrEmpty(IniDir), ".", IniDir))
            ' The trailing separator keeps a sibling such as "c:\OSCE2\x" from passing the prefix
            ' test against "c:\OSCE".
            If Not basePath.EndsWith(DirectorySeparatorChar.ToString()) AndAlso Not basePath.EndsWith("\") Then
                basePath &= DirectorySeparatorChar
            End If
            Return GetFullPath(target).StartsWith(basePath, StringComparison.OrdinalIgnoreCase)
        Catch
            ' Paths that GetFullPath rejects, such as those with invalid characters, count as
            ' outside.
            Return False
        End Try
    End Function

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        End
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Form_User.Visible = True
    End Sub

    Private Sub Button_Update_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Update.Click
        ' Opens frmAbout, whose limit-date text was filled during Load.
        frmAbout.Visible = True
        frmAbout.Focus()
        Me.Visible = False
    End Sub

    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        End
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub
End Class
