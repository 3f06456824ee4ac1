<Collection("Windows")>
Public Class SignalTests

    <Fact>
    Public Sub ASixteenPointFftEqualsThePlainDft()
        Dim samples() As Double = {3, -1, 4, 1, -5, 9, 2, -6, 5, 3, -5, 8, 9, -7, 9, 3}
        Dim transform As New Fourier With {.Sign = 1}
        For Each sample As Double In samples
            transform.Data.Add(sample)
            transform.Data.Add(0.0)
        Next
        transform.BuildFFT()
        For k As Integer = 0 To 15
            Dim re As Double = 0, im As Double = 0
            For n As Integer = 0 To 15
                re += samples(n) * Math.Cos(2 * Math.PI * n * k / 16)
                im += samples(n) * Math.Sin(2 * Math.PI * n * k / 16)
            Next
            Assert.Equal(re, CDbl(transform.Data(2 * k)), 3)
            Assert.Equal(im, CDbl(transform.Data(2 * k + 1)), 3)
        Next
    End Sub

    <Fact>
    Public Sub TheSpectrumOfAToneStrongestAtItsFrequency()
        Dim dsp As New VTDSP
        For n As Integer = 0 To 1023
            dsp.Data.Add(10000 * Math.Sin(2 * Math.PI * 500 * n / 8000))
        Next
        dsp.GetFFT()
        dsp.GetFundamentalFrequencies(1)
        Assert.Equal(64.0, Convert.ToDouble(dsp.FundamentalFrequencies(0)) * 8000 / 1024 / (500 / 64.0), 3)
    End Sub

End Class
