' Form built on BaseSubForm that keeps a protected Boolean flag for derived forms, cleared at
' construction, and sends key presses to the base handler except a Down press in the control named
' cmbTemplate.
Option Strict Off
Option Explicit On
Imports System.Windows.Forms

Public Class BaseTempForm
    Inherits jp.pelrora.LabelPrintClient.Z01I01V01.Forms.BaseSubForm

    ''データ入力項目#001
    Private _AcceptHeader As Boolean
    ''' <summary>
    '''     データ入力項目#001取得、設定する
    ''' </summary>
    Protected Property AcceptHeader() As Boolean
        Get
            Return Me._AcceptHeader
        End Get
        Set(ByVal Value As Boolean)
            Me._AcceptHeader = Value
        End Set
    End Property

    Public Sub New()
        MyBase.New()

        Me.InitializeComponent()

        ' Derived forms start with the flag cleared.
        Me.AcceptHeader = False
    End Sub

    Protected Overrides Sub Control_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
        Select Case e.KeyCode
            Case Keys.Down
                ' Returning here skips the base handler, so a Down press in cmbTemplate gets no
                ' base key handling.
                If CType(sender, Control).Name = "cmbTemplate" Then
                    Exit Sub
                End If
        End Select

        MyBase.Control_KeyDown(sender, e)
    End Sub

End Class
