''' <summary>
''' Checks the signal code against directly worked sums: Fourier's transform is compared with a
''' plain discrete Fourier transform of sixteen samples, and VTDSP's peak search and pitch
''' conversion are compared with two tones of known frequency.
''' </summary>
<Collection("Windows")>
Public Class SignalTests

    <Fact>
    Public Sub ASixteenPointFftEqualsThePlainDft()
        Dim samples() As Double = {3, -1, 4, 1, -5, 9, 2, -6, 5, 3, -5, 8, 9, -7, 9, 3}
        Dim transform As New Fourier With {.Sign = 1}
        ' Data holds interleaved real and imaginary parts, so each real sample is followed by a
        ' zero imaginary part.
        For Each sample As Double In samples
            transform.Data.Add(sample)
            transform.Data.Add(0.0)
        Next
        transform.BuildFFT()
        For k As Integer = 0 To 15
            Dim re As Double = 0, im As Double = 0
            For n As Integer = 0 To 15
                ' With Sign 1, the expected sum uses plus sine; results are read back from Data as
                ' pairs.
                re += samples(n) * Math.Cos(2 * Math.PI * n * k / 16)
                im += samples(n) * Math.Sin(2 * Math.PI * n * k / 16)
            Next
            Assert.Equal(re, CDbl(transform.Data(2 * k)), 3)
            Assert.Equal(im, CDbl(transform.Data(2 * k + 1)), 3)
        Next
    End Sub

    <Fact>
    Public Sub TwoTonesAreFoundAtTheirBinsAndPitches()
        Dim dsp As New VTDSP
        For n As Integer = 0 To 1023
            dsp.Data.Add(8000 * Math.Sin(2 * Math.PI * 500 * n / 8000) + 4000 * Math.Sin(2 * Math.PI * 1500 * n / 8000))
        Next
        dsp.GetFFT()
        dsp.GetFundamentalFrequencies(2)
        ' A tone's bin is its frequency times 1024 over 8000: 500 Hz gives 64, and 1500 Hz gives
        ' 192.
        Assert.Equal({64.0, 192.0}, dsp.FundamentalFrequencies.Cast(Of Object)().Select(Function(bin) Convert.ToDouble(bin)).ToArray())
        dsp.GetPitches(8000)
        Assert.Equal(69 + 12 * Math.Log(500 / 440.0, 2), CDbl(dsp.Pitches(0)), 2)
        Assert.Equal(69 + 12 * Math.Log(1500 / 440.0, 2), CDbl(dsp.Pitches(1)), 2)
    End Sub

End Class
