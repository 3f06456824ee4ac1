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
            ' PausePosition is overwritten for each playing line, so when several lines play it
            ' holds the position of the last one in box order.
            For Each LineNo As Integer In TickedLines()
                If MainForm.VaxSIPUserAgentOCX.IsWaveFilePlaying(LineNo) Then
                    PausePosition = MainForm.VaxSIPUserAgentOCX.PlayWavePosition(LineNo)
                    MainForm.VaxSIPUserAgentOCX.PlayWavePause(LineNo)
                    isPaused = True
                End If
            Next
            ' isPaused is set here but never cleared, so the label can stay shown from an earlier
            ' pause even when nothing was paused this time.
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
        ' OrElse stops at the first failure, so the format checks run only after ReadWavFile
        ' returns True. A zero or non-byte bit depth, zero channels or a zero rate is refused,
        ' which keeps the divisions below from dividing by zero.
        If Not ReadWavFile() OrElse myBitsPerSample Mod 8 <> 0 OrElse myBitsPerSample = 0 OrElse myChannels < 1 OrElse mySampleRate < 1 Then
            mbVoiceOpen = False
            MsgBox("The recording " & IO.Path.GetFileName(FileName) & " is missing, too short or not a wave file.", MsgBoxStyle.Exclamation, "View Signal")
            Return False
        End If
        miBitsPerSample = myBitsPerSample
        miChannels = myChannels
        miSamplingRate = mySampleRate
        ' Example: 8000 Hz gives 0.125 ms per sample, and the floor below stores 0.
        mdSamplingPeriod = 1000.0 / miSamplingRate
        miSamplingPeriod = CInt(Math.Floor(mdSamplingPeriod))
        ' For 16-bit mono this is 16 \ 8 = 2 bytes per step.
        miInputSampleSize = miBitsPerSample \ 8 * miChannels
        maAllSamples.Clear()
        maLabels.Clear()
        bAreaSelected = False
        lAreaSelectionNotification.Visible = False
        ' The last index is the data length less one step less one. Example: with 10 bytes and
        ' 2-byte steps, indices 0, 2, 4 and 6 are read, giving 4 samples.
        For Index As Integer = 0 To myData.Length - miInputSampleSize - 1 Step miInputSampleSize
            If miBitsPerSample = 16 Then
                ' 16-bit data is read as signed values from -32768 to 32767.
                maAllSamples.Add(CInt(BitConverter.ToInt16(myData, Index)))
            Else
                ' Any other depth is read as unsigned 8-bit, centred on 128 and scaled by 256.
                ' Byte 0 gives -32768, 128 gives 0 and 255 gives 32512.
                maAllSamples.Add((CInt(myData(Index)) - 128) * 256)
            End If
        Next
        ' Example: 16000 samples at 8000 Hz give 2.0 seconds.
        dTotalTime = maAllSamples.Count / CDbl(miSamplingRate)
        ' The time is rounded to tenths before formatting, so 2.04 s shows as 00:02.0.
        lblRecordTime.Text = TimeSpan.FromSeconds(Math.Round(dTotalTime, 1)).ToString("mm\:ss\.f")
        ' The view shows one page of miXMax columns; the scroll bar pans it over the whole file.
        dBytesAveraged = Math.Max(1.0, Math.Ceiling(maAllSamples.Count / CDbl(Math.Max(1, miXMax * 4))))
        hsbTimeScroll.Minimum = 0
        ' dBytesAveraged is the number of samples per drawn column, sized so the file spans about
        ' four pages. With miXMax 560 and 22400 samples it is 10, so one page covers 5600 samples.
        hsbTimeScroll.LargeChange = Math.Max(1, CInt(miXMax * dBytesAveraged))
        ' A small step is a tenth of a page, 560 samples in that example.
        hsbTimeScroll.SmallChange = Math.Max(1, hsbTimeScroll.LargeChange \ 10)
        ' The maximum is at least one page, so a short file still gives a valid range.
        hsbTimeScroll.Maximum = Math.Max(hsbTimeScroll.LargeChange, maAllSamples.Count)
        hsbTimeScroll.Value = 0
        mbVoiceOpen = True
        ShowVoicePitch()
        ' Setting Value does not raise Scroll, so the first page is drawn by calling the handler
        ' directly.
        hsbTimeScroll_Scroll(hsbTimeScroll, New ScrollEventArgs(ScrollEventType.First, 0))
        Return True
    End Function

    ''' <summary>
    ''' The voice gauge: each voiced stretch of the file goes through VTDSP (its FFT and strongest
    ''' frequencies). The bars show the share of stretches whose fundamental is low, medium or high;
    ''' the pitch fields hold the mean fundamental, its variation and its rise over the file.
    ''' </summary>
    Private Sub ShowVoicePitch()
        Const ChunkSize As Integer = 1024
        Dim Stretches As New ArrayList
        Dim Counts(2) As Integer
        dFPV = 0
        ' Only whole 1024-sample chunks are analysed. For example, 22400 samples give 21 chunks
        ' and leave a shorter tail unused.
        For First As Integer = 0 To maAllSamples.Count - ChunkSize Step ChunkSize
            Dim Peak As Integer = 0
            For Index As Integer = First To First + ChunkSize - 1
                Peak = Math.Max(Peak, Math.Abs(CInt(maAllSamples(Index))))
            Next
            ' A chunk whose loudest sample is under 1000, about 3% of full scale, is treated as
            ' silence and skipped.
            If Peak < 1000 Then Continue For
            Dim Dsp As New VTDSP
            Dsp.Data = maAllSamples.GetRange(First, ChunkSize)
            Dsp.GetFFT()
            Dsp.GetFundamentalFrequencies(3)
            If Dsp.FundamentalFrequencies.Count = 0 Then Continue For
            Dim Frequencies As New ArrayList
            For Each Bin As Object In Dsp.FundamentalFrequencies
                ' Each value is converted as an FFT bin index. Bin 20 at 8000 Hz over 1024 samples
                ' is 20 * 8000 / 1024 = 156.25 Hz.
                Frequencies.Add(Convert.ToDouble(Bin) * miSamplingRate / ChunkSize)
            Next
            Stretches.Add(Frequencies)
            ' The first frequency in the list is taken as the chunk's fundamental.
            Dim Fundamental As Double = CDbl(Frequencies(0))
            dFPV += Fundamental
            ' Below 165 Hz counts as low, 165 up to 255 as medium, and 255 or more as high. The
            ' 156.25 Hz example falls in the low bar.
            Counts(If(Fundamental < 165, 0, If(Fundamental < 255, 1, 2))) += 1
        Next
        ' With no voiced chunks, the mean stays 0.
        If Stretches.Count > 0 Then dFPV /= Stretches.Count
        dOPV = TraceIndividualVariations(Stretches)
        dPRR = TracePitchRaising(Stretches)
        Dim Bars() As ColorProgressBar.ColorProgressBar = {cpbLoudnessLow, cpbLoudnessMedium, cpbLoudnessHigh}
        For Third As Integer = 0 To 2
            ' Integer division truncates each share, so three equal counts give 33 each and the
            ' bars can sum to less than 100.
            Bars(Third).Value = If(Stretches.Count = 0, 0, Counts(Third) * 100 \ Stretches.Count)
        Next
        ' The score weighs low as 0, medium as 50 and high as 100. Two low, one medium and one
        ' high give (50 + 100) \ 4 = 37.
        miLoudness = If(Stretches.Count = 0, 0, (Counts(1) * 50 + Counts(2) * 100) \ Stretches.Count)
        strFPV = dFPV.ToString("0") & " Hz"
        strOPV = dOPV.ToString("0")
        strPRR = dPRR.ToString("0")
        lblLoudnessGauge.Text = "Voice Pitch " & strFPV & " (variation " & strOPV & ", rise " & strPRR & ")"
    End Sub

    ''' <summary>
    ''' Draws the page of the signal that starts at the scroll bar's position, with its time labels.
    ''' </summary>
    Private Sub hsbTimeScroll_Scroll(ByVal sender As Object, ByVal e As ScrollEventArgs) Handles hsbTimeScroll.Scroll
        ' Nothing is drawn until a file has loaded.
        If Not mbVoiceOpen Then Exit Sub
        miOffset = e.NewValue
        Dim PageTop As Integer = Panel1.Top + Panel1.Height
        ' The whole band between Panel1 and Panel3 is cleared across the form before each redraw.
        g.FillRectangle(Brushes.White, 0, PageTop, Me.ClientSize.Width, Panel3.Top - PageTop)
        g.DrawLine(Pens.Gray, miXOrigin, miYOrigin, miXOrigin + miXMax, miYOrigin)
        For Column As Integer = 0 To miXMax - 1
            ' Example: with offset 0 and 10 samples per column, column 3 reads samples 30 to 39.
            Dim First As Integer = miOffset + CInt(Column * dBytesAveraged)
            ' The range is capped at the sample count, so columns past the end of the file get a
            ' peak of 0 and draw a dot on the zero line.
            Dim Last As Integer = Math.Min(maAllSamples.Count, miOffset + CInt((Column + 1) * dBytesAveraged))
            Dim Peak As Integer = 0
            For Index As Integer = First To Last - 1
                Peak = Math.Max(Peak, Math.Abs(CInt(maAllSamples(Index))))
            Next
            ' Full scale 32768 maps to miMaxSampleValue pixels. With 130, a peak of 16384 draws 65
            ' pixels on each side of the zero line.
            Dim Height As Integer = Peak * miMaxSampleValue \ 32768
            ' Columns above miHighAmplitudeVoiceLevel, 117 in the setup example, are drawn red.
            g.DrawLine(If(Height > miHighAmplitudeVoiceLevel, Pens.Red, Pens.DarkBlue), miXOrigin + Column, miYOrigin - Height, miXOrigin + Column, miYOrigin + Height)
        Next
        If bAreaSelected Then
            Using Selection As New SolidBrush(Color.FromArgb(60, Color.Orange))
                ' The selection is kept in pixel columns, so it stays at the same screen place
                ' when the page scrolls.
                g.FillRectangle(Selection, iSelectionStartX, PageTop, Math.Max(1, iSelectionEndX - iSelectionStartX), Panel3.Top - PageTop)
            End Using
        End If
        For Each Mark As KeyValuePair(Of Integer, String) In maLabels
            ' Labels are kept by sample index. Sample 300 with offset 0 and 10 samples per column
            ' lands 30 pixels right of the origin; labels off the page are skipped.
            Dim X As Integer = miXOrigin + CInt((Mark.Key - miOffset) / dBytesAveraged)
            If X >= miXOrigin AndAlso X <= miXOrigin + miXMax Then
                g.DrawLine(Pens.Green, X, PageTop, X, Panel3.Top)
                g.DrawString(Mark.Value, Me.Font, Brushes.Green, X + 2, PageTop + 2)
            End If
        Next
        Dim Labels() As Label = {Lbl1, Lbl2, Lbl3, Lbl4, Lbl5}
        For Index As Integer = 0 To 4
            ' The five labels mark quarter points of the page. With offset 0, 560 columns of 10
            ' samples and 8000 Hz, Lbl3 reads 2800 / 8000 = 0.35s.
            Dim Seconds As Double = (miOffset + Index * miXMax * dBytesAveraged / 4) / miSamplingRate
            Labels(Index).Text = Seconds.ToString("0.00") & "s"
        Next
    End Sub

    ''' <summary>
    ''' While a recording plays, a line ticked joins it at the current position and a line unticked
    ''' stops.
    ''' </summary>
    Private Sub chkL_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkL1.CheckedChanged, chkL2.CheckedChanged, chkL3.CheckedChanged, _
            chkL4.CheckedChanged, chkL5.CheckedChanged, chkL6.CheckedChanged, chkL7.CheckedChanged, chkL8.CheckedChanged, chkL9.CheckedChanged, _
            chkL10.CheckedChanged, chkL11.CheckedChanged, chkL12.CheckedChanged, chkL13.CheckedChanged, chkL14.CheckedChanged, chkL15.CheckedChanged, _
            chkL16.CheckedChanged
        ' The check uses the text set by the status timer. When it is not "playing", a tick only
        ' changes what TickedLines returns.
        If lVoiceMode.Text <> "playing" Then Exit Sub
        Dim Box As CheckBox = CType(sender, CheckBox)
        ' The index comes from the box name: chkL12 gives 12 - 1 = 11, which matches TickedLines.
        Dim LineNo As Integer = CInt(Box.Name.Substring("chkL".Length)) - 1
        If Box.Checked Then
            Dim Position As Integer = 0
            ' The new box is already ticked but not yet playing. The position comes from the last
            ' playing line in box order and stays 0 if none is playing.
            For Each Playing As Integer In TickedLines()
                If MainForm.VaxSIPUserAgentOCX.IsWaveFilePlaying(Playing) Then Position = MainForm.VaxSIPUserAgentOCX.PlayWavePosition(Playing)
            Next
            ' The file is the selected recording's name with .wav added, under ProjectFolder.
            MainForm.SetFileForLine(LineNo, ProjectFolder & "\" & cmbRecordingsList.Text & ".wav")
            MainForm.PlayWave(LineNo, CheckPlayListen.Checked)
            ' The line starts first and is then moved to Position, so it joins at the point the
            ' other lines have reached.
            MainForm.PlayfromPause(LineNo, Position)
        Else
            MainForm.StopPlayFileForLine(LineNo)
        End If
    End Sub

    ''' <summary>
    ''' Shows every second whether the ticked lines play, are paused or stopped, and which file.
    ''' </summary>
    Private Sub tStatusNotification_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles tStatusNotification.Tick
        ' The mode starts as paused or stopped from isPaused, and any ticked line that is playing
        ' turns it to "playing".
        Dim Mode As String = If(isPaused, "paused", "stopped")
        For Each LineNo As Integer In TickedLines()
            If MainForm.VaxSIPUserAgentOCX.IsWaveFilePlaying(LineNo) Then Mode = "playing"
        Next
        ' chkL_CheckedChanged reads this text, so whether a line joins playback depends on the
        ' result of the last tick.
        lVoiceMode.Text = Mode
        statPBRecordState.Text = Mode
        statPBFileName.Text = cmbRecordingsList.Text
    End Sub

    ''' <summary>
    ''' A stretch of the drawn signal is selected by dragging across it.
    ''' </summary>
    Private Sub frmPlayBack_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Me.MouseDown
        ' Presses outside the drawn columns, or before a file is loaded, do not start a selection.
        If Not mbVoiceOpen OrElse e.X < miXOrigin OrElse e.X > miXOrigin + miXMax Then Exit Sub
        bMouseKeyIsPressed = True
        iSelectionStartX = e.X
        iSelectionEndX = e.X
    End Sub

    Private Sub frmPlayBack_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Me.MouseUp
        If Not bMouseKeyIsPressed Then Exit Sub
        bMouseKeyIsPressed = False
        ' The end is clamped to the drawn columns, and a drag to the left is swapped so that start
        ' never exceeds end.
        iSelectionEndX = Math.Max(miXOrigin, Math.Min(miXOrigin + miXMax, e.X))
        If iSelectionEndX < iSelectionStartX Then
            Dim Swap As Integer = iSelectionStartX
            iSelectionStartX = iSelectionEndX
            iSelectionEndX = Swap
        End If
        bAreaSelected = True
        lAreaSelectionNotification.Text = "Selection " & SampleTime(SampleAt(iSelectionStartX)) & " - " & SampleTime(SampleAt(iSelectionEndX))
        lAreaSelectionNotification.Visible = True
        ' The page is redrawn so the new selection shows.
        hsbTimeScroll_Scroll(hsbTimeScroll, New ScrollEventArgs(ScrollEventType.ThumbPosition, hsbTimeScroll.Value))
    End Sub

    Private Function SampleAt(ByVal X As Integer) As Integer
        ' Example: X 130 with origin 20, offset 0 and 10 samples per column gives sample 1100,
        ' capped at the sample count.
        Return Math.Min(maAllSamples.Count, miOffset + CInt((X - miXOrigin) * dBytesAveraged))
    End Function

    Private Function SampleTime(ByVal Sample As Integer) As String
        Return (Sample / CDbl(miSamplingRate)).ToString("0.00") & "s"
    End Function

    ''' <summary>
    ''' The selected samples as 16-bit values; the whole file when nothing is selected.
    ''' </summary>
    Private Function SelectedSamples() As Short()
        Dim First As Integer = If(bAreaSelected, SampleAt(iSelectionStartX), 0)
        Dim Last As Integer = If(bAreaSelected, SampleAt(iSelectionEndX), maAllSamples.Count)
        ' The array is sized Last - First, so a click without a drag gives an empty array.
        Dim Samples(Math.Max(0, Last - First) - 1) As Short
        For Index As Integer = 0 To Samples.Length - 1
            ' The value is clamped to the Short range before CShort converts it.
            Samples(Index) = CShort(Math.Max(-32768, Math.Min(32767, CInt(maAllSamples(First + Index)))))
        Next
        Return Samples
    End Function

    ''' <summary>
    ''' Writes samples as a 16-bit mono PCM wave file at the recording's rate.
    ''' </summary>
    Private Sub WriteWave(ByVal FileName As String, ByVal Samples() As Short)
        Using Writer As New IO.BinaryWriter(IO.File.Create(FileName))
            Writer.Write(System.Text.Encoding.ASCII.GetBytes("RIFF"))
            ' The RIFF size counts the 36 header bytes that follow this field plus the data. For
            ' example, 1000 samples give 36 + 2000 = 2036.
            Writer.Write(36 + Samples.Length * 2)
            Writer.Write(System.Text.Encoding.ASCII.GetBytes("WAVEfmt "))
            ' The fmt chunk is 16 bytes: format 1 (PCM), 1 channel, the rate, a byte rate of rate
            ' * 2, a block align of 2 and 16 bits.
            Writer.Write(16)
            Writer.Write(CShort(1))
            Writer.Write(CShort(1))
            Writer.Write(miSamplingRate)
            Writer.Write(miSamplingRate * 2)
            Writer.Write(CShort(2))
            Writer.Write(CShort(16))
            Writer.Write(System.Text.Encoding.ASCII.GetBytes("data"))
            ' The data chunk size is 2 bytes per sample.
            Writer.Write(Samples.Length * 2)
            For Each Sample As Short In Samples
                Writer.Write(Sample)
            Next
        End Using
    End Sub

    ''' <summary>
    ''' Labels the selected moment with a text of the user's; the labels are drawn over the signal.
    ''' </summary>
    Private Sub bLabel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bLabel.Click
        If Not bAreaSelected Then
            MsgBox("Select a moment of the signal first.", MsgBoxStyle.Information, "Label")
            Exit Sub
        End If
        ' The label is placed at the start of the selection.
        Dim LabelText As String = InputBox("Label for " & SampleTime(SampleAt(iSelectionStartX)) & ":", "Label").Trim()
        ' InputBox returns an empty string on Cancel, so a cancelled or blank entry adds no label.
        If LabelText = "" Then Exit Sub
        ' The label is stored by sample index, so it moves with the signal when the page scrolls.
        maLabels.Add(New KeyValuePair(Of Integer, String)(SampleAt(iSelectionStartX), LabelText))
        hsbTimeScroll_Scroll(hsbTimeScroll, New ScrollEventArgs(ScrollEventType.ThumbPosition, hsbTimeScroll.Value))
    End Sub

    Private Sub bSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bSave.Click
        If Not mbVoiceOpen Then Exit Sub
        ' If the save dialog is cancelled, nothing is written.
        If sfdWav.ShowDialog() <> DialogResult.OK Then Exit Sub
        WriteWave(sfdWav.FileName, SelectedSamples())
    End Sub

    ''' <summary>
    ''' Plays the selection (or the whole recording) through this computer's speaker.
    ''' </summary>
    Private Sub bPlay_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bPlay.Click
        If Not mbVoiceOpen Then Exit Sub
        ' The same temporary file is rewritten on every click.
        Dim Preview As String = IO.Path.Combine(IO.Path.GetTempPath(), "VoiceTalkPreview.wav")
        Try
            WriteWave(Preview, SelectedSamples())
            Dim Player As New System.Media.SoundPlayer(Preview)
            ' Play returns without waiting for the sound to finish. A failure while writing or
            ' starting the file is shown in a message.
            Player.Play()
        Catch ex As Exception
            MsgBox("The selection cannot be played here: " & ex.Message, MsgBoxStyle.Exclamation, "Play")
        End Try
    End Sub

End Class
