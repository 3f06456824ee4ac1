Option Strict On

Partial Public Class frmPlayBack
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The ticked line boxes, line index 0 to 15.
    ''' </summary>
    Private Function TickedLines() As List(Of Integer)
        Dim Lines As New List(Of Integer)
        Dim Boxes() As CheckBox = {chkL1, chkL2, chkL3, chkL4, chkL5, chkL6, chkL7, chkL8, chkL9, chkL10, chkL11, chkL12, chkL13, chkL14, chkL15, chkL16}
        For LineNo As Integer = 0 To Boxes.Length - 1
            If Boxes(LineNo).Checked Then Lines.Add(LineNo)
        Next
        Return Lines
    End Function

    ''' <summary>
    ''' Pauses the ticked lines and keeps the position (ms) that Play resumes from.
    ''' </summary>
    Private Sub Pause()
        Try
            For Each LineNo As Integer In TickedLines()
                If MainForm.VaxSIPUserAgentOCX.IsWaveFilePlaying(LineNo) Then
                    PausePosition = MainForm.VaxSIPUserAgentOCX.PlayWavePosition(LineNo)
                    MainForm.VaxSIPUserAgentOCX.PlayWavePause(LineNo)
                    isPaused = True
                End If
            Next
            lblPause.Visible = isPaused
            If isPaused Then lVoiceMode.Text = "paused"
        Catch ex As Exception
            LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub

    ''' <summary>
    ''' Reads a recording through ReadWavFile into the samples the view, the time labels, the scroll
    ''' bar and the gauge are drawn from. A file that is missing or too short is refused with a
    ''' message.
    ''' </summary>
    Public Function LoadWavFile(ByVal FileName As String) As Boolean
        mstrSessionVoiceFileName = FileName
        If Not ReadWavFile() OrElse myBitsPerSample Mod 8 <> 0 OrElse myBitsPerSample = 0 OrElse myChannels < 1 OrElse mySampleRate < 1 Then
            mbVoiceOpen = False
            MsgBox("The recording " & IO.Path.GetFileName(FileName) & " is missing, too short or not a wave file.", MsgBoxStyle.Exclamation, "View Signal")
            Return False
        End If
        miBitsPerSample = myBitsPerSample
        miChannels = myChannels
        miSamplingRate = mySampleRate
        mdSamplingPeriod = 1000.0 / miSamplingRate
        miSamplingPeriod = CInt(Math.Floor(mdSamplingPeriod))
        miInputSampleSize = miBitsPerSample \ 8 * miChannels
        maAllSamples.Clear()
        For Index As Integer = 0 To myData.Length - miInputSampleSize - 1 Step miInputSampleSize
            If miBitsPerSample = 16 Then
                maAllSamples.Add(CInt(BitConverter.ToInt16(myData, Index)))
            Else
                maAllSamples.Add((CInt(myData(Index)) - 128) * 256)
            End If
        Next
        dTotalTime = maAllSamples.Count / CDbl(miSamplingRate)
        lblRecordTime.Text = TimeSpan.FromSeconds(dTotalTime).ToString("mm\:ss\.f")
        ' The view shows one page of miXMax columns; the scroll bar pans it over the whole file.
        dBytesAveraged = Math.Max(1.0, Math.Ceiling(maAllSamples.Count / CDbl(Math.Max(1, miXMax * 4))))
        hsbTimeScroll.Minimum = 0
        hsbTimeScroll.LargeChange = Math.Max(1, CInt(miXMax * dBytesAveraged))
        hsbTimeScroll.SmallChange = Math.Max(1, hsbTimeScroll.LargeChange \ 10)
        hsbTimeScroll.Maximum = Math.Max(hsbTimeScroll.LargeChange, maAllSamples.Count)
        hsbTimeScroll.Value = 0
        mbVoiceOpen = True
        ShowLoudness()
        hsbTimeScroll_Scroll(hsbTimeScroll, New ScrollEventArgs(ScrollEventType.First, 0))
        Return True
    End Function

    ''' <summary>
    ''' The voice gauge: the share of the file's samples in the low, medium and high thirds of the
    ''' loudness range.
    ''' </summary>
    Private Sub ShowLoudness()
        Dim Counts(2) As Integer
        Dim Spoken As Integer = 0
        For Each Sample As Object In maAllSamples
            Dim Level As Integer = Math.Abs(CInt(Sample)) * 3 \ 32768
            If Math.Abs(CInt(Sample)) > 327 Then
                Counts(Math.Min(2, Level)) += 1
                Spoken += 1
            End If
        Next
        Dim Bars() As ColorProgressBar.ColorProgressBar = {cpbLoudnessLow, cpbLoudnessMedium, cpbLoudnessHigh}
        For Third As Integer = 0 To 2
            Bars(Third).Value = If(Spoken = 0, 0, Counts(Third) * 100 \ Spoken)
        Next
        miLoudness = If(Spoken = 0, 0, (Counts(1) * 50 + Counts(2) * 100) \ Spoken)
        lblLoudnessGauge.Text = "Voice Pitch " & miLoudness.ToString() & "%"
    End Sub

    ''' <summary>
    ''' Draws the page of the signal that starts at the scroll bar's position, with its time labels.
    ''' </summary>
    Private Sub hsbTimeScroll_Scroll(ByVal sender As Object, ByVal e As ScrollEventArgs) Handles hsbTimeScroll.Scroll
        If Not mbVoiceOpen Then Exit Sub
        miOffset = e.NewValue
        Dim PageTop As Integer = Panel1.Top + Panel1.Height
        g.FillRectangle(Brushes.White, 0, PageTop, Me.ClientSize.Width, Panel3.Top - PageTop)
        g.DrawLine(Pens.Gray, miXOrigin, miYOrigin, miXOrigin + miXMax, miYOrigin)
        For Column As Integer = 0 To miXMax - 1
            Dim First As Integer = miOffset + CInt(Column * dBytesAveraged)
            Dim Last As Integer = Math.Min(maAllSamples.Count, miOffset + CInt((Column + 1) * dBytesAveraged))
            Dim Peak As Integer = 0
            For Index As Integer = First To Last - 1
                Peak = Math.Max(Peak, Math.Abs(CInt(maAllSamples(Index))))
            Next
            Dim Height As Integer = Peak * miMaxSampleValue \ 32768
            g.DrawLine(If(Height > miHighAmplitudeVoiceLevel, Pens.Red, Pens.DarkBlue), miXOrigin + Column, miYOrigin - Height, miXOrigin + Column, miYOrigin + Height)
        Next
        Dim Labels() As Label = {Lbl1, Lbl2, Lbl3, Lbl4, Lbl5}
        For Index As Integer = 0 To 4
            Dim Seconds As Double = (miOffset + Index * miXMax * dBytesAveraged / 4) / miSamplingRate
            Labels(Index).Text = Seconds.ToString("0.00") & "s"
        Next
    End Sub

End Class
