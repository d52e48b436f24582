' Stands in for CloudToolkitN6.CloudDesktopButton from the CloudToolkitN6.dll control library
' ("Cloud Toolkit .Net"), which is not available here. Written from its callers: the designers
' of FrmFilterBill, FrmSaveClient, FrmSaveCompany, FrmSaveTiers and FrmViewTiers, and the forms
' that handle its Click and read its Tag.

Namespace Global.CloudToolkitN6

    ''' <summary>
    ''' A plain button: a box filled with FillColor and outlined with BorderColor, the Icon above and
    ''' the ControlText caption below. A mouse click, or Enter/Space while it has the focus, raises
    ''' Click.
    ''' </summary>
    Public Class CloudDesktopButton
        Inherits Control

        Private _pressed As Boolean
        Private _keyDown As Boolean
        Private _icon As Image
        Private _controlText As String
        Private _fillColor As Color = Color.LightGray
        Private _borderColor As Color = Color.Gray
        Private _borderWidth As Integer = 1
        Private _backgroundOpacity As Integer = 255
        Private _backgroundOpacityMouseDown As Integer = 255
        Private _borderOpacity As Integer = 255

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.UserPaint Or
                     ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or
                     ControlStyles.ResizeRedraw Or ControlStyles.Selectable, True)
        End Sub

        ' Animation and rounded corners are not drawn: the designers set them, the stand-in keeps them.
        Public Property AnimationSpeed As Integer
        Public Property CornerRadius As Integer
        ' The caption is always drawn in ForeColor with no backing box.
        Public Property DrawBlackTextBackground As Boolean

        ''' <summary>Alpha (0-255) of FillColor at rest.</summary>
        Public Property BackgroundOpacity As Integer
            Get
                Return _backgroundOpacity
            End Get
            Set(value As Integer)
                _backgroundOpacity = value
                Invalidate()
            End Set
        End Property

        ''' <summary>Alpha (0-255) of FillColor while the mouse button is held down on it.</summary>
        Public Property BackgroundOpacity_MouseDown As Integer
            Get
                Return _backgroundOpacityMouseDown
            End Get
            Set(value As Integer)
                _backgroundOpacityMouseDown = value
                Invalidate()
            End Set
        End Property

        Public Property BorderColor As Color
            Get
                Return _borderColor
            End Get
            Set(value As Color)
                _borderColor = value
                Invalidate()
            End Set
        End Property

        ''' <summary>Alpha (0-255) of BorderColor.</summary>
        Public Property BorderOpacity As Integer
            Get
                Return _borderOpacity
            End Get
            Set(value As Integer)
                _borderOpacity = value
                Invalidate()
            End Set
        End Property

        Public Property BorderWidth As Integer
            Get
                Return _borderWidth
            End Get
            Set(value As Integer)
                _borderWidth = value
                Invalidate()
            End Set
        End Property

        ''' <summary>The caption.</summary>
        Public Property ControlText As String
            Get
                Return _controlText
            End Get
            Set(value As String)
                _controlText = value
                Invalidate()
            End Set
        End Property

        Public Property FillColor As Color
            Get
                Return _fillColor
            End Get
            Set(value As Color)
                _fillColor = value
                Invalidate()
            End Set
        End Property

        ''' <summary>The picture drawn above the caption.</summary>
        Public Property Icon As Image
            Get
                Return _icon
            End Get
            Set(value As Image)
                _icon = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As Graphics = e.Graphics
            Dim box As New Rectangle(0, 0, Width - 1, Height - 1)
            Dim alpha As Integer = If(_pressed, _backgroundOpacityMouseDown, _backgroundOpacity)
            Using fill As New SolidBrush(Color.FromArgb(Math.Max(0, Math.Min(255, alpha)), _fillColor))
                g.FillRectangle(fill, box)
            End Using
            If _borderWidth > 0 Then
                Using pen As New Pen(Color.FromArgb(Math.Max(0, Math.Min(255, _borderOpacity)), _borderColor), _borderWidth)
                    pen.Alignment = System.Drawing.Drawing2D.PenAlignment.Inset
                    g.DrawRectangle(pen, box)
                End Using
            End If

            Dim pad As Integer = _borderWidth + 2
            Dim textHeight As Integer = If(String.IsNullOrEmpty(_controlText), 0, Font.Height)
            If _icon IsNot Nothing Then
                ' The picture keeps its proportions and is only ever scaled down to the space left.
                Dim roomW As Integer = Width - 2 * pad
                Dim roomH As Integer = Height - 2 * pad - textHeight
                If roomW > 0 AndAlso roomH > 0 Then
                    Dim scale As Double = Math.Min(1.0, Math.Min(roomW / _icon.Width, roomH / _icon.Height))
                    Dim w As Integer = CInt(_icon.Width * scale)
                    Dim h As Integer = CInt(_icon.Height * scale)
                    g.DrawImage(_icon, New Rectangle((Width - w) \ 2, pad + (roomH - h) \ 2, w, h))
                End If
            End If
            If textHeight > 0 Then
                Dim textBox As Rectangle
                If _icon Is Nothing Then
                    textBox = New Rectangle(0, 0, Width, Height)
                Else
                    textBox = New Rectangle(0, Height - pad - textHeight, Width, textHeight)
                End If
                ' A caption wider than the button is drawn in a smaller size of the same font.
                Dim textWidth As Integer = TextRenderer.MeasureText(_controlText, Font).Width
                Dim room As Integer = Width - 2 * pad
                Dim captionFont As Font = Font
                If textWidth > room AndAlso room > 0 Then captionFont = New Font(Font.FontFamily, Font.Size * room / textWidth, Font.Style)
                TextRenderer.DrawText(g, _controlText, captionFont, textBox, ForeColor,
                                      TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.SingleLine)
                If captionFont IsNot Font Then captionFont.Dispose()
            End If
            If Focused AndAlso ShowFocusCues Then
                ControlPaint.DrawFocusRectangle(g, New Rectangle(pad, pad, Width - 2 * pad, Height - 2 * pad))
            End If
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            If e.Button = MouseButtons.Left Then
                _pressed = True
                Invalidate()
            End If
        End Sub

        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            _pressed = False
            Invalidate()
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If e.KeyCode = Keys.Enter OrElse e.KeyCode = Keys.Space Then _keyDown = True
        End Sub

        ' Clicks only when the key also went down here, not when an Enter in another control
        ' moved the focus onto the button.
        Protected Overrides Sub OnKeyUp(e As KeyEventArgs)
            MyBase.OnKeyUp(e)
            If _keyDown AndAlso (e.KeyCode = Keys.Enter OrElse e.KeyCode = Keys.Space) Then
                _keyDown = False
                OnClick(EventArgs.Empty)
            End If
        End Sub

        Protected Overrides Sub OnGotFocus(e As EventArgs)
            MyBase.OnGotFocus(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnLostFocus(e As EventArgs)
            MyBase.OnLostFocus(e)
            Invalidate()
        End Sub
    End Class

End Namespace
