' Stand-in for the third-party ColorProgressBar control, which can't be had here: a progress bar
' drawn in one colour, solid or dashed, with a border, and only the members VoiceTalk sets.
Namespace ColorProgressBar

    Public Class ColorProgressBar
        Inherits Control

        Public Enum FillStyles
            Solid
            Dashed
        End Enum

        Public Enum ProgressBarColor
            Green
            Yellow
            Red
        End Enum

        Private mBarColor As Color = Color.Green
        Private mBorderColor As Color = Color.Black
        Private mFillStyle As FillStyles = FillStyles.Solid
        Private mMinimum As Integer = 0
        Private mMaximum As Integer = 100
        Private mValue As Integer = 0

        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public Property [Step] As Integer = 10

        Public Property BarColor As Color
            Get
                Return mBarColor
            End Get
            Set(ByVal value As Color)
                mBarColor = value
                Invalidate()
            End Set
        End Property

        Public Property BorderColor As Color
            Get
                Return mBorderColor
            End Get
            Set(ByVal value As Color)
                mBorderColor = value
                Invalidate()
            End Set
        End Property

        Public Property FillStyle As FillStyles
            Get
                Return mFillStyle
            End Get
            Set(ByVal value As FillStyles)
                mFillStyle = value
                Invalidate()
            End Set
        End Property

        Public Property Minimum As Integer
            Get
                Return mMinimum
            End Get
            Set(ByVal value As Integer)
                mMinimum = value
                If mMaximum < value Then mMaximum = value
                Me.Value = mValue
            End Set
        End Property

        Public Property Maximum As Integer
            Get
                Return mMaximum
            End Get
            Set(ByVal value As Integer)
                mMaximum = value
                If mMinimum > value Then mMinimum = value
                Me.Value = mValue
            End Set
        End Property

        ''' <summary>The value is kept between Minimum and Maximum.</summary>
        Public Property Value As Integer
            Get
                Return mValue
            End Get
            Set(ByVal value As Integer)
                mValue = Math.Max(mMinimum, Math.Min(mMaximum, value))
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim inner As New Rectangle(1, 1, Width - 2, Height - 2)
            Dim filled As Integer = 0
            If mMaximum > mMinimum Then filled = CInt(CLng(inner.Width) * (mValue - mMinimum) \ (mMaximum - mMinimum))
            Using brush As New SolidBrush(mBarColor)
                If mFillStyle = FillStyles.Solid Then
                    e.Graphics.FillRectangle(brush, inner.X, inner.Y, filled, inner.Height)
                Else
                    For x As Integer = 0 To filled - 1 Step 6
                        e.Graphics.FillRectangle(brush, inner.X + x, inner.Y, Math.Min(4, filled - x), inner.Height)
                    Next
                End If
            End Using
            Using pen As New Pen(mBorderColor)
                e.Graphics.DrawRectangle(pen, 0, 0, Width - 1, Height - 1)
            End Using
        End Sub
    End Class

End Namespace
