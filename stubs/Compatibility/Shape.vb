' Stand-in for the VBTrain.GraphicalObjects.Shape control: a line or a rectangle drawn in its own
' bounds over a transparent back colour.
Imports System.Drawing.Drawing2D

Namespace VBTrain.GraphicalObjects

    Public Class Shape
        Inherits Control

        Public Enum VbShapeEnum
            GCORect = 0
            Line = 2
        End Enum

        ''' <summary>Angle315 runs from the top left corner to the bottom right, Angle45 the other way.</summary>
        Public Enum LineAngleEnum
            Angle315 = 0
            Angle45 = 1
            Vertical = 2
            Horizontal = 3
        End Enum

        Private mShapeType As VbShapeEnum = VbShapeEnum.GCORect
        Private mLineAngleType As LineAngleEnum = LineAngleEnum.Angle315
        Private mBorderColor1 As Color = Color.Black
        Private mBorderColor2 As Color = Color.Empty
        Private mBorderWidth As Single = 1
        Private mBorderDashStyle As DashStyle = DashStyle.Solid
        Private mBorderStyle As BorderStyle = BorderStyle.None
        Private mFillColor1 As Color = Color.White
        Private mFillColor2 As Color = Color.Empty
        Private mFilled As Boolean

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public Property ShapeType() As VbShapeEnum
            Get
                Return mShapeType
            End Get
            Set(ByVal Value As VbShapeEnum)
                mShapeType = Value : Invalidate()
            End Set
        End Property

        Public Property LineAngleType() As LineAngleEnum
            Get
                Return mLineAngleType
            End Get
            Set(ByVal Value As LineAngleEnum)
                mLineAngleType = Value : Invalidate()
            End Set
        End Property

        Public Property BorderColor1() As Color
            Get
                Return mBorderColor1
            End Get
            Set(ByVal Value As Color)
                mBorderColor1 = Value : Invalidate()
            End Set
        End Property

        ''' <summary>The far end of the border's gradient; Empty draws the border in BorderColor1.</summary>
        Public Property BorderColor2() As Color
            Get
                Return mBorderColor2
            End Get
            Set(ByVal Value As Color)
                mBorderColor2 = Value : Invalidate()
            End Set
        End Property

        Public Property BorderWidth() As Single
            Get
                Return mBorderWidth
            End Get
            Set(ByVal Value As Single)
                mBorderWidth = Value : Invalidate()
            End Set
        End Property

        Public Property BorderDashStyle() As DashStyle
            Get
                Return mBorderDashStyle
            End Get
            Set(ByVal Value As DashStyle)
                mBorderDashStyle = Value : Invalidate()
            End Set
        End Property

        ''' <summary>A frame around the control's bounds, drawn as a Label draws its own.</summary>
        Public Property BorderStyle() As BorderStyle
            Get
                Return mBorderStyle
            End Get
            Set(ByVal Value As BorderStyle)
                mBorderStyle = Value : Invalidate()
            End Set
        End Property

        Public Property FillColor1() As Color
            Get
                Return mFillColor1
            End Get
            Set(ByVal Value As Color)
                mFillColor1 = Value : Invalidate()
            End Set
        End Property

        ''' <summary>The far end of the fill's gradient; Empty fills in FillColor1.</summary>
        Public Property FillColor2() As Color
            Get
                Return mFillColor2
            End Get
            Set(ByVal Value As Color)
                mFillColor2 = Value : Invalidate()
            End Set
        End Property

        Public Property Filled() As Boolean
            Get
                Return mFilled
            End Get
            Set(ByVal Value As Boolean)
                mFilled = Value : Invalidate()
            End Set
        End Property

        Private Function GradientBrush(ByVal Color1 As Color, ByVal Color2 As Color) As Brush
            If Color2.IsEmpty Then Return New SolidBrush(Color1)
            Return New LinearGradientBrush(New Rectangle(0, 0, Math.Max(Width, 1), Math.Max(Height, 1)), Color1, Color2, LinearGradientMode.Horizontal)
        End Function

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As Graphics = e.Graphics
            g.SmoothingMode = SmoothingMode.AntiAlias
            Dim half As Single = mBorderWidth / 2
            Using BorderBrush As Brush = GradientBrush(mBorderColor1, mBorderColor2), Pen As New Pen(BorderBrush, mBorderWidth)
                Pen.DashStyle = mBorderDashStyle
                If mShapeType = VbShapeEnum.Line Then
                    Select Case mLineAngleType
                        Case LineAngleEnum.Vertical
                            g.DrawLine(Pen, Width / 2.0F, 0, Width / 2.0F, Height)
                        Case LineAngleEnum.Horizontal
                            g.DrawLine(Pen, 0, Height / 2.0F, Width, Height / 2.0F)
                        Case LineAngleEnum.Angle45
                            g.DrawLine(Pen, half, Height - half, Width - half, half)
                        Case Else
                            g.DrawLine(Pen, half, half, Width - half, Height - half)
                    End Select
                Else
                    Dim Bounds As New RectangleF(half, half, Math.Max(Width - mBorderWidth, 0), Math.Max(Height - mBorderWidth, 0))
                    If mFilled Then
                        Using FillBrush As Brush = GradientBrush(mFillColor1, mFillColor2)
                            g.FillRectangle(FillBrush, Bounds)
                        End Using
                    End If
                    g.DrawRectangle(Pen, Bounds.X, Bounds.Y, Bounds.Width, Bounds.Height)
                End If
            End Using
            If mBorderStyle <> BorderStyle.None Then ControlPaint.DrawBorder(g, ClientRectangle, ForeColor, ButtonBorderStyle.Solid)
        End Sub

    End Class

End Namespace
