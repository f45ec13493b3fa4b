' Stand-in for the dragonHSB scroll bar control library, which no registry serves: a horizontal
' scroll bar over Double values. Dragging the cursor (the thumb), clicking the track beside it
' (LargeChange) or pressing an arrow key (SmallChange) moves it and raises Scroll; letting go of
' the mouse or the key raises EndScroll once. Setting Value from code raises neither.
Namespace dragonHSB

    Public Class dragonHSB
        Inherits Control

        Public Event Scroll()
        Public Event EndScroll()

        Private Const CursorWidth As Integer = 10

        Private dblMinimum As Double = 0
        Private dblMaximum As Double = 100
        Private dblValue As Double = 0
        Private blnMouseDown As Boolean
        Private blnDragging As Boolean
        Private intDragOffset As Integer

        Public Property SmallChange As Double = 1
        Public Property LargeChange As Double = 10

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
        End Sub

        Public Property Minimum As Double
            Get
                Return dblMinimum
            End Get
            Set(ByVal value As Double)
                dblMinimum = value
                Invalidate()
            End Set
        End Property

        Public Property Maximum As Double
            Get
                Return dblMaximum
            End Get
            Set(ByVal value As Double)
                dblMaximum = value
                Invalidate()
            End Set
        End Property

        Public Property Value As Double
            Get
                Return dblValue
            End Get
            Set(ByVal value As Double)
                If value < dblMinimum OrElse value > dblMaximum Then
                    Throw New ArgumentOutOfRangeException("Value", value, "Value must lie between Minimum and Maximum.")
                End If
                dblValue = value
                Invalidate()
            End Set
        End Property

        ''' <summary>
        ''' The value the cursor stands for, which is Value.
        ''' </summary>
        Public Property CursorValue As Double
            Get
                Return Value
            End Get
            Set(ByVal value As Double)
                Me.Value = value
            End Set
        End Property

        ''' <summary>
        ''' The cursor's left edge in pixels; setting it moves Value to the value at that place.
        ''' </summary>
        Public Property CursorPosition As Integer
            Get
                If dblMaximum <= dblMinimum Then Return 0
                Return CInt((dblValue - dblMinimum) / (dblMaximum - dblMinimum) * TrackWidth)
            End Get
            Set(ByVal value As Integer)
                Me.Value = ValueAt(value)
            End Set
        End Property

        Private ReadOnly Property TrackWidth As Integer
            Get
                Return Math.Max(Width - CursorWidth, 1)
            End Get
        End Property

        Private Function ValueAt(ByVal position As Integer) As Double
            Return Clamp(dblMinimum + (dblMaximum - dblMinimum) * position / TrackWidth)
        End Function

        Private Function Clamp(ByVal value As Double) As Double
            Return Math.Max(dblMinimum, Math.Min(dblMaximum, value))
        End Function

        Private Sub ScrollTo(ByVal value As Double)
            value = Clamp(value)
            If value = dblValue Then Return
            Me.Value = value
            RaiseEvent Scroll()
        End Sub

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            If e.Button <> MouseButtons.Left Then Return
            blnMouseDown = True
            Dim intCursor As Integer = CursorPosition
            If e.X < intCursor Then
                ScrollTo(dblValue - LargeChange)
            ElseIf e.X >= intCursor + CursorWidth Then
                ScrollTo(dblValue + LargeChange)
            Else
                blnDragging = True
                intDragOffset = e.X - intCursor
            End If
        End Sub

        Protected Overrides Sub OnMouseMove(ByVal e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            If blnDragging Then ScrollTo(ValueAt(e.X - intDragOffset))
        End Sub

        Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            If Not blnMouseDown Then Return
            blnMouseDown = False
            blnDragging = False
            RaiseEvent EndScroll()
        End Sub

        Protected Overrides Function IsInputKey(ByVal keyData As Keys) As Boolean
            Return ArrowStep(keyData) <> 0 OrElse MyBase.IsInputKey(keyData)
        End Function

        ''' <summary>
        ''' -1 for Left and Up, +1 for Right and Down, 0 for any other key.
        ''' </summary>
        Private Function ArrowStep(ByVal key As Keys) As Integer
            Select Case key
                Case Keys.Left, Keys.Up
                    Return -1
                Case Keys.Right, Keys.Down
                    Return 1
            End Select
            Return 0
        End Function

        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If ArrowStep(e.KeyCode) <> 0 Then ScrollTo(dblValue + ArrowStep(e.KeyCode) * SmallChange)
        End Sub

        Protected Overrides Sub OnKeyUp(ByVal e As KeyEventArgs)
            MyBase.OnKeyUp(e)
            If ArrowStep(e.KeyCode) <> 0 Then RaiseEvent EndScroll()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            e.Graphics.Clear(SystemColors.ControlLight)
            ControlPaint.DrawBorder3D(e.Graphics, ClientRectangle, Border3DStyle.SunkenOuter)
            ControlPaint.DrawButton(e.Graphics, New Rectangle(CursorPosition, 0, CursorWidth, Height), If(blnDragging, ButtonState.Pushed, ButtonState.Normal))
            MyBase.OnPaint(e)
        End Sub

    End Class

End Namespace
