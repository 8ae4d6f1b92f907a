' Stand-in for Microsoft.VisualBasic.PowerPacks (the Visual Basic Power Packs shapes), which can't be had here.
' Only the members the controls use: a ShapeContainer control that holds and paints LineShape, OvalShape and
' RectangleShape; a shape whose colour, geometry or visibility changes is repainted.

Namespace Microsoft.VisualBasic.PowerPacks

    Public Enum BackStyle
        Transparent = 0
        Opaque = 1
    End Enum

    ''' <summary>
    ''' Only Solid and Transparent exist in this stub. The real FillStyle also has hatch patterns,
    ''' which cannot be chosen here.
    ''' </summary>
    Public Enum FillStyle
        Transparent = 1
        Solid = 0
    End Enum

    Public MustInherit Class Shape
        Inherits System.ComponentModel.Component
        Private mBorderColor As Color = SystemColors.WindowText
        Private mBorderWidth As Integer = 1
        Private mBorderStyle As DashStyle = DashStyle.Solid
        Private mVisible As Boolean = True
        Friend Host As ShapeContainer
        Public Property Name As String
        ''' <summary>
        ''' Enabled and Cursor are only stored here. These shapes take no mouse input and raise no
        ''' click or mouse events, unlike the real shapes, so neither setting changes what is shown
        ''' or how the shape responds.
        ''' </summary>
        Public Property Enabled As Boolean = True
        Public Property Cursor As Cursor

        Public Property BorderColor As Color
            Get
                Return mBorderColor
            End Get
            Set(value As Color)
                mBorderColor = value : Refresh()
            End Set
        End Property

        Public Property BorderWidth As Integer
            Get
                Return mBorderWidth
            End Get
            Set(value As Integer)
                mBorderWidth = value : Refresh()
            End Set
        End Property

        Public Property BorderStyle As DashStyle
            Get
                Return mBorderStyle
            End Get
            Set(value As DashStyle)
                mBorderStyle = value : Refresh()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return mVisible
            End Get
            Set(value As Boolean)
                mVisible = value : Refresh()
            End Set
        End Property

        Public Sub Refresh()
            If Host IsNot Nothing Then Host.Repaint()
        End Sub

        Protected Function NewPen() As Pen
            Dim p As New Pen(mBorderColor, mBorderWidth)
            If mBorderStyle <> DashStyle.Custom Then p.DashStyle = mBorderStyle
            Return p
        End Function

        Friend MustOverride Sub Paint(g As Graphics)
        Friend MustOverride Sub Scale(f As SizeF)
    End Class

    Public Class LineShape
        Inherits Shape
        Private mX1, mY1, mX2, mY2 As Integer

        Public Property X1 As Integer
            Get
                Return mX1
            End Get
            Set(value As Integer)
                mX1 = value : Refresh()
            End Set
        End Property

        Public Property Y1 As Integer
            Get
                Return mY1
            End Get
            Set(value As Integer)
                mY1 = value : Refresh()
            End Set
        End Property

        Public Property X2 As Integer
            Get
                Return mX2
            End Get
            Set(value As Integer)
                mX2 = value : Refresh()
            End Set
        End Property

        Public Property Y2 As Integer
            Get
                Return mY2
            End Get
            Set(value As Integer)
                mY2 = value : Refresh()
            End Set
        End Property

        Friend Overrides Sub Paint(g As Graphics)
            Using p As Pen = NewPen()
                g.DrawLine(p, mX1, mY1, mX2, mY2)
            End Using
        End Sub

        Friend Overrides Sub Scale(f As SizeF)
            mX1 = CInt(mX1 * f.Width) : mX2 = CInt(mX2 * f.Width)
            mY1 = CInt(mY1 * f.Height) : mY2 = CInt(mY2 * f.Height)
        End Sub
    End Class

    Public MustInherit Class SimpleShape
        Inherits Shape
        Private mBounds As Rectangle = New Rectangle(0, 0, 75, 23)
        Private mBackColor As Color = SystemColors.Control
        Private mFillColor As Color = Color.Transparent
        Private mBackStyle As BackStyle = BackStyle.Transparent
        Private mFillStyle As FillStyle = FillStyle.Transparent

        Public Property Location As Point
            Get
                Return mBounds.Location
            End Get
            Set(value As Point)
                mBounds.Location = value : Refresh()
            End Set
        End Property

        Public Property Size As Size
            Get
                Return mBounds.Size
            End Get
            Set(value As Size)
                mBounds.Size = value : Refresh()
            End Set
        End Property

        Public Property Width As Integer
            Get
                Return mBounds.Width
            End Get
            Set(value As Integer)
                mBounds.Width = value : Refresh()
            End Set
        End Property

        Public Property Height As Integer
            Get
                Return mBounds.Height
            End Get
            Set(value As Integer)
                mBounds.Height = value : Refresh()
            End Set
        End Property

        Public Property BackColor As Color
            Get
                Return mBackColor
            End Get
            Set(value As Color)
                mBackColor = value : Refresh()
            End Set
        End Property

        Public Property FillColor As Color
            Get
                Return mFillColor
            End Get
            Set(value As Color)
                mFillColor = value : Refresh()
            End Set
        End Property

        Public Property BackStyle As BackStyle
            Get
                Return mBackStyle
            End Get
            Set(value As BackStyle)
                mBackStyle = value : Refresh()
            End Set
        End Property

        Public Property FillStyle As FillStyle
            Get
                Return mFillStyle
            End Get
            Set(value As FillStyle)
                mFillStyle = value : Refresh()
            End Set
        End Property

        Friend Overrides Sub Paint(g As Graphics)
            Dim r As Rectangle = mBounds
            If mBackStyle = BackStyle.Opaque Then
                Using b As New SolidBrush(mBackColor)
                    FillArea(g, b, r)
                End Using
            End If
            If mFillStyle = FillStyle.Solid Then
                Using b As New SolidBrush(mFillColor)
                    FillArea(g, b, r)
                End Using
            End If
            Using p As Pen = NewPen()
                DrawArea(g, p, r)
            End Using
        End Sub

        Friend Overrides Sub Scale(f As SizeF)
            mBounds = New Rectangle(CInt(mBounds.X * f.Width), CInt(mBounds.Y * f.Height),
                                    CInt(mBounds.Width * f.Width), CInt(mBounds.Height * f.Height))
        End Sub

        Protected MustOverride Sub FillArea(g As Graphics, b As Brush, r As Rectangle)
        Protected MustOverride Sub DrawArea(g As Graphics, p As Pen, r As Rectangle)
    End Class

    Public Class OvalShape
        Inherits SimpleShape

        Protected Overrides Sub FillArea(g As Graphics, b As Brush, r As Rectangle)
            g.FillEllipse(b, r)
        End Sub

        Protected Overrides Sub DrawArea(g As Graphics, p As Pen, r As Rectangle)
            g.DrawEllipse(p, r)
        End Sub
    End Class

    Public Class RectangleShape
        Inherits SimpleShape
        ''' <summary>
        ''' CornerRadius is stored but never read, so the rectangle is always drawn and filled with
        ''' square corners. The real RectangleShape rounds its corners when the radius is above
        ''' zero.
        ''' </summary>
        Public Property CornerRadius As Integer

        Protected Overrides Sub FillArea(g As Graphics, b As Brush, r As Rectangle)
            g.FillRectangle(b, r)
        End Sub

        Protected Overrides Sub DrawArea(g As Graphics, p As Pen, r As Rectangle)
            g.DrawRectangle(p, r)
        End Sub
    End Class

    Public Class ShapeCollection
        Inherits System.Collections.ObjectModel.Collection(Of Shape)
        Private ReadOnly Owner As ShapeContainer

        Friend Sub New(owner As ShapeContainer)
            Me.Owner = owner
        End Sub

        Public Sub AddRange(shapes As Shape())
            For Each s As Shape In shapes
                Add(s)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As Shape)
            MyBase.InsertItem(index, item)
            item.Host = Owner
            Owner.Repaint()
        End Sub
    End Class

    ' The shapes are painted on the container's parent, beneath the parent's child controls, as the real
    ' shapes are; the container itself shows no window of its own, so what the parent draws stays visible.
    Public Class ShapeContainer
        Inherits Control
        Public ReadOnly Property Shapes As ShapeCollection

        Public Sub New()
            Shapes = New ShapeCollection(Me)
        End Sub

        Protected Overrides Sub SetVisibleCore(value As Boolean)
            MyBase.SetVisibleCore(False)
        End Sub

        ' Its window is kept empty, so it clips nothing of the parent.
        Protected Overrides Sub SetBoundsCore(x As Integer, y As Integer, width As Integer, height As Integer, specified As BoundsSpecified)
            MyBase.SetBoundsCore(x, y, 0, 0, specified)
        End Sub

        Protected Overrides Sub OnParentChanged(e As EventArgs)
            MyBase.OnParentChanged(e)
            If Parent IsNot Nothing Then AddHandler Parent.Paint, AddressOf PaintShapes
        End Sub

        Friend Sub Repaint()
            If Parent IsNot Nothing Then Parent.Invalidate()
        End Sub

        Private Sub PaintShapes(sender As Object, e As PaintEventArgs)
            If sender IsNot Parent Then Return
            Dim state = e.Graphics.Save()
            e.Graphics.TranslateTransform(Left, Top)
            For Each s As Shape In Shapes
                If s.Visible Then s.Paint(e.Graphics)
            Next
            e.Graphics.Restore(state)
        End Sub

        ' The parent's automatic scaling (font size) moves and sizes the shapes with the controls beside them.
        Protected Overrides Sub ScaleControl(factor As SizeF, specified As BoundsSpecified)
            MyBase.ScaleControl(factor, specified)
            For Each s As Shape In Shapes
                s.Scale(factor)
            Next
        End Sub
    End Class

End Namespace
