Imports System.ComponentModel
Imports System.Xml.Linq
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls

Namespace Forms

    ''' <summary>
    ''' Base of the list screens: a header with the program name, member, group and user (as
    ''' Initialize sets them) above a function-key bar. The bar's buttons come from
    ''' Configuration/FunctionKeys.xml, the entry of the form's FormID (set in Initialize), in rows of
    ''' FncCount buttons. A button, or its function key, runs the Public Sub of the form its entry
    ''' names. SetButtonEnable finds a button by the caption of its entry, also while
    ''' ChangeGomiButton(True) shows the trash-mode captions. The toggle state of the screen is
    ''' restored after load (SetToggleStatus) and saved on closing (SaveToggleStatus).
    ''' </summary>
    Public Class BaseForm
        Inherits BaseSubForm

        Private Const BUTTON_HEIGHT As Integer = 30

        Private ReadOnly pnlHeader As New Panel With {.Dock = DockStyle.Top, .Height = 190}
        Private ReadOnly lblProgramName As New Label With {.AutoSize = True, .Location = New Point(15, 15), .Font = New Font("MS UI Gothic", 19.0!)}
        Private ReadOnly lblMember As New Label With {.AutoSize = True, .Location = New Point(28, 55)}
        Private ReadOnly lblGroup As New Label With {.AutoSize = True, .Location = New Point(28, 79)}
        Private ReadOnly lblUser As New Label With {.AutoSize = True, .Location = New Point(28, 103)}
        Private ReadOnly m_FunctionButtons As New List(Of FunctionButton)

        Public Sub New()
            Me.KeyPreview = True
            pnlHeader.Controls.AddRange(New Control() {lblProgramName, lblMember, lblGroup, lblUser})
            Me.Controls.Add(pnlHeader)
        End Sub

        Public Property FormID As String
        Public Property RetResult As String

        <DefaultValue(12)>
        Public Property FncCount As Integer = 12

        Public Property ProgramName As String
        Public Property Member As String
        Public Property GroupID As String
        Public Property UserID As String

        Protected Overrides Sub InitializeForm()
            MyBase.InitializeForm()
            lblProgramName.Text = ProgramName
            lblMember.Text = "会員ID：" & Member
            lblGroup.Text = "グループ：" & GroupID
            lblUser.Text = "ユーザー：" & UserID
            CreateFunctionButtons()
        End Sub

        Private Sub CreateFunctionButtons()
            Dim path As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Configuration", "FunctionKeys.xml")
            If Not IO.File.Exists(path) Then Return
            Dim entries As IEnumerable(Of XElement) = XDocument.Load(path).Root.Elements("Form") _
                .Where(Function(f) f.@id = FormID).Elements("Button")
            Dim width As Integer = (Me.ClientSize.Width - 20) \ Math.Max(FncCount, 1)
            For Each entry As XElement In entries
                Dim index As Integer = m_FunctionButtons.Count
                Dim button As New FunctionButton With {
                    .Tag = entry,
                    .Method = entry.@method,
                    .Text = ButtonText(entry, entry.@caption),
                    .TabStop = False,
                    .Size = New Size(width - 4, BUTTON_HEIGHT),
                    .Location = New Point(10 + (index Mod FncCount) * width, lblUser.Bottom + 7 + (index \ FncCount) * (BUTTON_HEIGHT + 3))}
                m_FunctionButtons.Add(button)
                pnlHeader.Controls.Add(button)
            Next
        End Sub

        ''' <summary>The key name and the caption, "@1" breaking the caption's line.</summary>
        Private Shared Function ButtonText(entry As XElement, caption As String) As String
            Return (entry.@key & " " & caption.Replace("@1", vbCrLf)).Trim()
        End Function

        Protected Sub SetButtonEnable(ByVal argCaption As String, ByVal argEnabled As Boolean)
            For Each button As FunctionButton In m_FunctionButtons
                If DirectCast(button.Tag, XElement).@caption = argCaption Then button.Enabled = argEnabled
            Next
        End Sub

        ''' <summary>Shows the trash-mode captions (gomiCaption) of the bar while argGomi is True, the normal ones otherwise.</summary>
        Protected Sub ChangeGomiButton(ByVal argGomi As Boolean)
            For Each button As FunctionButton In m_FunctionButtons
                Dim entry As XElement = DirectCast(button.Tag, XElement)
                If entry.@gomiCaption IsNot Nothing Then button.Text = ButtonText(entry, If(argGomi, entry.@gomiCaption, entry.@caption))
            Next
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            If e.Modifiers = Keys.None Then
                Dim button As FunctionButton = m_FunctionButtons.FirstOrDefault(Function(b) DirectCast(b.Tag, XElement).@key = e.KeyCode.ToString())
                If button IsNot Nothing Then
                    If button.Enabled Then button.PerformClick()
                    e.Handled = True
                End If
            End If
            MyBase.OnKeyDown(e)
        End Sub

        ''' <summary>Shows the framework's image of that name (Images/name.png) at the location.</summary>
        Protected Sub AddImage(ByVal argName As String, ByVal argLocation As Point)
            Dim stream As IO.Stream = GetType(BaseForm).Assembly.GetManifestResourceStream(argName & ".png")
            If stream Is Nothing Then Return
            Dim picture As New PictureBox With {.Image = Image.FromStream(stream), .Location = argLocation, .SizeMode = PictureBoxSizeMode.AutoSize}
            Me.Controls.Add(picture)
            picture.BringToFront()
        End Sub

        Public Overridable Sub SetToggleStatus()
        End Sub

        Public Overridable Sub SaveToggleStatus()
        End Sub

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            If Not Me.DesignMode Then SetToggleStatus()
        End Sub

        Protected Overrides Sub OnFormClosing(e As FormClosingEventArgs)
            If Not Me.DesignMode Then SaveToggleStatus()
            MyBase.OnFormClosing(e)
        End Sub

    End Class

End Namespace
