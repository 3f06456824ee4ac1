Option Strict On
Imports System.Threading.Thread
Imports System.IO
Imports System.Text
Imports System.Math

Imports System.Runtime.InteropServices


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPlayBack
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' InitializeComponent must run before any control field is used; until then every WithEvents
    ''' field below is Nothing.
    ''' </summary>
    Public Sub New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The components container is Nothing when the designer added no non-visual components.
        ' When disposing is False (finalizer path), managed objects must not be touched.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on both paths so the form's window handle and its controls are always
        ' released.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents lblSelectRoleplay As System.Windows.Forms.Label
    Friend WithEvents cmbLine As System.Windows.Forms.ComboBox
    Friend WithEvents lblSelRecforpb As System.Windows.Forms.Label
    Friend WithEvents cmbRecordingsList As System.Windows.Forms.ComboBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents pAverageLoudnessProgressBars As System.Windows.Forms.Panel
    Friend WithEvents cpbLoudnessLow As ColorProgressBar.ColorProgressBar
    Friend WithEvents cpbLoudnessHigh As ColorProgressBar.ColorProgressBar
    Friend WithEvents cpbLoudnessMedium As ColorProgressBar.ColorProgressBar
    Friend WithEvents Lbl1 As System.Windows.Forms.Label
    Friend WithEvents Lbl2 As System.Windows.Forms.Label
    Friend WithEvents Lbl3 As System.Windows.Forms.Label
    Friend WithEvents Lbl4 As System.Windows.Forms.Label
    Friend WithEvents Lbl5 As System.Windows.Forms.Label
    Friend WithEvents lblLoudnessGauge As System.Windows.Forms.Label
    Friend WithEvents lblRecordTime As System.Windows.Forms.Label
    Friend WithEvents tPlayScroll As System.Windows.Forms.Timer

#End Region

    'Flag used for PlayBack pause function
    Dim PausePosition As Integer
    Dim isPaused As Boolean = False

    Private miInputSampleSize As Integer
    ''' <summary>
    ''' These defaults describe 8-bit mono until changed. 8-bit PCM WAV samples are unsigned with
    ''' silence at 128, while 16-bit samples are signed and centred on 0.
    ''' </summary>
    Private miBitsPerSample As Integer = 8
    Private miChannels As Integer = 1
    Private mbDisplayEnvelope As Boolean
    Private mbDrawInput As Boolean
    Private miMinSampleValue As Integer
    Private miMaxSampleValue As Integer
    Private miSampleScale As Integer
    Private miXOrigin As Integer
    Private miYOrigin As Integer
    Private miXMax As Integer
    Private miYMax As Integer
    Private miHMargin As Integer
    Private miVMargin As Integer
    Private miXStep As Integer
    Private miStartIndex As Integer
    Private miEndIndex As Integer
    Private miOffset As Integer
    ''' <summary>
    ''' ArrayList stores items as Object, so with Option Strict On every read needs an explicit
    ''' conversion back to the sample type.
    ''' </summary>
    Private maSamples As New ArrayList() 'ArrayList to form the samples
    Private maAllSamples As New ArrayList() 'only show at open voice
    Private maTimeStamps As New ArrayList()
    Private miSamplingRate As Integer
    Private miSamplingPeriod As Integer 'in milliseconds
    ''' <summary>
    ''' At 8000 Hz one sample lasts 0.125 ms, which an Integer cannot hold (it becomes 0), so timing
    ''' that needs sub-millisecond steps must use this Double.
    ''' </summary>
    Private mdSamplingPeriod As Double  'in milliseconds, but with fractional value
    Private miFileBytePointer As Integer
    Private miHighAmplitudeVoicePercentage As Integer 'Used to calibrate the voice level relatively
    Private miHighAmplitudeVoiceLevel As Integer
    Private miOneThirdSampleValue As Integer
    Private miTwoThirdSampleValue As Integer
    ''' <summary>
    ''' Any value computed for it should be clamped to 0..100 before display.
    ''' </summary>
    Private miLoudness As Integer     'Can take on a range between 0 to 100

    Dim dOPV As Double, dFPV As Double, dPRR As Double      'Pitch Parameters
    Dim strOPV As String, strFPV As String, strPRR As String 'Pitch Parameters

    'Selection is used for playbacks best moment
    Private bAreaSelected As Boolean
    Private bMouseKeyIsPressed As Boolean
    Private iSelectionStartX, iSelectionEndX As Integer
    Private maLabels As New ArrayList()

    Private iWavPointer As Integer

    Private mbVoiceOpen As Boolean
    Private mstrSessionVoiceFileName As String
    'Used for generating panning effect in view sound image
    Private dBytesAveraged As Double
    Private dTotalTime As Double
    Private iLargeScrollDivisions As Integer

    'Graphics used for drawing (in loudness meter section)
    Private g As Graphics

#Region "Declare function used by PlayBack"


    'Player
    Dim myPath As String            ' name of wave file

    'Wave Header Information
    Dim myFormat As Short          ' PCM = 1
    Dim myChannels As Short        ' mono = 1
    Dim mySampleRate As Integer    ' Sampling Frequency
    ''' <summary>
    ''' For example, 8000 Hz mono 8-bit gives 8000 bytes per second, and 44100 Hz stereo 16-bit
    ''' gives 176400.
    ''' </summary>
    Dim myByteRate As Integer      ' Sampling Frequency * channels * bps/8
    ''' <summary>
    ''' One block holds one sample for every channel, interleaved. For 16-bit stereo a block is 4
    ''' bytes, and the data length should be a whole number of blocks.
    ''' </summary>
    Dim myBlockAlign As Short      ' channels * bps/8
    Dim myBitsPerSample As Short   ' 8 bit or 16 bit
    ''' <summary>
    ''' For example, 1000 samples of 16-bit mono is 2000 bytes.
    ''' </summary>
    Dim myDataSize As Integer      ' NumSamples * numChannels * bps/8
    Dim myHeader() As Byte        ' header data from wave file
    Dim myData() As Byte          ' data from wave file

#End Region

#Region "Declaration of functions for Media Player"
    ''' <summary>
    ''' MCI command strings return 0 on success and a nonzero error code otherwise. The length
    ''' passed must not exceed the StringBuilder's capacity, or the reply can overrun it.
    ''' </summary>
    <DllImport("winmm.dll")> _
    Public Shared Function mciSendString(ByVal lpstrCommand As String, ByVal lpstrReturnString As StringBuilder, ByVal uReturnLength As Integer, ByVal hwndCallback As Integer) As Integer
    End Function

    ''' <summary>
    ''' This turns a nonzero MCI error code into readable text in strMsg, up to the length given.
    ''' </summary>
    <DllImport("winmm.dll")> _
    Public Shared Function mciGetErrorString(ByVal l1 As Integer, ByVal strMsg As StringBuilder, ByVal l2 As Integer) As Integer
    End Function
#End Region

End Class
