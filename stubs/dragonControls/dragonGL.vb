' Stand-in for the dragonGL label control library, which no registry serves: a label whose face
' is a vertical gradient between two colours, with aligned text.
Namespace dragonGL

    Public Class dragonGL
        Inherits Control

        Private strText As String = ""
        Private fntText As Font
        Private alnText As ContentAlignment = ContentAlignment.MiddleCenter
        Private clrGradient1 As Color = Color.White
        Private clrGradient2 As Color = Color.LightGray

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
        End Sub

        Public Property LabelText As String
            Get
                Return strText
            End Get
            Set(ByVal value As String)
                strText = value
                Invalidate()
            End Set
        End Property

        Public Property LabelFont As Font
            Get
                Return fntText
            End Get
            Set(ByVal value As Font)
                fntText = value
                Invalidate()
            End Set
        End Property

        Public Property LabelTextAlignment As ContentAlignment
            Get
                Return alnText
            End Get
            Set(ByVal value As ContentAlignment)
                alnText = value
                Invalidate()
            End Set
        End Property

        Public Property LabelGradientColor1 As Color
            Get
                Return clrGradient1
            End Get
            Set(ByVal value As Color)
                clrGradient1 = value
                Invalidate()
            End Set
        End Property

        Public Property LabelGradientColor2 As Color
            Get
                Return clrGradient2
            End Get
            Set(ByVal value As Color)
                clrGradient2 = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            PaintFace(Me, e.Graphics, clrGradient1, clrGradient2, strText, fntText, alnText)
            MyBase.OnPaint(e)
        End Sub

    End Class

End Namespace
