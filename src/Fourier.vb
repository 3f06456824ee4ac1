' Computes fast Fourier transforms in place with an iterative radix-2 scheme: a bit-reversal
' reordering pass, then butterfly passes whose twiddle factors come from a sine recurrence. The
' instance path runs Data (interleaved real and imaginary values) through BuildFFT, which writes
' the result back into Data; BuildSpectrum then appends a decibel magnitude per complex bin to
' Spectrum. Fourier1 does the same complex transform on a 1-based Double array passed in. RealFT
' transforms real samples by running Fourier1 on them as half as many complex values and
' separating the result.
Option Strict On
Option Explicit On 

Public Class Fourier

    ''' <summary>
    ''' These counters and trigonometric working values are class-level and reused by BuildFFT on
    ''' every call; Fourier1 and RealFT declare same-named locals that shadow them.
    ''' </summary>
    Private n As Long
    Private mmax As Long
    Private m As Long
    Private j As Long
    Private istep As Long
    Private i As Long
    Private wtemp As Double
    Private wr As Double
    Private wpr As Double
    Private wpi As Double
    Private wi As Double
    Private theta As Double
    Private tempr As Double
    Private tempi As Double
    ''' <summary>
    ''' Even indexes hold real parts and odd indexes imaginary parts; BuildFFT replaces the contents
    ''' with the transformed values as Singles in the same layout.
    ''' </summary>
    Private aData As New ArrayList
    Private aSpectrum As New ArrayList
    ''' <summary>
    ''' Used as the sign of the twiddle angle; left at its default of 0 the angle is 0, so every
    ''' butterfly multiplies by 1.
    ''' </summary>
    Private iSignValue As Integer

    Public Property Data() As ArrayList
        Get
            Return (aData)
        End Get
        Set(ByVal value As ArrayList)
            aData = value
        End Set
    End Property

    Public Property Spectrum() As ArrayList
        Get
            Return (aSpectrum)
        End Get
        Set(ByVal value As ArrayList)
            aSpectrum = value
        End Set
    End Property

    Public Property Sign() As Integer
        Get
            Return (iSignValue)
        End Get
        Set(ByVal value As Integer)
            iSignValue = value
        End Set
    End Property

    Sub BuildFFT()
        Dim aTmpData(aData.Count - 1) As Single
        Dim tSwap As Single

        ' Each element goes through Convert.ToSingle, so a value that can't be converted throws
        ' before any reordering starts.
        For i = 0 To aData.Count - 1
            aTmpData(CInt(i)) = Convert.ToSingle(aData(CInt(i)))
        Next

            n = aData.Count
            ' Bit-reversal pass: j walks the reversed index of i, and each pair is swapped once
            ' when j > i; with n = 8 the walk swaps complex values 1 and 2 (slots 2,3 with 4,5).
            j = 1

        For i = 1 To n - 1 Step 2
            If (j > i) Then
                tSwap = aTmpData(CInt(j - 1))
                aTmpData(CInt(j - 1)) = aTmpData(CInt(i - 1))
                aTmpData(CInt(i - 1)) = tSwap
                tSwap = aTmpData(CInt(j))
                aTmpData(CInt(j)) = aTmpData(CInt(i))
                aTmpData(CInt(i)) = tSwap
            End If

            m = CLng(n / 2)

            Do While ((m >= 2) And (j > m))
                j -= m
                m = CLng(m / 2)
            Loop

            j += m

        Next

        ' mmax counts array slots (two per complex value); each pass merges transforms of mmax/2
        ' values into ones twice as long, doubling until it reaches n.
        mmax = 2

        Do While (n > mmax)

            istep = mmax << 1
            theta = iSignValue * (2 * Math.PI / (mmax))
            wtemp = Math.Sin(0.5 * theta)
            ' wpr = -2 sin²(θ/2) equals cos θ − 1 and wpi = sin θ, so the update below rotates
            ' (wr, wi) by θ; with mmax = 2 and Sign = 1, θ = π gives wpr = -2.
            wpr = -(2.0 * wtemp * wtemp)
            wpi = Math.Sin(theta)
            wr = 1
            wi = 0

            For m = 1 To mmax - 1 Step 2
                For i = m To n Step istep
                    j = i + mmax
                    ' tempr and tempi form the complex product of the twiddle (wr, wi) with the
                    ' value at j; slot i gets the sum and slot j the difference.
                    tempr = wr * aTmpData(CInt(j - 1)) - wi * aTmpData(CInt(j))
                    tempi = wr * aTmpData(CInt(j)) + wi * aTmpData(CInt(j - 1))
                    aTmpData(CInt(j - 1)) = CSng(aTmpData(CInt(i - 1)) - tempr)
                    aTmpData(CInt(j)) = CSng(aTmpData(CInt(i)) - tempi)
                    aTmpData(CInt(i - 1)) = CSng(aTmpData(CInt(i - 1)) + tempr)
                    aTmpData(CInt(i)) = CSng(aTmpData(CInt(i)) + tempi)
                Next

                wtemp = wr
                wr = (wr * wpr) - (wi * wpi) + wr
                wi = (wi * wpr) + (wtemp * wpi) + wi
            Next

            mmax = istep

        Loop

        ' Data now holds boxed Singles rather than its original element type.
        aData.Clear()
        aData.AddRange(aTmpData)

    End Sub

    ''' <summary>
    ''' Results are appended without clearing Spectrum, so repeated calls accumulate entries.
    ''' </summary>
    Sub BuildSpectrum()

        ' The bound covers the first half of Data; with 8 entries it is CInt(3), so i takes 0 and
        ' 2 and two bins are produced.
        For i As Integer = 0 To CInt((aData.Count / 2) - 1) Step 2

            ' Magnitude in decibels: the pair (3, 4) gives √25 = 5 and 20·log10(5) ≈ 13.98; a zero
            ' pair gives negative infinity.
            aSpectrum.Add(20 * Math.Log10(Math.Sqrt((Math.Pow(Convert.ToDouble(aData(i)), 2)) + Math.Pow(Convert.ToDouble(aData(i + 1)), 2))))

        Next
    End Sub

    ''' <summary>
    ''' Complex transform in place over data(1) to data(2*nn), with data(0) unused, so the array
    ''' needs at least 2*nn + 1 elements; isign sets the direction.
    ''' </summary>
    Sub Fourier1(ByVal data() As Double, ByVal nn As Long, ByVal isign As Integer)
        Dim n As Long
        Dim j As Long
        Dim m As Long
        Dim i As Long
        Dim mmax As Long
        Dim istep As Long
        Dim tempr As Double
        Dim tempi As Double

        Dim wtemp As Double
        Dim wr As Double
        Dim wpr As Double
        Dim wpi As Double
        Dim wi As Double
        Dim theta As Double

        n = 2 * nn

        j = 1

        For i = 1 To n - 1 Step 2
            If (j > i) Then
                tempr = data(CInt(j))
                tempi = data(CInt(j + 1))
                data(CInt(j)) = data(CInt(i))
                data(CInt(j + 1)) = data(CInt(i + 1))
                data(CInt(i)) = tempr
                data(CInt(i + 1)) = tempi
            End If
            ' Same bit-reversal step as BuildFFT, but on 1-based indexes, so m starts at nn, half
            ' of n.
            m = nn
            While ((m >= 2) And _
                    (j > m))
                j = j - m
                m = CLng(m / 2)
            End While
            j = j + m
        Next

        mmax = 2

        While (n > mmax)
            istep = 2 * mmax
            theta = isign * (2 * Math.PI / (mmax))
            wtemp = Math.Sin(0.5 * theta)
            wpr = (-2.0 * wtemp * wtemp)
            wpi = Math.Sin(theta)
            wr = 1.0
            wi = 0.0

            For m = 1 To mmax - 1 Step 2

                For i = m To n Step istep
                    j = i + mmax
                    tempr = (wr * data(CInt(j)) - wi * data(CInt(j + 1)))
                    tempi = (wr * data(CInt(j + 1)) + wi * data(CInt(j)))
                    data(CInt(j)) = data(CInt(i)) - tempr
                    data(CInt(j + 1)) = data(CInt(i + 1)) - tempi
                    data(CInt(i)) = data(CInt(i)) + tempr
                    data(CInt(i + 1)) = data(CInt(i + 1)) + tempi
                Next

                wtemp = wr
                wr = (wr * wpr) - (wi * wpi) + wr
                wi = (wi * wpr) + (wtemp * wpi) + wi
            Next

            mmax = istep

        End While

    End Sub

    ''' <summary>
    ''' Treats n real samples in data(1..n) as n/2 complex values; for isign = 1 the complex
    ''' transform runs before the separation loop, otherwise after it.
    ''' </summary>
    Public Sub RealFT(ByVal data() As Double, ByVal n As Long, ByVal isign As Integer)
        Dim c1 As Double
        Dim c2 As Double
        Dim h1r As Double
        Dim h1i As Double
        Dim h2r As Double
        Dim h2i As Double
        Dim wr As Double
        Dim wi As Double
        Dim wpr As Double
        Dim wpi As Double
        Dim wtemp As Double

        Dim i As Long
        Dim i1 As Long
        Dim i2 As Long
        Dim i3 As Long
        Dim i4 As Long
        Dim np3 As Long
        Dim theta As Double

        c1 = 0.5
        ' θ is 2π divided by the n/2 complex points; it is negated for the inverse direction.
        theta = Math.PI / (n / 2)

        If (isign = 1) Then
            c2 = -0.5
            Fourier1(data, CLng(n / 2), 1)
        Else
            c2 = 0.5
            theta = -theta
        End If

        wtemp = Math.Sin(0.5 * theta)
        wpr = (-2.0 * wtemp * wtemp)
        wpi = Math.Sin(theta)
        ' The twiddle starts one step advanced (cos θ, sin θ) because index 1 is handled
        ' separately after the loop.
        wr = 1.0 + wpr
        wi = wpi
        np3 = n + 3


        ' i3 mirrors i1 from the far end: with n = 8, i = 2 gives i1 = 3, i2 = 4, i3 = 7, i4 = 8.
        For i = 2 To CLng(n / 4)
            i1 = 2 * i - 1
            i2 = i1 + 1
            i3 = np3 - i2
            i4 = i3 + 1
            h1r = (c1 * (data(CInt(i1)) + data(CInt(i3))))
            h1i = (c1 * (data(CInt(i2)) - data(CInt(i4))))
            h2r = (-c2 * (data(CInt(i2)) + data(CInt(i4))))
            h2i = (c2 * (data(CInt(i1)) - data(CInt(i3))))
            data(CInt(i1)) = h1r + wr * h2r - wi * h2i
            data(CInt(i2)) = h1i + wr * h2i + wi * h2r
            data(CInt(i3)) = h1r - wr * h2r + wi * h2i
            data(CInt(i4)) = -h1i + wr * h2i + wi * h2r
            wtemp = wr
            wr = (wr * wpr) - (wi * wpi) + wr
            wi = (wi * wpr) + (wtemp * wpi) + wi
        Next

        ' The first and middle frequency terms are both real, so they are packed together: data(1)
        ' gets the sum and data(2) the difference.
        If (isign = 1) Then
            h1r = data(1)
            data(1) = (h1r + data(2))
            data(2) = (h1r - data(2))
        Else
            h1r = data(1)
            data(1) = (c1 * (h1r + data(2)))
            data(2) = (c1 * (h1r - data(2)))
            Fourier1(data, CLng(n / 2), -1)

        End If

    End Sub

End Class
