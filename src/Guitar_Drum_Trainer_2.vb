' Declares an audio player window built on the BassLib2 library. It has controls for opening a
' file, play, pause and stop, seeking, skipping, loop start and end points, speed, pitch, volume,
' pan and sixteen equalizer scrollbars. Fields hold stream handles, length and sample rate, and
' three 18-slot equalizer arrays. Main runs a new instance as the application's message loop. The
' constructor builds the controls, passes False to enableControls, and only then sets gLoaded.
' Dispose releases the designer's component container before deferring to the base form.
#Region "Imports"
Imports System
Imports System.Runtime.InteropServices 'DLL Import
Imports System.Timers
Imports System.Threading.Timer
Imports System.ComponentModel
Imports System.Math
Imports System.Drawing
Imports System.Design
Imports System.Drawing.Design
Imports System.Windows.Forms
Imports System.Windows.Forms.Control
Imports System.Windows.Forms.Form
Imports System.Windows
Imports systemxml = System.Xml
Imports BassLib2
#End Region

Partial Public Class Guitar_Drum_Trainer_2
    Inherits System.Windows.Forms.Form

#Region "Controls"
    Friend WithEvents btnSkipM10 As System.Windows.Forms.Button
    Friend WithEvents btnSkipCustom As System.Windows.Forms.Button
    Friend WithEvents nudSpeed As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnSkipM5 As System.Windows.Forms.Button
    Friend WithEvents btnHalfSpeed As System.Windows.Forms.Button
    Friend WithEvents nudVol As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnNormalSpeed As System.Windows.Forms.Button
    Friend WithEvents btnSkipM2 As System.Windows.Forms.Button
    Friend WithEvents btnDoubleSpeed As System.Windows.Forms.Button
    Friend WithEvents nudSkipCustom As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnSkipP10 As System.Windows.Forms.Button
    Friend WithEvents dlgOpen As System.Windows.Forms.OpenFileDialog
    Friend WithEvents btnSkipP5 As System.Windows.Forms.Button
    Friend WithEvents txtFileName As System.Windows.Forms.TextBox
    Friend WithEvents lblFileName As System.Windows.Forms.Label
    Friend WithEvents lblSkipSec As System.Windows.Forms.Label
    Friend WithEvents btnSkipP2 As System.Windows.Forms.Button
    Friend WithEvents lblSkip As System.Windows.Forms.Label
    Friend WithEvents uscrVolume As Infragistics.Win.UltraWinScrollBar.UltraScrollBar
    Friend WithEvents lblVolume As System.Windows.Forms.Label
    Friend WithEvents btnOpen As System.Windows.Forms.Button
    ''' <summary>
    ''' tmrTimer is a System.Timers.Timer, which raises Elapsed on a thread-pool thread unless its
    ''' SynchronizingObject is set. tmrExit further down is a Windows Forms timer and ticks on the
    ''' UI thread instead.
    ''' </summary>
    Friend WithEvents tmrTimer As System.Timers.Timer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnStop As System.Windows.Forms.Button
    Friend WithEvents uscrSeek As Infragistics.Win.UltraWinScrollBar.UltraScrollBar
    Friend WithEvents upgProgress As Infragistics.Win.UltraWinProgressBar.UltraProgressBar
    Friend WithEvents btnPlay As System.Windows.Forms.Button
    Friend WithEvents mnuItemFile As System.Windows.Forms.MenuItem
    Friend WithEvents btnPause As System.Windows.Forms.Button
    Friend WithEvents mnuMainMenu As System.Windows.Forms.MainMenu
    Friend WithEvents btnSetStart As System.Windows.Forms.Button
    Friend WithEvents btnSetEnd As System.Windows.Forms.Button
    Friend WithEvents pgrProperties As System.Windows.Forms.PropertyGrid
    Friend WithEvents txtEndLoop As System.Windows.Forms.TextBox
    Friend WithEvents txtStartLoop As System.Windows.Forms.TextBox
    Friend WithEvents pnlPlayer As System.Windows.Forms.Panel
    Friend WithEvents lblPlusMinusSign As System.Windows.Forms.Label
    Friend WithEvents lblPercentSign As System.Windows.Forms.Label
    Friend WithEvents nudPitch As System.Windows.Forms.NumericUpDown
    Friend WithEvents pnlProperties As System.Windows.Forms.Panel
    Friend WithEvents uscrEndLoop As Infragistics.Win.UltraWinScrollBar.UltraScrollBar
    Friend WithEvents uscrStartLoop As Infragistics.Win.UltraWinScrollBar.UltraScrollBar
    Friend WithEvents chkLoop As System.Windows.Forms.CheckBox
    Friend WithEvents lblPitchShifter As System.Windows.Forms.Label
    Friend WithEvents upgSpeed As Infragistics.Win.UltraWinProgressBar.UltraProgressBar
    Friend WithEvents uscrPan As Infragistics.Win.UltraWinScrollBar.UltraScrollBar
    Friend WithEvents lblPan As System.Windows.Forms.Label
    Friend WithEvents lblSetStartLoopSecs As System.Windows.Forms.Label
    Friend WithEvents mnuDonate As System.Windows.Forms.MenuItem
    Friend WithEvents lblSetEndLoopSecs As System.Windows.Forms.Label
    Friend WithEvents btnGoLoopStart As System.Windows.Forms.Button
    Friend WithEvents btnGoLoopEnd As System.Windows.Forms.Button
    ''' <summary>
    ''' The sixteen equalizer scrollbars are lettered A through P, but they are declared out of
    ''' order (F and H come later), so their order here does not reflect their letters.
    ''' </summary>
    Friend WithEvents uscrEqA As Infragistics.Win.UltraWinScrollBar.UltraScrollBar
    Friend WithEvents uscrEqB As Infragistics.Win.UltraWinScrollBar.UltraScrollBar
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents uscrEqC As Infragistics.Win.UltraWinScrollBar.UltraScrollBar
    Friend WithEvents uscrEqD As Infragistics.Win.UltraWinScrollBar.UltraScrollBar
    Friend WithEvents uscrEqE As Infragistics.Win.UltraWinScrollBar.UltraScrollBar
    Friend WithEvents uscrEqG As Infragistics.Win.UltraWinScrollBar.UltraScrollBar
    Friend WithEvents uscrEqI As Infragistics.Win.UltraWinScrollBar.UltraScrollBar
    Friend WithEvents uscrEqJ As Infragistics.Win.UltraWinScrollBar.UltraScrollBar
    Friend WithEvents uscrEqK As Infragistics.Win.UltraWinScrollBar.UltraScrollBar
    Friend WithEvents uscrEqL As Infragistics.Win.UltraWinScrollBar.UltraScrollBar
    Friend WithEvents uscrEqM As Infragistics.Win.UltraWinScrollBar.UltraScrollBar
    Friend WithEvents uscrEqN As Infragistics.Win.UltraWinScrollBar.UltraScrollBar
    Friend WithEvents uscrEqO As Infragistics.Win.UltraWinScrollBar.UltraScrollBar
    Friend WithEvents uscrEqF As Infragistics.Win.UltraWinScrollBar.UltraScrollBar
    Friend WithEvents uscrEqP As Infragistics.Win.UltraWinScrollBar.UltraScrollBar
    Friend WithEvents nudPan As System.Windows.Forms.NumericUpDown
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents btnVis As System.Windows.Forms.Button
    Friend WithEvents btnZeroEq As System.Windows.Forms.Button
    Friend WithEvents mnuExit As System.Windows.Forms.MenuItem
    Friend WithEvents tmrExit As System.Windows.Forms.Timer
    Friend WithEvents ttpTips As System.Windows.Forms.ToolTip
    Friend WithEvents uscrEqH As Infragistics.Win.UltraWinScrollBar.UltraScrollBar
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter

#End Region

    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Both stream handles are plain integers that start at 0 until code elsewhere assigns them.
    ''' </summary>
    Dim strm As Integer = 0
    Dim strmFX As Integer = 0
    Dim RetVal As Integer = 0
    Dim BB As BassLib2.Bass.BassBool
    Dim TimeLapse As Integer = 0
    ''' <summary>
    ''' The three BassLib2 objects are created by field initializers. In Visual Basic these run
    ''' right after MyBase.New in the constructor, so they exist before InitializeComponent builds
    ''' any control.
    ''' </summary>
    Dim Bass As BassLib2.Bass = New BassLib2.Bass()
    Dim BassWMA As BassLib2.BassWMA = New BassLib2.BassWMA()
    Dim BassFX As BassLib2.BassFX = New BassLib2.BassFX()
    Dim oTag As Object
    Dim Bass_info As BassLib2.Bass.BASS_CHANNELINFO = New BassLib2.Bass.BASS_CHANNELINFO()
    ''' <summary>
    ''' Assigning Nothing to an Integer yields 0, so strmLength and SampleRate also start at 0.
    ''' </summary>
    Dim strmLength As Integer = Nothing
    Dim SampleRate As Integer = Nothing
    Dim CI As BassLib2.Bass.BASS_CHANNELINFO
    ''' <summary>
    ''' An upper bound of 17 gives 18 elements, indexed 0 to 17. Freq, EQHandle and Bands share that
    ''' range, so one index can address the same band in all three arrays.
    ''' </summary>
    Dim Freq(17) As Integer 'this array will hold the band frequencies
    Dim EQHandle(17) As Integer 'this array will hold the handles for the 18 bands
    Dim Bands(17) As BassLib2.Bass.BASS_FXPARAMEQ
    Dim gLoaded As Boolean = False
    Dim VisWin As frmVis


    ''' <summary>
    ''' Windows Forms needs a single-threaded apartment for COM-based features such as
    ''' OpenFileDialog, so the entry thread is marked STAThread.
    ''' </summary>
    <STAThread()> _
    Public Shared Sub Main()
        ' Initialize the form
        System.Windows.Forms.Application.Run(New Guitar_Drum_Trainer_2())
    End Sub
    Public Sub New()
        MyBase.New()
        'Create the form and the components 
        InitializeComponent()
        ' This call runs after InitializeComponent, because enableControls is passed False only
        ' once the controls exist.
        enableControls(False)
        ' gLoaded reads False throughout InitializeComponent and the enableControls call. It
        ' becomes True only when construction has finished, so it tells whether the form is still
        ' being set up.
        gLoaded = True
    End Sub

	#Region " Windows Form Designer generated code "

	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		' disposing is True only on an explicit Dispose call. On the finalizer path the managed
		' component container is left alone.
		If disposing Then
			' components stays Nothing when the designer adds no container-owned components, so it
			' is checked before use.
			If Not (components Is Nothing) Then
				components.Dispose()
			End If
		End If
		' The base form's Dispose runs in both cases, whether or not disposing was True.
		MyBase.Dispose(disposing)
	End Sub

#End Region

	
End Class
