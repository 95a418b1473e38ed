Imports Microsoft.Win32

Public Class StartTests

    <Fact>
    Public Sub FirstStartWritesTrialAndOffersInstall()
        InNewFolder(
            Sub()
                NewMachine()
                Program.Form_Start.Show()
                Assert.Equal(Format(DateAdd("d", 62, Now), "yyyy/MM/dd"), Program.frmAbout.Text_LimitDate.Text)
                Assert.Equal("O", Mid(Registry.CurrentUser.GetValue("SamplePro"), 11, 1))
                Assert.Equal("初期設定を行います", Program.Form_Start.Label_Now.Text)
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
        UseSite()
        InNewFolder(
            Sub()
                NewMachine()
                Program.Form_Start.Show()
                Program.Form_Start.Cmd_StartInstall.PerformClick()
                Assert.Equal("ダウンロードが終了しました", Program.Form_Start.Label_Now.Text)
                Assert.Equal("プログラムの起動", Program.Form_Start.Cmd_StartInstall.Text)
                For Each Row As String In File.ReadAllLines("c:\OSCE\設定\FileIndex.ini").Skip(1)
                    Dim Fields As String() = Row.Split(","c)
                    Assert.Equal(File.ReadAllBytes(Path.Combine(SiteFolder, Fields(3))), File.ReadAllBytes("c:\OSCE\" & Fields(4) & "\" & Fields(2)))
                Next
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
                Index(42) = Index(42).Replace(",42.wav,", ",../../escape.wav,")
                File.WriteAllLines("c:\OSCE\設定\FileIndex.ini", Index)
                NewMachine()
                Program.Form_Start.Show()
                Assert.Equal("一部の音声ファイル・設定ファイルが不足しています", Program.Form_Start.Label3.Text)
                Program.Form_Start.Cmd_StartInstall.PerformClick()
                Assert.Equal("ダウンロードが終了しました", Program.Form_Start.Label_Now.Text)
                Assert.False(File.Exists(Path.GetFullPath("c:\OSCE\音声データ\../../escape.wav")))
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
                Assert.False(File.Exists("c:\OSCE\Check_ProgVersion.dat"))
            End Sub)
    End Sub

End Class
