' A user control with two article-name text boxes, each with a search button that opens a
' selection dialog and copies the chosen name into its box; on load it ties each box and button to
' its label and registers both boxes for input checks.
Imports jp.pelrora.LabelPrintClient.Z01I01V01
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls


Public Class ucl420107M30P01V01_Value_06

    Private Sub goirai_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The wiring runs only at run time, not while the control is open in the designer.
        If Me.DesignMode = False Then
            '編集ロジックの定義
            '条件（表示／非表示）によってEdit不要の制御
            Me.lblKiji1_nm.CommandControls.Add(Me.txtKiji1_nm)      '記事名１
            Me.lblKiji1_nm.CommandControls.Add(Me.btnKiji1_nm)      '記事名１　当社記事マスタ検索ボタン
            Me.lblKiji2_nm.CommandControls.Add(Me.txtKiji2_nm)      '記事名２
            Me.lblKiji2_nm.CommandControls.Add(Me.btnKiji2_nm)      '記事名２　当社記事マスタ検索ボタン

            '編集（入力）でチェックするControlを登録する
            Me.m_Controls.Add(Me.txtKiji1_nm)                       '記事名１
            Me.m_Controls.Add(Me.txtKiji2_nm)                       '記事名２

        End If

    End Sub

    Private Sub btnKiji1_nm_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnKiji1_nm.Click
        Dim f As New SubAtcMstForm
        Dim row As New Z01I01V01.Entity.T070AtcMst.ProductRow
        Dim ret As System.Windows.Forms.DialogResult

        ' The dialog gets a new empty row, and its kiji_nm is read only after OK; on any other
        ' result the text box keeps its current text.
        ret = f.showSubDialog(row)

        If ret = Windows.Forms.DialogResult.OK Then
            Me.txtKiji1_nm.Text = row.kiji_nm

        End If

    End Sub

    Private Sub btnKiji2_nm_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnKiji2_nm.Click
        Dim f As New SubAtcMstForm
        Dim row As New Z01I01V01.Entity.T070AtcMst.ProductRow
        Dim ret As System.Windows.Forms.DialogResult

        ret = f.showSubDialog(row)

        ' Same flow as the first button, but it fills the second article-name box.
        If ret = Windows.Forms.DialogResult.OK Then
            Me.txtKiji2_nm.Text = row.kiji_nm

        End If

    End Sub

End Class
