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
            ' keeps its old value.
            Dim lTwoPowered As ArrayList = TwoPowered(Me.maData.Count)
            Dim lIsExactTwoPowered As Boolean = Convert.ToBoolean(lTwoPowered.Item(0))
            Dim liPower As Integer = Convert.ToInt32(lTwoPowered.Item(1))
            Dim lValueForOrdinarCount As Double = Math.Pow(2, liPower + 1)

                lar = New ArrayList
                If lIsExactTwoPowered = False Then
                    For lValueCount As Integer = Me.maData.Count To lValueForOrdinarCount - 1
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
        If Me.maFFT.Count > 0 Then
            Try
                larFFT = Me.maFFT.Clone
                ' Bin 0 is never picked. Values go through Convert.ToInt32 before comparing, so
                ' fractional differences are lost, and ties keep the lower index. Results are
                ' appended, so repeated calls accumulate.
                For m As Integer = 1 To iNoOfFrequencies
                    lFundamentalFrequency = 1
                    For n As Integer = 1 To larFFT.Count - 1
                        If Convert.ToInt32(larFFT.Item(lFundamentalFrequency)) < Convert.ToInt32(larFFT.Item(n)) Then
                            lFundamentalFrequency = n
                        End If
                    Next
                    ' Removing the winner shifts later bins down one place, so later rounds report
                    ' positions in the shortened list.
                    larFFT.RemoveAt(lFundamentalFrequency)
                    Me.maFundamentalFrequencies.Add(lFundamentalFrequency)
                Next
            Catch ex As Exception

            End Try
        End If
    End Sub
    Public Sub GetPitches()
        If Me.maFundamentalFrequencies.Count > 0 Then
            Dim lObject As Object
            Me.maPitches.Clear()
            For Each lObject In Me.maFundamentalFrequencies
                ' Each value is treated as a frequency in hertz: 69 + 12 * log2(f / 440), with
                ' 0.30103 as log10(2). 440 gives 69 and 880 gives 81.
                Me.maPitches.Add(69 + 12 * Math.Log10(Convert.ToDouble(lObject) / 440) / 0.30103)
            Next
        End If
    End Sub
#End Region

#Region "Utility Functions"


#End Region

End Class
