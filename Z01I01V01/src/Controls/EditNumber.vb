Namespace Controls

    ''' <summary>
    ''' Number input: takes digits only (a point when DecPlaces > 0, a minus with AllowMinus), shows
    ''' the number in Format after leaving and without grouping while being edited.
    ''' </summary>
    Public Class EditNumber
        Inherits EditBase

        Public Property AllowMinus As Boolean
        Public Property Sign As Boolean
        Public Property DecPlaces As Integer
        Public Property DecMaxValue As Long
        Public Property DecMinValue As Long

        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            If Not (Char.IsControl(e.KeyChar) OrElse Char.IsDigit(e.KeyChar) _
                    OrElse (e.KeyChar = "."c AndAlso DecPlaces > 0) _
                    OrElse (e.KeyChar = "-"c AndAlso AllowMinus)) Then
                e.Handled = True
            End If
            MyBase.OnKeyPress(e)
        End Sub

        Protected Overrides Sub OnEnter(e As EventArgs)
            Me.Text = Me.Text.Replace(",", "")
            MyBase.OnEnter(e)
        End Sub

        Protected Overrides Sub OnLeave(e As EventArgs)
            Dim number As Decimal
            If Not String.IsNullOrEmpty(Format) AndAlso Decimal.TryParse(Me.Text, number) Then
                Me.Text = number.ToString(Format)
            End If
            MyBase.OnLeave(e)
        End Sub

    End Class

End Namespace
