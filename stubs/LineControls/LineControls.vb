' Stand-in for the outside line-control library that Form1's circuit tabs use (StraightLine,
' CurvedLine and their types); no registry serves it. Only the members that Form1 sets are here.
' Each control draws its line in ForeColor, Thickness pixels wide, on a back colour that may be
' Transparent.
Namespace Microsoft.Samples

    Public Enum StraightLineTypes
        TopRight
        BottomRight
    End Enum

    ' Each curve joins two opposite corners, bending round the corner that follows its name here.
    Public Enum CurvedLineTypes
        BottomRightTop    ' top-left to bottom-right, round the bottom-left corner
        RightTop          ' top-left to bottom-right, round the top-right corner
        BottomRightBottom ' bottom-left to top-right, round the top-left corner
        TopLeftBottom     ' bottom-left to top-right, round the bottom-right corner
    End Enum

    Public MustInherit Class LineBase
        Inherits Control

        Private mAntiAlias As Boolean
        Private mThickness As Integer = 1

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public Property AntiAlias() As Boolean
            Get
                Return mAntiAlias
            End Get
            Set(ByVal value As Boolean)
                mAntiAlias = value
                Invalidate()
            End Set
        End Property

        Public Property Thickness() As Integer
            Get
                Return mThickness
            End Get
            Set(ByVal value As Integer)
                mThickness = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            If mAntiAlias Then e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
            ' The line keeps half its width inside the control on every side.
            Dim m As Single = mThickness / 2.0F
            Using pen As New Pen(ForeColor, mThickness)
                DrawLine(e.Graphics, pen, m, m, Width - m, Height - m)
            End Using
        End Sub

        Protected MustOverride Sub DrawLine(ByVal g As Graphics, ByVal pen As Pen, ByVal left As Single, ByVal top As Single, ByVal right As Single, ByVal bottom As Single)
    End Class

    Public Class StraightLine
        Inherits LineBase

        Private mLineType As StraightLineTypes

        Public Property LineType() As StraightLineTypes
            Get
                Return mLineType
            End Get
            Set(ByVal value As StraightLineTypes)
                mLineType = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub DrawLine(ByVal g As Graphics, ByVal pen As Pen, ByVal left As Single, ByVal top As Single, ByVal right As Single, ByVal bottom As Single)
            If mLineType = StraightLineTypes.TopRight Then
                g.DrawLine(pen, left, bottom, right, top)
            Else
                g.DrawLine(pen, left, top, right, bottom)
            End If
        End Sub
    End Class

    Public Class CurvedLine
        Inherits LineBase

        Private mCurveType As CurvedLineTypes

        Public Property CurveType() As CurvedLineTypes
            Get
                Return mCurveType
            End Get
            Set(ByVal value As CurvedLineTypes)
                mCurveType = value
                Invalidate()
            End Set
        End Property

        ' A quarter of the ellipse centred on the corner opposite the bend, through both ends.
        Protected Overrides Sub DrawLine(ByVal g As Graphics, ByVal pen As Pen, ByVal left As Single, ByVal top As Single, ByVal right As Single, ByVal bottom As Single)
            Dim w As Single = right - left
            Dim h As Single = bottom - top
            If w <= 0 OrElse h <= 0 Then Return
            Select Case mCurveType
                Case CurvedLineTypes.BottomRightTop
                    g.DrawArc(pen, left, top - h, 2 * w, 2 * h, 90, 90)
                Case CurvedLineTypes.RightTop
                    g.DrawArc(pen, left - w, top, 2 * w, 2 * h, 270, 90)
                Case CurvedLineTypes.BottomRightBottom
                    g.DrawArc(pen, left, top, 2 * w, 2 * h, 180, 90)
                Case CurvedLineTypes.TopLeftBottom
                    g.DrawArc(pen, left - w, top - h, 2 * w, 2 * h, 0, 90)
            End Select
        End Sub
    End Class

End Namespace
