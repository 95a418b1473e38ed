Imports Microsoft.Win32

Public Class StartTests

    ''' <summary>
    ''' On a machine with no stored value, the start screen writes a trial limit 62 days ahead,
    ''' offers installation and keeps FormMain hidden.
    ''' </summary>
    <Fact>
    Public Sub FirstStartWritesTrialAndOffersInstall()
        InNewFolder(
            Sub()
                NewMachine()
                Program.Form_Start.Show()
                ' Both sides are formatted as date only, so the time of day does not affect the
                ' comparison.
                Assert.Equal(Format(DateAdd("d", 62, Now), "yyyy/MM/dd"), Program.frmAbout.Text_LimitDate.Text)
                ' Mid is 1-based, so this checks the 11th character of the stored registry value.
                Assert.Equal("O", Mid(Registry.CurrentUser.GetValue("SamplePro"), 11, 1))
                Assert.Equal("初期設定を行います", Program.Form_Start.Label_Now.Text)
                ' The button text puts vbLf before vbCr, and the assertion must match that order
                ' exactly.
                Assert.Equal("使用許諾に同意して" & vbLf & vbCr & "インストール開始", Program.Form_Start.Cmd_StartInstall.Text)
                Assert.False(Program.FormMain.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub ExpiredTrialStopsAtLimitScreen()
        InNewFolder(
            Sub()
                InstallSoundFiles()
                'a trial that ended on 2020/01/05
                Registry.CurrentUser.SetValue("SamplePro", "AAABAAUAAAOFAA")
                Program.Form_Start.Show()
                Assert.Equal("2020/01/05", Program.frmAbout.Text_LimitDate.Text)
                Assert.True(Program.Form_Start.Label6.Visible)
                Assert.True(Program.Form_Start.Button_Update.Visible)
                Assert.False(Program.FormMain.Visible)
                ' The update button opens the about form, but FormMain still stays hidden.
                Program.Form_Start.Button_Update.PerformClick()
                Assert.True(Program.frmAbout.Visible)
                Assert.False(Program.FormMain.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub StartWithSoundFilesOpensFormMain()
        InNewFolder(
            Sub()
                Dim Main = StartProgram()
                ' With the sound files in place, Form_Start is off screen and FormMain is on
                ' screen, and no cue is shown before any link.
                Assert.False(Mapped(Program.Form_Start))
                Assert.True(Mapped(Main))
                Assert.Equal(Main.Label_Version.Text, Program.frmAbout.lblVersion.Text)
                Assert.NotNull(Main.Image1.Image)
                Assert.Equal("", Main.TimeProg_NameNow.Text)
                Assert.Equal("", Main.TimeProg_Time(1).Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub InstallDownloadsIndexAndEveryFile()
        ' UseSite runs before InNewFolder so that downloads are served from SiteFolder.
        UseSite()
        InNewFolder(
            Sub()
                NewMachine()
                Program.Form_Start.Show()
                Program.Form_Start.Cmd_StartInstall.PerformClick()
                Assert.Equal("ダウンロードが終了しました", Program.Form_Start.Label_Now.Text)
                Assert.Equal("プログラムの起動", Program.Form_Start.Cmd_StartInstall.Text)
                ' Skip(1) drops the header row; in each row, field 3 is the name on the site,
                ' field 4 the subfolder under c:\OSCE\ and field 2 the local name, and each
                ' downloaded file must equal its site copy byte for byte.
                For Each Row As String In File.ReadAllLines("c:\OSCE\設定\FileIndex.ini").Skip(1)
                    Dim Fields As String() = Row.Split(","c)
                    Assert.Equal(File.ReadAllBytes(Path.Combine(SiteFolder, Fields(3))), File.ReadAllBytes("c:\OSCE\" & Fields(4) & "\" & Fields(2)))
                Next
                ' After the download, the same button starts the program.
                Program.Form_Start.Cmd_StartInstall.PerformClick()
                Assert.True(Program.FormMain.Visible)
                Assert.False(Mapped(Program.Form_Start))
            End Sub)
    End Sub

    <Fact>
    Public Sub MissingFileDownloadRefusesNameLeavingIniDir()
        UseSite()
        InNewFolder(
            Sub()
                InstallSoundFiles()
                Dim Index As String() = File.ReadAllLines("c:\OSCE\設定\FileIndex.ini")
                ' Index(42) is the 43rd line; its local name becomes a relative path that climbs
                ' out of the sound folder, which also makes the start screen report missing files.
                Index(42) = Index(42).Replace(",42.wav,", ",../../escape.wav,")
                File.WriteAllLines("c:\OSCE\設定\FileIndex.ini", Index)
                NewMachine()
                Program.Form_Start.Show()
                Assert.Equal("一部の音声ファイル・設定ファイルが不足しています", Program.Form_Start.Label3.Text)
                Program.Form_Start.Cmd_StartInstall.PerformClick()
                Assert.Equal("ダウンロードが終了しました", Program.Form_Start.Label_Now.Text)
                ' The download still finishes, but nothing may exist where the escaping name
                ' resolves.
                Assert.False(File.Exists(Path.GetFullPath("c:\OSCE\音声データ\../../escape.wav")))
            End Sub)
    End Sub

    <Fact>
    Public Sub MissingFileTheServerLacksEndsAsInterrupted()
        UseSite()
        InNewFolder(
            Sub()
                InstallSoundFiles()
                Dim Index As String() = File.ReadAllLines("c:\OSCE\設定\FileIndex.ini")
                ' The site name is swapped for one the server does not have, and the local copy is
                ' deleted, so fetching it must fail.
                Index(42) = Index(42).Replace(",sound42.wav,", ",sound43.wav,")
                File.WriteAllLines("c:\OSCE\設定\FileIndex.ini", Index)
                File.Delete("c:\OSCE\音声データ\42.wav")
                NewMachine()
                Program.Form_Start.Show()
                Program.Form_Start.Cmd_StartInstall.PerformClick()
                Assert.Equal("ダウンロードを中断しました", Program.Form_Start.Label_Now.Text)
                ' After the failure, the button offers to fetch only the missing files.
                Assert.Equal("使用許諾に同意して" & vbLf & vbCr & "ダウンロード開始（不足ファイルのみ）", Program.Form_Start.Cmd_StartInstall.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub SecondSelfUpdateReplacesTheProgram()
        InNewFolder(
            Sub()
                'the first update's backup is still there
                File.WriteAllText("c:\OSCE\設定\OSCE時間管理プログラム（端末用）-Old.exe", "first")
                File.WriteAllText("c:\OSCE\OSCE時間管理プログラム（端末用）.exe", "second")
                File.WriteAllText("c:\OSCE\設定\OSCE時間管理プログラム（端末用）New.exe", "third")
                ' The built Project1.exe runs as a separate process under mono because the update
                ' replaces the program file and restarts it.
                Dim Start As New Diagnostics.ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Project1.exe") & """") With {.UseShellExecute = False}
                Using Started As Diagnostics.Process = Diagnostics.Process.Start(Start)
                    'it deletes New.exe last; the placeholder cannot be started, so it goes on starting itself
                    PumpUntil(Function() Not File.Exists("c:\OSCE\設定\OSCE時間管理プログラム（端末用）New.exe"), 30)
                    ' Kill ends the self-restart loop, and WaitForExit lets the process finish
                    ' before the files are read.
                    Started.Kill()
                    Started.WaitForExit()
                End Using
                Assert.Equal("third", File.ReadAllText("c:\OSCE\OSCE時間管理プログラム（端末用）.exe"))
                Assert.Equal("second", File.ReadAllText("c:\OSCE\設定\OSCE時間管理プログラム（端末用）-Old.exe"))
                Assert.False(File.Exists("c:\OSCE\設定\OSCE時間管理プログラム（端末用）New.exe"))
            End Sub)
    End Sub

    <Fact>
    Public Sub UpdateCheckReportsLatestVersion()
        UseSite()
        InNewFolder(
            Sub()
                Dim Main = StartProgram()
                Dim Shown = Answering(DialogResult.OK, Sub() Main.アップデート確認ToolStripMenuItem.PerformClick())
                Assert.Equal({"最新バージョンです"}, Shown)
                ' The version check must not leave its download file behind.
                Assert.False(File.Exists("c:\OSCE\Check_ProgVersion.dat"))
                'the update server cannot be reached
                Dim Site As Net.IWebProxy = Net.WebRequest.DefaultWebProxy
                ' Every WebRequest is sent through a proxy that cannot be reached, so the update
                ' check's download fails.
                Net.WebRequest.DefaultWebProxy = New Net.WebProxy("127.0.0.1", 1)
                Try
                    Shown = Answering(DialogResult.OK, Sub() Main.アップデート確認ToolStripMenuItem.PerformClick())
                Finally
                    ' The original proxy is restored in Finally so that later tests are unaffected
                    ' even if the click throws.
                    Net.WebRequest.DefaultWebProxy = Site
                End Try
                ' StartsWith is used because the message continues after this prefix.
                Assert.StartsWith("インターネットに接続できません", Shown.Single())
            End Sub)
    End Sub

End Class
