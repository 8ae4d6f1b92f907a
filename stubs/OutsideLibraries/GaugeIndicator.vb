' Stand-in for the GaugeInd gauge control (GaugeInd.GaugeIndicator), which can't be had here.
' A bar gauge: Value is a percentage (0 to 100) drawn as a bar in ForeColorG on BackColorG, across or upright.
Namespace GaugeInd

    Public Class GaugeIndicator
        Inherits Control
        Private mValue As Single
        Private mHorizontal As Boolean
        Private mForeColorG As Color = Color.Lime
        Private mBackColorG As Color = Color.Black

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.OptimizedDoubleBuffer Or
                     ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public Property Value As Single
            Get
                Return mValue
            End Get
            Set(value As Single)
                mValue = value : Invalidate()
            End Set
        End Property

        Public Property Horizontal As Boolean
            Get
                Return mHorizontal
            End Get
            Set(value As Boolean)
                mHorizontal = value : Invalidate()
            End Set
        End Property

        Public Property ForeColorG As Color
            Get
                Return mForeColorG
            End Get
            Set(value As Color)
                mForeColorG = value : Invalidate()
            End Set
        End Property

        Public Property BackColorG As Color
            Get
                Return mBackColorG
            End Get
            Set(value As Color)
                mBackColorG = value : Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim w As Integer = ClientSize.Width, h As Integer = ClientSize.Height
            Dim part As Single = Math.Max(0, Math.Min(100, mValue)) / 100
            Using b As New SolidBrush(mBackColorG)
                e.Graphics.FillRectangle(b, 0, 0, w, h)
            End Using
            Using f As New SolidBrush(mForeColorG)
                If mHorizontal Then
                    e.Graphics.FillRectangle(f, 0, 0, w * part, h)
                Else
                    e.Graphics.FillRectangle(f, 0, h - h * part, w, h * part)
                End If
            End Using
            e.Graphics.DrawRectangle(Pens.Gray, 0, 0, w - 1, h - 1)
        End Sub
    End Class

End Namespace
