Imports System.ComponentModel

Namespace Controls

    ''' <summary>
    ''' The framework's button. A click on a button whose Method is set runs the Public Sub of that
    ''' name on the button's form (the function-key bar is built of such buttons).
    ''' </summary>
    Public Class ButtonBase
        Inherits Button
        Implements IControlEx, ISupportInitialize

        Public ReadOnly Property Id As String = Guid.NewGuid().ToString() Implements IControlEx.Id
        Public Property Group As GroupKey Implements IControlEx.Group
        Public Property GuideText As String
        Public Property CanCustomilze As Boolean
        Public Property Value As Object Implements IControlEx.Value
        Public Property Assembly As String
        Public Property Method As String
        Public Property Parameter As String

        Public Sub SetFocus() Implements IControlEx.SetFocus
            Me.Focus()
        End Sub

        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            If Not String.IsNullOrEmpty(Method) AndAlso Me.FindForm() IsNot Nothing Then
                CallByName(Me.FindForm(), Method, CallType.Method)
            End If
        End Sub

        ''' <summary>
        ''' Draws the caption again where it does not fit whole in the button less 4 px a side, as Mono
        ''' then leaves out its lines (a low button, a second line, a caption as wide as the button).
        ''' </summary>
        Protected Overrides Sub OnPaint(pevent As PaintEventArgs)
            MyBase.OnPaint(pevent)
            Dim inner As Rectangle = Rectangle.Inflate(Me.ClientRectangle, -4, -4)
            If Me.Text = String.Empty OrElse Me.Image IsNot Nothing OrElse TextRenderer.MeasureText(pevent.Graphics, Me.Text, Me.Font, New Size(inner.Width, Integer.MaxValue), TextFormatFlags.WordBreak).Height <= inner.Height Then Return
            Dim area As Rectangle = Rectangle.Inflate(Me.ClientRectangle, -2, -2)
            Using brush As New SolidBrush(Me.BackColor)
                pevent.Graphics.FillRectangle(brush, area)
            End Using
            Dim left As Boolean = (Me.TextAlign And (ContentAlignment.TopLeft Or ContentAlignment.MiddleLeft Or ContentAlignment.BottomLeft)) <> 0
            Dim flags As TextFormatFlags = If(left, TextFormatFlags.Left, TextFormatFlags.HorizontalCenter) Or TextFormatFlags.VerticalCenter Or TextFormatFlags.WordBreak Or TextFormatFlags.NoClipping Or TextFormatFlags.NoPadding
            If Me.Enabled Then
                TextRenderer.DrawText(pevent.Graphics, Me.Text, Me.Font, area, Me.ForeColor, flags)
            Else
                ControlPaint.DrawStringDisabled(pevent.Graphics, Me.Text, Me.Font, Me.BackColor, area, flags)
            End If
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

    End Class

End Namespace
