Option Strict Off
Option Explicit On
Imports System.IO
Partial Public Class frmPlayBack
    Inherits System.Windows.Forms.Form
#Region "Fields"

    'Instance Level Private Variables

    'Storage spaces for the WAVf files
#End Region
#Region "Methods"
    Private Function TraceIndividualVariations(ByVal aSetOfArrayLists As ArrayList) As Double
        '  Check the estimates from several measurements and their variance
        Dim anEnum As Double
        Dim aVarianceEnum As Double
        Dim aMeasurementArray As ArrayList
        Dim aVarianceArray As ArrayList
        Dim aVarianceOfVariances As ArrayList = New ArrayList()
        Dim aSetMean As Double = 0.0
        Dim aSetVariance As Double = 0.0

        Try
            ' Fewer than two measurement lists give 0, the Double default.
            If aSetOfArrayLists.Count <= 1 Then Exit Function

            Dim aMinimalCount As Integer = Integer.MaxValue
            ' Only indices present in every list are compared, so the shortest list sets the
            ' count.
            For Each aMeasurementArray In aSetOfArrayLists
                If aMeasurementArray.Count < aMinimalCount Then aMinimalCount = aMeasurementArray.Count
            Next

            'Iterating
            Dim aCounter As Integer
            ' For each index this takes the population standard deviation across lists, then
            ' returns the mean of those. For example, [100,110] and [104,114] give 2 at both
            ' indices, so the result is 2.
            For aCounter = 0 To aMinimalCount - 1
                aSetMean = 0.0
                aSetVariance = 0.0
                'Iterating each sound array / average
                For Each aMeasurementArray In aSetOfArrayLists
                    aSetMean += Convert.ToDouble(aMeasurementArray(aCounter))
                Next
                'Calculate Mean
                aSetMean = (aSetMean / aSetOfArrayLists.Count)

                'Iterating each sound array
                For Each aVarianceArray In aSetOfArrayLists
                    aSetVariance += (aSetMean - Convert.ToDouble(aVarianceArray(aCounter))) ^ 2
                Next
                'Calculate variance for a chunk
                aSetVariance = Math.Sqrt((aSetVariance / aSetOfArrayLists.Count))
                aVarianceOfVariances.Add(aSetVariance)
            Next

            aSetMean = 0.0
            aSetVariance = 0.0
            'Calculate mean / average
            For Each anEnum In aVarianceOfVariances
                aSetMean += anEnum
            Next
            'Calculate Mean
            aSetMean = (aSetMean / aVarianceOfVariances.Count)

            For Each aVarianceEnum In aVarianceOfVariances
                aSetVariance += (aSetMean - aVarianceEnum) ^ 2
            Next

            'Calculate variance
            aSetVariance = Math.Sqrt((aSetVariance / aVarianceOfVariances.Count))

        Catch ex As Exception
        End Try
        Return aSetMean
    End Function

    Private Function TracePitchRaising(ByVal aSetOfArrayLists As ArrayList) As Double
        Dim aPitchRaisingDiff As ArrayList = New ArrayList()
        Dim aSetMean As Double = 0.0
        Dim aSetVariance As Double = 0.0

        Try
            ' Fewer than two lists give 0.
            If aSetOfArrayLists.Count <= 1 Then Exit Function
            Dim aMinimalCount As Integer = Integer.MaxValue
            For Each sound As ArrayList In aSetOfArrayLists
                If sound.Count < aMinimalCount Then aMinimalCount = sound.Count
            Next

            'Iterating
            For aCounter As Integer = 0 To aMinimalCount - 1
                Dim aFirstSound As ArrayList = CType(aSetOfArrayLists(0), ArrayList)
                Dim aCurrentSound As ArrayList = CType(aSetOfArrayLists(aSetOfArrayLists.Count - 1), ArrayList)

                aPitchRaisingDiff.Add((Convert.ToDouble(aCurrentSound(aCounter)) - Convert.ToDouble(aFirstSound(aCounter))))
            Next
            'Calculate mean / average
            For Each aRaising As Double In aPitchRaisingDiff
                aSetMean += aRaising
            Next
            'Calculate Mean
            aSetMean = (aSetMean / aPitchRaisingDiff.Count)

            'Calculate variance
            For Each aValue As Double In aPitchRaisingDiff
                aSetVariance += (aSetMean - aValue) ^ 2
            Next

            'Calculate variance
            aSetVariance = Math.Sqrt((aSetVariance / aPitchRaisingDiff.Count))

        Catch ex As Exception
            'unable to calc average value
        End Try
        Return aSetMean
    End Function

    '   Prepare all of the recorded WAV file parameters.
    Public Function ReadWavFile() As Boolean
        'This Function will return True on successful read.
        'Using the FIleInfo Object will allow me to Monitor the length of the WAV file now, as well as in real time.
        If mstrSessionVoiceFileName.Length = 0 Then Return False
        If File.Exists(mstrSessionVoiceFileName) = False Then Return False

        Dim aWAVfileInfo As New FileInfo(mstrSessionVoiceFileName)
        Using fsWAVfileStream As FileStream = aWAVfileInfo.OpenRead()
            Dim aFileLength As Long = fsWAVfileStream.Length

            If aFileLength < 44 Then
                'Guard Case Basic WAV Header is 44 bytes.
                'There is something wrong with the WAV file in this case.
                Return False
            End If

            'Read the 44 Byte header from the WAV file
            Dim aDataArray(43) As Byte

            Try
                fsWAVfileStream.Read(aDataArray, 0, 44)
                myHeader = aDataArray
                'WAV file header has 3 sections: RIFF header / WAVE header / Audio header
                'Audio header
                myFormat = BitConverter.ToInt16(aDataArray, 20) 'Audio format usually 1 for PCM
                myChannels = BitConverter.ToInt16(aDataArray, 22) '22 - Number of channels 1 - Monno / 2 - Stereo
                mySampleRate = BitConverter.ToInt32(aDataArray, 24) '24 - Sample Rate 32bit - 44100 / 16bit - 16000
                myByteRate = BitConverter.ToInt32(aDataArray, 28) '28 - Byte Rate AudioFormat * NumChannels * SampleRate * BitsPerSample / 8
                myBlockAlign = BitConverter.ToInt16(aDataArray, 32) '32 - Block align NumChannels * BitsPerSample/8
                myBitsPerSample = BitConverter.ToInt16(aDataArray, 34) '34 - Bits Per Sample 8bits 45 - 16bits
                'The size of the Audio data in Bytes: all that follows the 44 byte header.
                myDataSize = CInt(aFileLength - 44)
            Catch ex As Exception
                Return False 'something went wrong with the WAV file. Returns a False value.
            End Try

            ' A file of no more than its header leaves no audio to read.
            If myDataSize <= 0 Then Return False
            ' A VB array bound is the upper index, so this buffer holds myDataSize + 1 bytes and its
            ' last byte stays zero.
            Dim aDataArray1(myDataSize) As Byte

            Try
                'read the actual voice recordings from this file. Always stated after the 43rd Byte from the beginning of the file.
                fsWAVfileStream.Read(aDataArray1, 0, myDataSize)

                Try
                    ' myData is Nothing on the first read, so Clear throws; the inner Try swallows
                    ' that and lets the new data still be stored.
                    Array.Clear(myData, 0, myData.Length)
                Catch
                End Try

                myData = aDataArray1.Clone()
            Catch ex As Exception
                Return False
            End Try

            Return True
        End Using
    End Function
    Private Sub btnViewSpectrum_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnViewSpectrum.Click
        Try
            ' A Text equal to this type name is a data row, not a recording name, so it is not
            ' opened as a file.
            If cmbRecordingsList.Items.Count > 0 And cmbRecordingsList.Text <> "System.Data.DataRowView" Then
                LoadWavFile(Common.ProjectFolder + "\" + cmbRecordingsList.Text + ".wav")
            Else
                MsgBox("No Recorded files!", MsgBoxStyle.Information)
            End If
        Catch
        End Try
    End Sub
    Private Sub tPlayScroll_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tPlayScroll.Tick
        'Move the Scroll bars IF we are playing back the recording 
        'AND we can scroll down the bar (max not yet reached) 
        If lVoiceMode.Text = "playing" And hsbTimeScroll.Value < (hsbTimeScroll.Maximum - hsbTimeScroll.LargeChange) Then
            hsbTimeScroll.Value += hsbTimeScroll.LargeChange
            ' Setting Value in code does not raise the Scroll event, so the handler is called
            ' directly to keep the view in step.
            hsbTimeScroll_Scroll(sender, New System.Windows.Forms.ScrollEventArgs(System.Windows.Forms.ScrollEventType.SmallIncrement, hsbTimeScroll.Value))
        Else

        End If
    End Sub
#End Region
End Class
