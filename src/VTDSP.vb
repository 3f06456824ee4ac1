Public Class VTDSP

#Region "Member Variables"
    Private maFFT As New ArrayList
    Private maData As New ArrayList
    Private maFundamentalFrequencies As New ArrayList ' sorted LUT
    Private maPitches As New ArrayList ' sorted LUT (in pitch representation)
#End Region

#Region "Properties"
    Public Property Data() As ArrayList
        Get
            Return Me.maData
        End Get
        Set(ByVal Value As ArrayList)
            maData = Value
        End Set
    End Property
    Public ReadOnly Property FFT() As ArrayList
        Get
            Return Me.maFFT
        End Get
    End Property
    Public ReadOnly Property FundamentalFrequencies() As ArrayList
        Get
            Return Me.maFundamentalFrequencies
        End Get
    End Property
    Public ReadOnly Property Pitches() As ArrayList
        Get
            Return Me.maPitches
        End Get
    End Property
#End Region

#Region "Function Transforms"

    Public Sub GetFFT()
        Dim oFourier As New Fourier
        Try
            Dim lar As ArrayList
            ' Unless the count is an exact power of two, Data is zero-padded in place to
            ' 2^(rounded log2 + 1) entries: 5 samples pad to 8, 6 samples to 16. With no samples
            ' TwoPowered returns an empty list, the Item(0) lookup throws inside the Try and FFT
            ' is left empty.
            Dim lTwoPowered As ArrayList = TwoPowered(Me.maData.Count)
            Dim lIsExactTwoPowered As Boolean = Convert.ToBoolean(lTwoPowered.Item(0))
            Dim liPower As Integer = Convert.ToInt32(lTwoPowered.Item(1))
            Dim lValueForOrdinaryCount As Double = Math.Pow(2, liPower + 1)

                lar = New ArrayList
                If lIsExactTwoPowered = False Then
                    For lValueCount As Integer = Me.maData.Count To lValueForOrdinaryCount - 1
                        Me.maData.Add(0)
                    Next
                End If
                ' The buffer handed to Fourier holds two entries per sample, the sample and then a
                ' 0.
                For lCount As Integer = 0 To Me.maData.Count - 1
                    lar.Add(Me.maData.Item(lCount))
                    lar.Add(0)
                Next
                oFourier.Data = lar
                oFourier.Sign = 1
                oFourier.BuildFFT()
                oFourier.BuildSpectrum()
                Me.maFFT = oFourier.Spectrum
        Catch ex As Exception
            Me.maFFT = New ArrayList
        End Try
    End Sub

    Private Function TwoPowered(ByVal i As Integer) As ArrayList
        Dim lar As New ArrayList
        Dim lvaluePower As Double
        Try
            lvaluePower = Math.Log10(Convert.ToDouble(i)) / Math.Log10(2)
            If Convert.ToInt32(lvaluePower) = lvaluePower Then
                lar.Add(True)
                lar.Add(Convert.ToInt32(lvaluePower))
            Else
                lar.Add(False)
                lar.Add(Convert.ToInt32(lvaluePower))
            End If
        Catch ex As Exception

        End Try
        Return lar
    End Function

    Public Sub GetFundamentalFrequencies(ByVal iNoOfFrequencies As Integer)
        Dim lar As New ArrayList
        Dim larFFT As New ArrayList
        Dim lFundamentalFrequency As Double
        Me.maFundamentalFrequencies.Clear()
        If Me.maFFT.Count > 0 Then
            Try
                larFFT = Me.maFFT.Clone
                ' Bin 0 is never picked, and ties keep the lower index. Each call replaces the
                ' results of the one before.
                For m As Integer = 1 To iNoOfFrequencies
                    lFundamentalFrequency = 1
                    For n As Integer = 1 To larFFT.Count - 1
                        If Convert.ToDouble(larFFT.Item(lFundamentalFrequency)) < Convert.ToDouble(larFFT.Item(n)) Then
                            lFundamentalFrequency = n
                        End If
                    Next
                    ' The winner's level is dropped to the lowest, so later rounds pass it over and
                    ' every bin keeps its position.
                    larFFT.Item(lFundamentalFrequency) = Double.NegativeInfinity
                    Me.maFundamentalFrequencies.Add(lFundamentalFrequency)
                Next
            Catch ex As Exception

            End Try
        End If
    End Sub
    Public Sub GetPitches(ByVal iSamplingRate As Integer)
        If Me.maFundamentalFrequencies.Count > 0 Then
            Dim lObject As Object
            Me.maPitches.Clear()
            For Each lObject In Me.maFundamentalFrequencies
                ' Each bin is turned into hertz, f = bin * rate / (2 * FFT.Count), since the FFT
                ' holds the lower half of the transform's bins. Then 69 + 12 * log2(f / 440), with
                ' 0.30103 as log10(2). 440 Hz gives 69 and 880 Hz gives 81.
                Me.maPitches.Add(69 + 12 * Math.Log10(Convert.ToDouble(lObject) * iSamplingRate / (2 * Me.maFFT.Count) / 440) / 0.30103)
            Next
        End If
    End Sub
#End Region

#Region "Utility Functions"


#End Region

End Class
