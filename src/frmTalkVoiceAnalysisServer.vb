''' <summary>
''' Always-on-top window that repaints once per timer tick. It draws the most recent samples as an
''' envelope mirrored above and below a horizontal center line.
''' </summary>
Public Class frmTalkVoiceAnalysisServer

    Private miInputSampleSize As Integer       ' the size of an input audio sample in bytes
    Private miBitsPerSample As Integer = 8 ' number of bits per sample
    Private miChannels As Integer = 1       ' number of channels, 1 = Mono, 2 = Stereo

    Private mbDisplayEnvelope As Boolean       ' if yes, display with envelop
    Private mbDrawInput As Boolean             ' if we read all samples and ready to draw, we turn it on
    ' unset the flag and wait for next tick. This flag is to control that
    ' only one tick is processed at a given time.

    Private miMinSampleValue As Integer        ' the minimum and maximum values of a single 
    Private miMaxSampleValue As Integer        ' sample

    Private miSampleScale As Integer           ' ratio between sample range (255 for mono and 65535 for stereo)
    ' and the height of the screen minus margins

    ' These variables define the area, in pixels, on which the samples are drawn.
    ' A rectangle area defined by top-left point at (miXOrigin, miYOrigin),
    ' width miHMargin, and height miVMargin.
    Private miXOrigin As Integer
    Private miYOrigin As Integer
    Private miYMax As Integer
    Private miXMax As Integer

    ' Horizontal and vertical margins
    Private miHMargin As Integer
    Private miVMargin As Integer

    ' This is a constant (must be between 1 and 5 only. Otherwise, the signal does not
    ' look good)
    ' Determines drawing speed of the signal. Do not change it on run-time.
    Private miXStep As Integer

    ' A starting and ending indexes into the ArrayList that defines the samples
    ' subset to draw each time
    Private miStartIndex As Integer
    Private miEndIndex As Integer

    ' Samples offset. It stays 0, since the list keeps only the samples that are drawn.
    ' miXStep should be always equal to 1 in this program
    Private miOffset As Integer

    ' This ArrayList holds the last miXMax samples received
    Private maSamples As New ArrayList()

    Private g As Graphics

    Private miSamplingRate As Integer
    Private miSamplingPeriod As Integer
    Private mdSamplingPeriod As Double
    Private mstrSessionVoiceFileName As String


    Public Property SessionVoiceFileName() As String
        Get
            SessionVoiceFileName = mstrSessionVoiceFileName
        End Get
        Set(ByVal Value As String)
            mstrSessionVoiceFileName = Value
        End Set
    End Property


    Private Declare Function SetProcessWorkingSetSize Lib "kernel32.dll" (ByVal process As IntPtr, _
        ByVal minimumWorkingSetSize As Integer, _
        ByVal maximumWorkingSetSize As Integer) As Integer

    ''' <summary>
    ''' Forces a full collection and waits for finalizers. On NT-family systems, passing -1 for both
    ''' sizes then asks Windows to trim the process working set.
    ''' </summary>
    Public Shared Sub FlushMemory()
        GC.Collect()
        GC.WaitForPendingFinalizers()
        If Environment.OSVersion.Platform = PlatformID.Win32NT Then
            SetProcessWorkingSetSize(Diagnostics.Process.GetCurrentProcess.Handle, -1, -1)
        End If

    End Sub

    Private Sub frmTalkVoiceAnalysisServer_Load(ByVal sender As Object, _
                                     ByVal e As System.EventArgs) _
                                     Handles MyBase.Load

        miHMargin = 0
        miVMargin = 10
        miSampleScale = 5
        miXStep = 1
        miOffset = 0
        miXOrigin = miHMargin
        ' "/" is floating division, and the result is rounded when stored in an Integer. For
        ' example, Height 120 gives 120 / 2 - 10 = 50.
        miYOrigin = ((Height) / 2) - miVMargin
        ' With miHMargin at 0, one pixel column is used per visible sample across the full form
        ' Width, border included.
        miXMax = Width - miHMargin * 2
        miYMax = Height - miVMargin * 2
        miMinSampleValue = 0
        ' Half of the usable height caps the line height. For example, Height 120 gives miYMax 100
        ' and a cap of 50 pixels.
        miMaxSampleValue = miYMax / 2
        ' The Graphics object is created once here, and all drawing goes through it rather than
        ' through the PaintEventArgs graphics.
        g = CreateGraphics()

        mbDisplayEnvelope = True
        mbDrawInput = True
        tDraw.Enabled = True
        tDraw.Start()

        maSamples.Clear()

    End Sub

    ''' <summary>
    ''' Only the last miXMax samples are kept, and those are the ones drawn. For example, with
    ''' miXMax 761 the 762nd sample pushes out the oldest one.
    ''' </summary>
    Public Sub AddToBuffer(ByVal iSpkVal As Integer)
        maSamples.Add(iSpkVal)

        If maSamples.Count > miXMax Then
            maSamples.RemoveRange(0, maSamples.Count - miXMax)
        Else
            miOffset = 0
        End If
    End Sub

    Private Sub tDraw_Tick(ByVal sender As Object, _
        ByVal e As EventArgs) Handles tDraw.Tick

        DrawingGate()
    End Sub

    Private Sub DrawingGate()
        mbDrawInput = True
        ' Invalidate raises OnPaint, so the envelope is redrawn once per timer interval.
        Me.Invalidate()
    End Sub

    ' PAINT
    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)

        DrawSignal()

    End Sub


    Private Sub DrawSignal()
        Dim iCount As Integer

        Dim iLineHeight As Integer
        Dim pFirstTop As New Point(miXOrigin, miYOrigin)
        Dim pNextTop As New Point()
        Dim pFirstBottom As New Point(miXOrigin, miYOrigin)
        Dim pNextBottom As New Point()

        Dim midXMax As Integer = miXMax / 2

        Dim midXMaxOneFourth As Integer = miXMax / 4
        Dim midXMaxThreeFourth As Integer = (miXMax / 4) * 3


        Try
            ' Setting the flag just before the test makes every paint draw. The flag is cleared
            ' again after drawing.
            mbDrawInput = True

            If mbDrawInput Then
                iCount = maSamples.Count
                If iCount > 0 Then
                    miStartIndex = miOffset
                    miEndIndex = iCount - 1
                    pNextTop.X = pFirstTop.X
                    pNextBottom.X = pFirstBottom.X

                    ' A sample is scaled down by miSampleScale into a half height. For example, a
                    ' value of 120 gives 24 pixels above and 24 below the center line.
                    iLineHeight = CInt(maSamples(miStartIndex)) / miSampleScale
                    pNextTop.Y = miYOrigin - iLineHeight
                    pNextBottom.Y = miYOrigin + iLineHeight

                    ' Each sample advances both the top and bottom points by miXStep pixels, and a
                    ' segment is drawn from the previous point to the new one.
                    For iCount = miStartIndex To miEndIndex Step 1


                        iLineHeight = CInt(maSamples(iCount)) / miSampleScale
                        If iLineHeight > miMaxSampleValue Then
                            iLineHeight = miMaxSampleValue
                        End If
                        If mbDisplayEnvelope Then
                            pFirstTop = pNextTop

                            pNextTop.Y = miYOrigin - iLineHeight
                            pNextTop.X = pNextTop.X + miXStep

                            pFirstBottom = pNextBottom

                            pNextBottom.Y = miYOrigin + iLineHeight
                            pNextBottom.X = pNextBottom.X + miXStep

                        End If

                        g.DrawLine(Pens.Cyan, pFirstTop, pNextTop)
                        g.DrawLine(Pens.Cyan, pFirstBottom, pNextBottom)



                    Next

                    ' The grid is drawn after the signal so it lies on top. It consists of the
                    ' center axis plus vertical lines at one quarter, one half and three quarters
                    ' of the width. For example, miXMax 800 puts them at 200, 400 and 600.
                    g.DrawLine(New Pen(Color.Gainsboro, 1.0F), miXOrigin, miYOrigin, miXOrigin + miXMax, miYOrigin)
                    g.DrawLine(New Pen(Color.Gainsboro, 2.0F), miXOrigin + midXMax, miYOrigin - miYMax, miXOrigin + midXMax, miYOrigin + miYMax)

                    g.DrawLine(New Pen(Color.Gainsboro, 2.0F), miXOrigin + midXMaxOneFourth, miYOrigin - miYMax, miXOrigin + midXMaxOneFourth, miYOrigin + miYMax)
                    g.DrawLine(New Pen(Color.Gainsboro, 2.0F), miXOrigin + midXMaxThreeFourth, miYOrigin - miYMax, miXOrigin + midXMaxThreeFourth, miYOrigin + miYMax)


                End If
                mbDrawInput = False
            End If

        Catch ex As Exception
        End Try
    End Sub


    Private Function NormalizeSingleSignalValue(ByVal iValue As Integer) As Double
        Return iValue / 25
    End Function

End Class
