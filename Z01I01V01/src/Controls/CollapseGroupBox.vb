Namespace Controls

    ''' <summary>
    ''' Framed group with a collapse box and a caption at its top. Clicking the box folds the group to
    ''' its title line (collapseBox.IsPlus True, Minimize) or opens it again (Maxmize). Groups of the
    ''' same parent with the same non-zero Parallel_ID stand side by side and fold together; the
    ''' controls below them move up or down by the height the row gains or loses. The group's inputs
    ''' are listed in m_Controls for the form to take over, as in PanelEx.
    ''' </summary>
    Public Class CollapseGroupBox
        Inherits PanelEx

        ''' <summary>The +/- box with the caption at the top of the group.</summary>
        Public Class CaptionBox
            Inherits Label

            Private _isPlus As Boolean
            Private _caption As String = String.Empty

            Public Sub New()
                Me.AutoSize = True
                Me.Location = New Point(6, 0)
                Me.Cursor = Cursors.Hand
                ShowText()
            End Sub

            ''' <summary>True while the group is folded (the box shows "+").</summary>
            Public Property IsPlus As Boolean
                Get
                    Return _isPlus
                End Get
                Set(value As Boolean)
                    _isPlus = value
                    ShowText()
                End Set
            End Property

            Friend Property Caption As String
                Get
                    Return _caption
                End Get
                Set(value As String)
                    _caption = If(value, String.Empty)
                    ShowText()
                End Set
            End Property

            Private Sub ShowText()
                Me.Text = If(_isPlus, "[+] ", "[-] ") & _caption
            End Sub

        End Class

        Public WithEvents collapseBox As New CaptionBox
        Protected m_hsControl As New Dictionary(Of String, List(Of Control))

        Private _fullHeight As Integer

        Public Sub New()
            Me.Controls.Add(collapseBox)
        End Sub

        Public Property Caption As String
            Get
                Return collapseBox.Caption
            End Get
            Set(value As String)
                collapseBox.Caption = value
            End Set
        End Property

        Public Property Parallel_ID As Long

        Public Sub Minimize()
            SetFolded(True)
        End Sub

        Public Sub Maxmize()
            SetFolded(False)
        End Sub

        Private Sub collapseBox_Click(sender As Object, e As EventArgs) Handles collapseBox.Click
            SetFolded(Not collapseBox.IsPlus)
        End Sub

        Private Sub SetFolded(folded As Boolean)
            Dim row As New List(Of CollapseGroupBox) From {Me}
            If Parent IsNot Nothing AndAlso Parallel_ID <> 0 Then
                row = Parent.Controls.OfType(Of CollapseGroupBox)().Where(Function(g) g.Parallel_ID = Parallel_ID).ToList()
            End If
            Dim oldBottom As Integer = row.Max(Function(g) g.Bottom)
            For Each g As CollapseGroupBox In row
                g.Fold(folded)
            Next
            Dim shift As Integer = row.Max(Function(g) g.Bottom) - oldBottom
            If shift = 0 OrElse Parent Is Nothing Then Return
            For Each c As Control In Parent.Controls
                If Not row.Contains(TryCast(c, CollapseGroupBox)) AndAlso c.Top >= oldBottom Then c.Top += shift
            Next
        End Sub

        Private Sub Fold(folded As Boolean)
            If folded = collapseBox.IsPlus Then Return
            If folded Then
                _fullHeight = Me.Height
                Me.Height = collapseBox.Bottom + 2
            Else
                Me.Height = _fullHeight
            End If
            collapseBox.IsPlus = folded
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim top As Integer = collapseBox.Height \ 2
            ControlPaint.DrawBorder(e.Graphics, New Rectangle(0, top, Me.Width, Me.Height - top), SystemColors.ControlDark, ButtonBorderStyle.Solid)
        End Sub

    End Class

End Namespace
