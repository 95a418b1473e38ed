Imports System.Threading
Imports Microsoft.Win32

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Runs the program's own forms the way the program joins them, one test at a time.</summary>
Friend Module Harness

    ''' <summary>The test's copy of the install server's data (the stand-in's FileIndex.ini and files).</summary>
    Friend ReadOnly SiteFolder As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data", "~staff", "HSH15fs12mSF")

    Friend Const Schedule As String = "c:\OSCE\OSCE放送スケジュール.csv"

    ''' <summary>The forms' default instances of the current thread.</summary>
    Friend ReadOnly Property Program As Global.Project1.My.MyProject.MyForms
        Get
            Return Global.Project1.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' Runs Body in a new working folder on a new UI thread; the trial's registry value is put
    ''' back afterwards.
    ''' </summary>
    Sub InNewFolder(ByVal Body As Action)
        Dim Folder As String = Path.Combine(Path.GetTempPath(), "osce-test-" & Guid.NewGuid().ToString("N"))
        Dim Kept As Object = Registry.CurrentUser.GetValue("SamplePro")
        Directory.CreateDirectory(Folder)
        Directory.SetCurrentDirectory(Folder)
        Try
            OnNewUiThread(Body)
        Finally
            Directory.SetCurrentDirectory(Path.GetTempPath())
            Directory.Delete(Folder, True)
            If Kept Is Nothing Then
                Registry.CurrentUser.DeleteValue("SamplePro", False)
            Else
                Registry.CurrentUser.SetValue("SamplePro", Kept)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Runs Body on a new UI thread, which gets new default instances of the forms: a new start
    ''' of the program. Its forms are disposed afterwards, without closing them (closing ends the
    ''' program).
    ''' </summary>
    Sub OnNewUiThread(ByVal Body As Action)
        Dim Failure As Exception = Nothing
        Dim UiThread As New Thread(
            Sub()
                AddHandler Application.ThreadException, Sub(Sender, E) Failure = If(Failure, E.Exception)
                Try
                    Body()
                Catch Ex As Exception
                    Failure = If(Failure, Ex)
                Finally
                    For Each OpenForm As Form In Application.OpenForms.Cast(Of Form).Where(Function(F) Not F.InvokeRequired).ToList()
                        OpenForm.Dispose()
                    Next
                End Try
            End Sub)
        UiThread.SetApartmentState(ApartmentState.STA)
        UiThread.Start()
        UiThread.Join()
        If Failure IsNot Nothing Then Throw New Exception(Failure.Message, Failure)
    End Sub

    ''' <summary>A new machine: no trial in the registry yet.</summary>
    Sub NewMachine()
        Registry.CurrentUser.DeleteValue("SamplePro", False)
    End Sub

    ''' <summary>Puts FileIndex.ini and (empty) copies of every file it lists where the program looks.</summary>
    Sub InstallSoundFiles()
        File.Copy(Path.Combine(SiteFolder, "FileIndex.ini"), "c:\OSCE\設定\FileIndex.ini")
        For Each Row As String In File.ReadAllLines("c:\OSCE\設定\FileIndex.ini").Skip(1)
            Dim Fields As String() = Row.Split(","c)
            File.WriteAllText("c:\OSCE\" & Fields(4) & "\" & Fields(2), "")
        Next
    End Sub

    ''' <summary>A first start with the sound files in place: Form_Start's trial check, then FormMain.</summary>
    Function StartProgram() As Global.Project1.FormMain
        NewMachine()
        If Not File.Exists("c:\OSCE\設定\FileIndex.ini") Then InstallSoundFiles()
        Program.Form_Start.Show()
        Assert.True(Program.FormMain.Visible)
        Return Program.FormMain
    End Function

    ''' <summary>
    ''' Whether the form's window is mapped on the X display, as Mono's own record of the window
    ''' says (Visible can be False while the window is still shown), once pending messages have run.
    ''' </summary>
    Function Mapped(ByVal Window As Form) As Boolean
        Application.DoEvents()
        Dim Hwnd As Type = GetType(Form).Assembly.GetType("System.Windows.Forms.Hwnd")
        Return CBool(Hwnd.GetProperty("Mapped").GetValue(Hwnd.GetMethod("ObjectFromHandle").Invoke(Nothing, {Window.Handle})))
    End Function

    ''' <summary>Saves the settings as プログラム終了 does before it ends the program (SaveSetting is private).</summary>
    Sub SaveSettingsAsOnExit(ByVal Main As Global.Project1.FormMain)
        GetType(Global.Project1.FormMain).GetMethod("SaveSetting", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Main, Nothing)
    End Sub

    ''' <summary>The time of day Seconds from now, as the schedule writes it.</summary>
    Function At(ByVal Seconds As Integer) As String
        Return Format(DateAdd("s", Seconds, TimeOfDay), "HH:mm:ss")
    End Function

    ''' <summary>A schedule CSV: a header, the admin message row, then the cue rows.</summary>
    Sub WriteSchedule(ByVal FileName As String, ByVal Message As String, ByVal ParamArray Rows As String())
        File.WriteAllLines(FileName, {"メモ,端末1時刻,端末1番号,端末2時刻,端末2番号", Message & ",,,,"}.Concat(Rows))
    End Sub

    ''' <summary>Cue rows for terminal 1: one row for each (seconds from now, cue number).</summary>
    Function Cues(ByVal ParamArray SecondsAndCue As Integer()) As String()
        Return Enumerable.Range(0, SecondsAndCue.Length \ 2).Select(
            Function(N) (N + 1) & "," & At(SecondsAndCue(2 * N)) & "," & SecondsAndCue(2 * N + 1) & ",,").ToArray()
    End Function

    ''' <summary>The time of day that a cue row (from Cues) holds.</summary>
    Function TimeOf(ByVal Row As String) As String
        Return Row.Split(","c)(1)
    End Function

    ''' <summary>Chooses the terminal and presses リンク開始.</summary>
    Sub Link(ByVal Main As Global.Project1.FormMain, ByVal Terminal As Integer)
        Main.PC_ID.SelectedIndex = Terminal - 1
        Main.Cmd_Link.PerformClick()
    End Sub

    ''' <summary>The day's log of the terminal.</summary>
    Function DayLog(ByVal Terminal As Integer) As String
        Return "c:\OSCE\" & Format(Today, "MMdd") & "-log " & Terminal & ".log"
    End Function

    ''' <summary>Answers every message box that Body shows with Answer; returns their texts.</summary>
    Function Answering(ByVal Answer As DialogResult, ByVal Body As Action) As List(Of String)
        Dim Texts As New List(Of String)
        Using Watcher As New System.Windows.Forms.Timer With {.Interval = 100}
            AddHandler Watcher.Tick,
                Sub()
                    For Each Box As Form In Application.OpenForms.Cast(Of Form).Where(Function(F) F.GetType().Name = "MessageBoxForm" AndAlso F.DialogResult = DialogResult.None).ToList()
                        Texts.Add(CStr(Box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Box)))
                        Box.DialogResult = Answer
                    Next
                End Sub
            Watcher.Start()
            Body()
        End Using
        Return Texts
    End Function

    ''' <summary>Pumps the UI thread's messages, timers included, until Done or the seconds run out.</summary>
    Sub PumpUntil(ByVal Done As Func(Of Boolean), ByVal Seconds As Double)
        Dim Until As Date = Date.Now.AddSeconds(Seconds)
        Do Until Done() OrElse Date.Now > Until
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
    End Sub

End Module

''' <summary>The stand-in download server, started once for the test run; the program reaches it as its proxy.</summary>
Friend Module Site

    Private Server As UpdateServer.FileServer

    Sub UseSite()
        If Server Is Nothing Then
            Server = New UpdateServer.FileServer(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data"), 0)
            Net.WebRequest.DefaultWebProxy = New Net.WebProxy("127.0.0.1", Server.Port)
        End If
    End Sub

End Module

Friend Module AdminFolder

    ''' <summary>Chooses admin/sched.csv (or ScheduleFile) and the folder admin/ in Form_PCSetting (other-folder option) as the user does.</summary>
    Sub ChooseAdminSchedule(ByVal Main As Global.Project1.FormMain, Optional ByVal ScheduleFile As String = "admin/sched.csv")
        Directory.CreateDirectory("admin")
        If Not File.Exists(ScheduleFile) Then WriteSchedule(ScheduleFile, "")
        Main.PCSet.PerformClick()
        Program.Form_PCSetting.Op_ContFile(1).Checked = True
        Program.Form_PCSetting.Text_FileName.Text = ScheduleFile
        Program.Form_PCSetting.Text_FileFolder.Text = "admin/"
        Program.Form_PCSetting.Cmd_Close.PerformClick()
    End Sub

End Module
