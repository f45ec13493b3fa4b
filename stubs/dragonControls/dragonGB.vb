' Stand-in for the dragonGB button control library, which no registry serves: a button whose
' face is a vertical gradient between two colours, with aligned text and image. It is drawn
' pressed while the mouse holds it down, and a click raises Click.
Namespace dragonGB

    Public Class dragonGB
        Inherits Control

        Public Enum States
            Up
            Down
        End Enum

        Private strText As String = ""
        Private fntText As Font
        Private alnText As ContentAlignment = ContentAlignment.MiddleCenter
        Private imgButton As Image
        Private alnImage As ContentAlignment = ContentAlignment.MiddleCenter
        Private clrGradient1 As Color = Color.White
        Private clrGradient2 As Color = Color.LightGray
        Private enmState As States = States.Up

        ''' <summary>
        ''' When True, pressing and releasing the mouse leaves ButtonState where it was set.
        ''' </summary>
        Public Property ButtonStateLock As Boolean

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
            ' Every click is a click: a quick second one is not taken as a double click.
            SetStyle(ControlStyles.StandardDoubleClick, False)
        End Sub

        Public Property ButtonText As String
            Get
                Return strText
            End Get
            Set(ByVal value As String)
                strText = value
                Invalidate()
            End Set
        End Property

        Public Property ButtonFont As Font
            Get
                Return fntText
            End Get
            Set(ByVal value As Font)
                fntText = value
                Invalidate()
            End Set
        End Property

        Public Property ButtonTextAlignment As ContentAlignment
            Get
                Return alnText
            End Get
            Set(ByVal value As ContentAlignment)
                alnText = value
                Invalidate()
            End Set
        End Property

        Public Property ButtonImage As Image
            Get
                Return imgButton
            End Get
            Set(ByVal value As Image)
                imgButton = value
                Invalidate()
            End Set
        End Property

        Public Property ButtonImageAlignment As ContentAlignment
            Get
                Return alnImage
            End Get
            Set(ByVal value As ContentAlignment)
                alnImage = value
                Invalidate()
            End Set
        End Property

        Public Property ButtonGradientColor1 As Color
            Get
                Return clrGradient1
            End Get
            Set(ByVal value As Color)
                clrGradient1 = value
                Invalidate()
            End Set
        End Property

        Public Property ButtonGradientColor2 As Color
            Get
                Return clrGradient2
            End Get
            Set(ByVal value As Color)
                clrGradient2 = value
                Invalidate()
            End Set
        End Property

        Public Property ButtonState As States
            Get
                Return enmState
            End Get
            Set(ByVal value As States)
                enmState = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            If e.Button = MouseButtons.Left AndAlso Not ButtonStateLock Then ButtonState = States.Down
            MyBase.OnMouseDown(e)
        End Sub

        Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
            If e.Button = MouseButtons.Left AndAlso Not ButtonStateLock Then ButtonState = States.Up
            MyBase.OnMouseUp(e)
        End Sub

        ''' <summary>
        ''' Pressed, the gradient runs the other way and the border is sunken.
        ''' </summary>
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim blnDown As Boolean = (enmState = States.Down)
            PaintFace(Me, e.Graphics, If(blnDown, clrGradient2, clrGradient1), If(blnDown, clrGradient1, clrGradient2),
                      strText, fntText, alnText, imgButton, alnImage)
            ControlPaint.DrawBorder3D(e.Graphics, ClientRectangle, If(blnDown, Border3DStyle.SunkenOuter, Border3DStyle.RaisedInner))
            MyBase.OnPaint(e)
        End Sub

    End Class

End Namespace
