' Stands in for CloudToolkitN6.Windows.Seven.CloudStartMenuSeven from the CloudToolkitN6.dll
' control library ("Cloud Toolkit .Net"), which is not available here. Written from its only
' caller, FrmViewTiers.Designer.vb, where it is a bar docked at the bottom holding a label.

Namespace Global.CloudToolkitN6.Windows.Seven

    ''' <summary>
    ''' A plain container bar: filled with FillColor1 to FillColor4 as a vertical gradient, with
    ''' LineColor1 drawn along its top edge. The remaining properties are kept but not used.
    ''' </summary>
    Public Class CloudStartMenuSeven
        Inherits Panel

        Public Enum ControlOrientation
            Horizontal
        End Enum

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.UserPaint Or
                     ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or
                     ControlStyles.ResizeRedraw, True)
        End Sub

        Public Property ButtonsStartPosition As Integer
        Public Property ControlOpacity As Integer
        Public Property FillColor1 As Color = Color.Gray
        Public Property FillColor2 As Color = Color.Gray
        Public Property FillColor3 As Color = Color.Gray
        Public Property FillColor4 As Color = Color.Gray
        Public Property HorizontalButtonSpacing As Integer
        Public Property LineColor1 As Color = Color.DarkGray
        Public Property LineColor2 As Color = Color.DarkGray
        Public Property Orientation As ControlOrientation
        Public Property TaskbarText As String
        Public Property VerticalButtonSpacing As Integer

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            If Width > 0 AndAlso Height > 0 Then
                Using fill As New System.Drawing.Drawing2D.LinearGradientBrush(ClientRectangle, FillColor1, FillColor4, System.Drawing.Drawing2D.LinearGradientMode.Vertical)
                    Dim blend As New System.Drawing.Drawing2D.ColorBlend(4)
                    blend.Colors = New Color() {FillColor1, FillColor2, FillColor3, FillColor4}
                    blend.Positions = New Single() {0.0F, 0.5F, 0.51F, 1.0F}
                    fill.InterpolationColors = blend
                    e.Graphics.FillRectangle(fill, ClientRectangle)
                End Using
                Using pen As New Pen(LineColor1)
                    e.Graphics.DrawLine(pen, 0, 0, Width, 0)
                End Using
            End If
            MyBase.OnPaint(e)
        End Sub
    End Class

End Namespace
