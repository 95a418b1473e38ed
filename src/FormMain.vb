' Declares the designer-built half of the main window: name and time text box pairs for slots 7
' through 15, a current-entry pair, a memo box, buttons, menus and three timers, plus the
' form-level state that its event code shares. Schedule data lives in parallel arrays indexed by
' entry number, alongside a file index table and sound flags. Native declarations from winmm,
' kernel32 and user32 give the rest of the class sound playback, a millisecond clock, thread
' sleeps, key polling and window-handle queries. Option Strict Off lets the Object fields be
' late-bound and allows implicit narrowing conversions.
Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices
Imports Microsoft.VisualBasic.Compatibility.VB6

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class FormMain
    Inherits System.Windows.Forms.Form

#Region "Windows フォーム デザイナで作成されたコード "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		' InitializeComponent creates the controls; until it runs every WithEvents field below is
		' Nothing, so no control may be touched before this call.
		MyBase.New()
		'この呼び出しは Windows フォーム デザイナで必要です。
		InitializeComponent()
    End Sub
    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		' Disposing is True only for an explicit Dispose call, so managed components are released
		' only then and left alone on the finalizer path, while the base call below runs in both
		' cases.
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Windows フォーム デザイナで必要です。
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' WithEvents lets the class's Handles clauses attach to these timers and controls; assigning a
    ''' new instance to a field moves its handlers to that instance.
    ''' </summary>
    Public WithEvents Timer6 As System.Windows.Forms.Timer
    Public WithEvents Timer3 As System.Windows.Forms.Timer
	Public WithEvents PCSet As System.Windows.Forms.Button
    Public WithEvents Text_Memo As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Each slot from 15 down to 7 has a name box and a time box declared as a pair, with the
    ''' trailing number as the slot index.
    ''' </summary>
    Public WithEvents _TimeProg_Name_15 As System.Windows.Forms.TextBox
	Public WithEvents _TimeProg_Time_15 As System.Windows.Forms.TextBox
    Public WithEvents _TimeProg_Name_14 As System.Windows.Forms.TextBox
	Public WithEvents _TimeProg_Time_14 As System.Windows.Forms.TextBox
    Public WithEvents _TimeProg_Name_13 As System.Windows.Forms.TextBox
	Public WithEvents _TimeProg_Time_13 As System.Windows.Forms.TextBox
    Public WithEvents _TimeProg_Name_12 As System.Windows.Forms.TextBox
	Public WithEvents _TimeProg_Time_12 As System.Windows.Forms.TextBox
    Public WithEvents _TimeProg_Name_11 As System.Windows.Forms.TextBox
	Public WithEvents _TimeProg_Time_11 As System.Windows.Forms.TextBox
    Public WithEvents _TimeProg_Name_10 As System.Windows.Forms.TextBox
	Public WithEvents _TimeProg_Time_10 As System.Windows.Forms.TextBox
    Public WithEvents _TimeProg_Name_9 As System.Windows.Forms.TextBox
	Public WithEvents _TimeProg_Time_9 As System.Windows.Forms.TextBox
    Public WithEvents _TimeProg_Name_8 As System.Windows.Forms.TextBox
	Public WithEvents _TimeProg_Time_8 As System.Windows.Forms.TextBox
    Public WithEvents _TimeProg_Name_7 As System.Windows.Forms.TextBox
	Public WithEvents _TimeProg_Time_7 As System.Windows.Forms.TextBox
	Public WithEvents Panel2 As System.Windows.Forms.Panel
	Public WithEvents _CurrProg_15 As System.Windows.Forms.Label
	Public WithEvents _Label7_1 As System.Windows.Forms.Label
	Public WithEvents _Label7_3 As System.Windows.Forms.Label
	Public WithEvents TimeProg_NameNow As System.Windows.Forms.TextBox
	Public WithEvents TimeProg_TimeNow As System.Windows.Forms.TextBox
	Public WithEvents Panel1 As System.Windows.Forms.Panel
	Public WithEvents TimeProg_LastTime As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Cmd_FormStart As System.Windows.Forms.Button
	Public WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Public WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Public WithEvents スクリーンセーバー設定ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents Menu_ESC As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents Timer4 As System.Windows.Forms.Timer
    Public WithEvents ヘルプToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents ホームページへToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents 本プログラムについてToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents ユーザー登録ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents 利用期限の更新ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents バージョン情報ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents アップデート確認ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents 時計の自動同期ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents 時計の自動同期ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents タイムサーバーの設定を行う必要がありますToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
#End Region 

    ''' <summary>
    ''' VB array bounds are inclusive, so this holds 1001 rows (0 to 1000) of 41 columns (0 to 40);
    ''' the next three arrays share the 0 to 1000 index range.
    ''' </summary>
    Dim CurrentProgram_All(1000, 40) As String
    Dim CurrentProgram_Time(1000) As Date
    Dim CurrentProgram_Name(1000) As Integer
    Dim CurrentProgram_LineNum(1000) As Integer
    Dim ProgNum As Integer
    Dim NextProg As Integer
    Dim NewFileName As String
    Dim TimeAdj As Double = 0
    Dim ErrorCode As String
    Dim TimeUpdateCount As Short
    Dim ConnectOK As Boolean
    Dim OriginalMessage As String
    ''' <summary>
    ''' Under Option Strict Off, members used on these Object fields are resolved only at run time.
    ''' </summary>
    Dim dumy As Object
    Dim i As Long
    Dim j As Long
    Dim temp As Object
    Dim temp2 As Object
    Dim OnSound As Boolean = False
    Dim AfterSound As Boolean = False
    Public ContFileName As String = ""
    ''' <summary>
    ''' Bounds 0 to 50 by 0 to 5 give 51 rows of 6 strings each.
    ''' </summary>
    Public FileIndex(50, 5) As String

    ''' <summary>
    ''' PlaySound flags are combined with Or: 0 blocks until the sound ends, 1 returns at once, and
    ''' 1 Or 8 gives 9, which repeats the sound until another PlaySound call stops it.
    ''' </summary>
    Private Const SND_SYNC As Integer = 0
    Private Const SND_ASYNC As Integer = 1
    Private Const SND_NODEFAULT As Integer = 2
    Private Const SND_MEMORY As Integer = 4
    Private Const SND_LOOP As Integer = 8
    Private Const SND_NOSTOP As Integer = 16

    Public ESCstartTime As Long
    Dim MeHWND As IntPtr
    Dim ActiveHWND As IntPtr
    Dim ClipData As System.Windows.Forms.IDataObject

    ''' <summary>
    ''' The A alias selects the ANSI entry point, so the String arguments are marshalled as ANSI
    ''' text.
    ''' </summary>
    Private Declare Function PlaySound Lib "winmm.dll" Alias "PlaySoundA" (ByVal lpszName As String, ByVal hModule As Integer, ByVal dwFlags As Integer) As Integer
    ''' <summary>
    ''' Returns milliseconds since Windows started; held as Integer it turns negative after about
    ''' 24.8 days and wraps after about 49.7.
    ''' </summary>
    Private Declare Function timeGetTime Lib "winmm.dll" () As Integer
    ''' <summary>
    ''' Blocks the calling thread; on the UI thread the form neither repaints nor fires its timers
    ''' meanwhile.
    ''' </summary>
    Private Declare Sub Sleep Lib "kernel32" (ByVal dwMilliseconds As Integer)
    ''' <summary>
    ''' A negative result means the high bit is set, that is, the key is down at the moment of the
    ''' call.
    ''' </summary>
    Public Declare Function GetAsyncKeyState Lib "User32.dll" (ByVal vKey As Integer) As Short
    Private Declare Function GetActiveWindow Lib "USER32" () As IntPtr
    ''' <summary>
    ''' The text is written into lpString, so the caller must pass a string already at least cch
    ''' characters long; the return value is the number of characters copied.
    ''' </summary>
    Private Declare Function GetWindowText Lib "USER32" Alias "GetWindowTextA" (ByVal hWnd As IntPtr, ByVal lpString As String, ByVal cch As Integer) As Integer
    ''' <summary>
    ''' With bRevert False this returns a handle to an editable copy of the window menu; True
    ''' restores the default menu instead.
    ''' </summary>
    Public Declare Function GetSystemMenu Lib "user32" (ByVal hwnd As IntPtr, ByVal bRevert As Boolean) As IntPtr

End Class
