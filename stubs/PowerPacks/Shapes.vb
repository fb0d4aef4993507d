' Stand-in for Microsoft.VisualBasic.PowerPacks: shapes drawn on a ShapeContainer.
' The Visual Basic Power Packs library can't be had here. This file gives the members HPM6_PPU's forms
' call (CustBus, DXU, ItemDXU, Frm_DisPlayElect, PLC_Test2): line, oval and rectangle shapes that a
' ShapeContainer control paints, in the order they were added, and hides while Visible is False.
Imports System.ComponentModel
Imports System.Drawing.Drawing2D

Namespace Microsoft.VisualBasic.PowerPacks

    ''' <summary>A shape drawn by the ShapeContainer it was added to; not a control of its own.</summary>
    Public MustInherit Class Shape
        Inherits Component

        Private mVisible As Boolean = True
        Private mBorderWidth As Integer = 1
        Private mCursor As Cursor = Cursors.Default

        Public Property Name As String = ""

        ''' <summary>The container that draws this shape (set by ShapeCollection.AddRange).</summary>
        Public Property Parent As ShapeContainer

        Public Property Visible As Boolean
            Get
                Return mVisible
            End Get
            Set(value As Boolean)
                If mVisible <> value Then mVisible = value : Changed()
            End Set
        End Property

        Public Property BorderWidth As Integer
            Get
                Return mBorderWidth
            End Get
            Set(value As Integer)
                If mBorderWidth <> value Then mBorderWidth = value : Changed()
            End Set
        End Property

        ''' <summary>The cursor the container shows while the mouse is over this shape.</summary>
        Public Property Cursor As Cursor
            Get
                Return mCursor
            End Get
            Set(value As Cursor)
                mCursor = value
            End Set
        End Property

        ''' <summary>Asks the container to paint again after a property changed.</summary>
        Protected Sub Changed()
            If Parent IsNot Nothing Then Parent.Invalidate()
        End Sub

        Friend MustOverride Sub Draw(g As Graphics)

        Friend MustOverride Function HitTest(p As Point) As Boolean
    End Class

    ''' <summary>A straight line from (X1, Y1) to (X2, Y2), BorderWidth wide.</summary>
    Public Class LineShape
        Inherits Shape

        Private mX1, mY1, mX2, mY2 As Integer

        Public Property X1 As Integer
            Get
                Return mX1
            End Get
            Set(value As Integer)
                mX1 = value : Changed()
            End Set
        End Property

        Public Property Y1 As Integer
            Get
                Return mY1
            End Get
            Set(value As Integer)
                mY1 = value : Changed()
            End Set
        End Property

        Public Property X2 As Integer
            Get
                Return mX2
            End Get
            Set(value As Integer)
                mX2 = value : Changed()
            End Set
        End Property

        Public Property Y2 As Integer
            Get
                Return mY2
            End Get
            Set(value As Integer)
                mY2 = value : Changed()
            End Set
        End Property

        Friend Overrides Sub Draw(g As Graphics)
            Using pen As New Pen(SystemColors.WindowText, BorderWidth)
                g.DrawLine(pen, mX1, mY1, mX2, mY2)
            End Using
        End Sub

        Friend Overrides Function HitTest(p As Point) As Boolean
            ' Distance from p to the segment, within half the width plus two pixels.
            Dim dx As Double = mX2 - mX1, dy As Double = mY2 - mY1
            Dim len2 As Double = dx * dx + dy * dy
            Dim t As Double = If(len2 = 0, 0, ((p.X - mX1) * dx + (p.Y - mY1) * dy) / len2)
            t = Math.Max(0, Math.Min(1, t))
            Dim ex As Double = mX1 + t * dx - p.X, ey As Double = mY1 + t * dy - p.Y
            Return Math.Sqrt(ex * ex + ey * ey) <= BorderWidth / 2 + 2
        End Function
    End Class

    ''' <summary>A shape in a box (Location, Size): outlined, filled with BackColor
    ''' unless BackColor is Transparent.</summary>
    Public MustInherit Class SimpleShape
        Inherits Shape

        Private mLocation As Point
        Private mSize As New Size(75, 23)
        Private mBackColor As Color = Color.Transparent

        Public Property Location As Point
            Get
                Return mLocation
            End Get
            Set(value As Point)
                mLocation = value : Changed()
            End Set
        End Property

        Public Property Size As Size
            Get
                Return mSize
            End Get
            Set(value As Size)
                mSize = value : Changed()
            End Set
        End Property

        Public Property BackColor As Color
            Get
                Return mBackColor
            End Get
            Set(value As Color)
                mBackColor = value : Changed()
            End Set
        End Property

        Protected ReadOnly Property Bounds As Rectangle
            Get
                Return New Rectangle(mLocation, mSize)
            End Get
        End Property

        Protected MustOverride Sub AddOutline(path As GraphicsPath)

        Friend Overrides Sub Draw(g As Graphics)
            Using path As New GraphicsPath()
                AddOutline(path)
                If mBackColor.A <> 0 Then
                    Using brush As New SolidBrush(mBackColor)
                        g.FillPath(brush, path)
                    End Using
                End If
                Using pen As New Pen(SystemColors.WindowText, BorderWidth)
                    g.DrawPath(pen, path)
                End Using
            End Using
        End Sub

        Friend Overrides Function HitTest(p As Point) As Boolean
            Dim r As Rectangle = Bounds
            r.Inflate(BorderWidth \ 2 + 2, BorderWidth \ 2 + 2)
            Return r.Contains(p)
        End Function
    End Class

    Public Class OvalShape
        Inherits SimpleShape

        Protected Overrides Sub AddOutline(path As GraphicsPath)
            path.AddEllipse(Bounds)
        End Sub
    End Class

    Public Class RectangleShape
        Inherits SimpleShape

        Protected Overrides Sub AddOutline(path As GraphicsPath)
            path.AddRectangle(Bounds)
        End Sub
    End Class

    ''' <summary>The shapes of one ShapeContainer, drawn in the order they were added.</summary>
    Public Class ShapeCollection
        Implements IEnumerable(Of Shape)

        Private ReadOnly mOwner As ShapeContainer
        Private ReadOnly mItems As New List(Of Shape)

        Friend Sub New(owner As ShapeContainer)
            mOwner = owner
        End Sub

        Public Sub AddRange(shapes As Shape())
            For Each s As Shape In shapes
                If s Is Nothing OrElse mItems.Contains(s) Then Continue For
                If s.Parent IsNot Nothing AndAlso s.Parent IsNot mOwner Then s.Parent.Shapes.mItems.Remove(s)
                mItems.Add(s)
                s.Parent = mOwner
            Next
            mOwner.Invalidate()
        End Sub

        Public Function GetEnumerator() As IEnumerator(Of Shape) Implements IEnumerable(Of Shape).GetEnumerator
            Return mItems.GetEnumerator()
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return mItems.GetEnumerator()
        End Function
    End Class

    ''' <summary>
    ''' A transparent control (placed over its parent by Location and Size) that paints its shapes.
    ''' It keeps itself behind the other controls of its parent, so it hides none of them.
    ''' </summary>
    Public Class ShapeContainer
        Inherits Control

        Public ReadOnly Property Shapes As ShapeCollection

        Public Sub New()
            Shapes = New ShapeCollection(Me)
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.UserPaint Or
                     ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or
                     ControlStyles.ResizeRedraw, True)
            BackColor = Color.Transparent
        End Sub

        Private mHost As Control

        Protected Overrides Sub OnParentChanged(e As EventArgs)
            MyBase.OnParentChanged(e)
            If mHost IsNot Nothing Then RemoveHandler mHost.ControlAdded, AddressOf HostControlAdded
            mHost = Parent
            If mHost IsNot Nothing Then
                AddHandler mHost.ControlAdded, AddressOf HostControlAdded
                SendToBack()
            End If
        End Sub

        Private Sub HostControlAdded(sender As Object, e As ControlEventArgs)
            If e.Control IsNot Me Then SendToBack()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
            For Each s As Shape In Shapes
                If s.Visible Then s.Draw(e.Graphics)
            Next
        End Sub

        Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            Dim over As Shape = Shapes.LastOrDefault(Function(s) s.Visible AndAlso s.HitTest(e.Location))
            Cursor = If(over Is Nothing, Cursors.Default, over.Cursor)
        End Sub
    End Class

End Namespace
