' A user control that holds the chosen product's code, name, quantity, weight, unit price and
' amount as public string fields, and shows the name in a text box. On load it fills the size
' combo, adds each input control to its label's CommandControls and to m_Controls, and sets the
' numeric fields to "0". SetValue copies a product row into the fields and the name box.
' ClearValue resets only the fields, while ClearView also blanks the box and runs when the name
' label is clicked. setSize rebuilds the size combo and keeps the earlier choice where it still
' exists.
Imports jp.pelrora.LabelPrintClient.Z01I01V01

'======================================================================
'機能     ：品名設定ユーザーコントロールフォーム
'作成日   ：2009/09/15
'更新日   ：
'======================================================================
Public Class ucl420107M30P01V01_Value_07

    '商品コード
    Public shohin_cd As String

    '商品名称
    Public shohin_nm As String

    '商品数量
    Public shohin_suryo As String

    '商品重量
    Public shohin_jyuryo As String

    '商品単価
    Public shohin_tanka As String

    '商品金額
    Public shohin_kingaku As String

    Private Sub goirai_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Runs only at run time, so the designer does not fill the size list or add controls.
        If Me.DesignMode = False Then

            'サイズ設定
            Call Me.setSize("01")

            Me.lblShohin_nm.CommandControls.Add(txtShohin_nm)
            Me.lblShohin_nm.CommandControls.Add(btnShohin_nm)
            Me.lblJyuchu_no.CommandControls.Add(txtJyuchu_no)
            Me.lblTyuuijikou.CommandControls.Add(chkWaremono_Kbn)
            Me.lblTyuuijikou.CommandControls.Add(chkNamamono_Kbn)
            Me.lblTyuuijikou.CommandControls.Add(chkSakasama_Ng_Kbn)
            Me.lblTyuuijikou.CommandControls.Add(chkShitadumi_Ng_Kbn)
            Me.lblTyuuijikou.CommandControls.Add(chkBinrui_Kbn)
            Me.lblSize_kbn.CommandControls.Add(cmbSize_kbn)

            Me.lblHorei_sbt.CommandControls.Add(rdoHorei_sbt0)
            Me.lblHorei_sbt.CommandControls.Add(rdoHorei_sbt1)
            Me.lblHorei_sbt.CommandControls.Add(rdoHorei_sbt2)

            Me.lblOrderYmd.CommandControls.Add(txtOrderYmd)
            Me.lblOrderYmd.CommandControls.Add(btnOrderYmd)

            Me.lblOver_25kg_kbn.CommandControls.Add(chkOver_25kg_kbn)

            Me.lblNimotsu_amn.CommandControls.Add(txtNimotsu_amn)

            ' 項目追加
            Me.m_Controls.Add(txtShohin_nm)
            ' Only controls that hold values go into m_Controls; the two buttons are added to
            ' label CommandControls only.
            Me.m_Controls.Add(txtJyuchu_no)


            Me.m_Controls.Add(chkWaremono_Kbn)
            Me.m_Controls.Add(chkNamamono_Kbn)

            Me.m_Controls.Add(chkBinrui_Kbn)
            Me.m_Controls.Add(chkSakasama_Ng_Kbn)
            Me.m_Controls.Add(chkShitadumi_Ng_Kbn)
            Me.m_Controls.Add(cmbSize_kbn)

            Me.m_Controls.Add(rdoHorei_sbt0)
            Me.m_Controls.Add(rdoHorei_sbt1)
            Me.m_Controls.Add(rdoHorei_sbt2)

            Me.m_Controls.Add(txtOrderYmd)
            Me.m_Controls.Add(chkOver_25kg_kbn)
            Me.m_Controls.Add(Me.txtNimotsu_amn)


            ' 初期化
            shohin_suryo = "0"
            ' Numeric fields start as the string "0", the same state ClearValue and ClearView
            ' leave.
            shohin_jyuryo = "0"
            shohin_tanka = "0"
            shohin_kingaku = "0"

        End If

    End Sub

    ''' <summary>
    ''' 値のクリア処理（Viewのクリア）
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub ClearView()

        'Viewのクリア処理（変数への反映は画面遷移後に行うため）
        shohin_cd = ""
        shohin_nm = ""
        shohin_suryo = "0"
        shohin_jyuryo = "0"
        shohin_tanka = "0"
        shohin_kingaku = "0"

        ' Blanking the text box is the only difference from ClearValue.
        Me.txtShohin_nm.Text = ""

    End Sub

    ''' <summary>
    ''' 値のクリア処理（変数のクリア）
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub ClearValue()

        ' Leaves txtShohin_nm untouched, so the shown name can stay while the fields are reset.
        shohin_cd = ""
        shohin_nm = ""
        shohin_suryo = "0"
        shohin_jyuryo = "0"
        shohin_tanka = "0"
        shohin_kingaku = "0"

    End Sub

    ''' <summary>
    ''' 商品の設定（変数への反映）
    ''' </summary>
    ''' <param name="Row"></param>
    ''' <remarks></remarks>
    Public Sub SetValue(ByVal Row As Entity.T070PdtMst.ProductRow)

        shohin_cd = Row.shohin_cd
        shohin_nm = Row.shohin_nm
        shohin_suryo = Row.shohin_suryo
        shohin_jyuryo = Row.shohin_jyuryo
        shohin_tanka = Row.shohin_tanka
        ' The amount is not read from the row; it is unit price times quantity, e.g. tanka "150"
        ' and suryo "3" give "450".
        shohin_kingaku = (Priralor.Connection.DBHelper.GetDecimal(shohin_tanka) * Priralor.Connection.DBHelper.GetDecimal(shohin_suryo)).ToString()

        Me.txtShohin_nm.Text = shohin_nm

    End Sub

    Private Sub lblShohin_nm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblShohin_nm.Click
        ' Clicking the name label discards the selected product and its shown name.
        Call ClearView()
    End Sub

    'サイズ設定処理
    Public Sub setSize(ByVal sizeKbn As String)
        ' Saves the current selection first, because assigning a new DataSource below replaces the
        ' items it pointed at.
        Dim select_value As String = String.Empty

        If Me.cmbSize_kbn.SelectedValue Is Nothing = False Then
            select_value = Me.cmbSize_kbn.SelectedValue.ToString
        End If

        '表示するデータの列を指定する
        Me.cmbSize_kbn.ValueMember = "VALUE"
        Me.cmbSize_kbn.DisplayMember = "TEXT"

        Dim dt As DataTable = New DataTable
        ' For "**" no master lookup is made; the list has a single row with value "060" and empty
        ' text.
        If sizeKbn.Equals("**") Then
            dt.Columns.Add("VALUE", GetType(String))
            dt.Columns.Add("TEXT", GetType(String))
            Dim row As DataRow = dt.NewRow
            row("VALUE") = "060"
            row("TEXT") = String.Empty
            dt.Rows.Add(row)
        Else
            '荷姿サイズマスタのテキスト取得
            dt = T050YpkSiz.FindByPrimaryKey(sizeKbn)
            ' 空行追加
            Dim row As DataRow = dt.NewRow
            ' A blank row at index 0 lets the combo show no size as a choice.
            row("VALUE") = String.Empty
            row("TEXT") = String.Empty
            dt.Rows.InsertAt(row, 0)
        End If
        Me.cmbSize_kbn.DataSource = dt

        Dim flg As Boolean = False
        ' Compares trimmed values, so "060 " matches "060". If several rows match, the last one
        ' stays selected.
        For i As Integer = 0 To Me.cmbSize_kbn.Items.Count - 1
            If Me.cmbSize_kbn.Items(i)("VALUE").ToString.Trim = select_value.Trim Then
                Me.cmbSize_kbn.SelectedIndex = i
                flg = True
            End If
        Next
        ' The error shows only when a non-empty earlier choice is missing from the new list; an
        ' empty earlier choice never raises it.
        If flg = False And select_value.Trim <> String.Empty Then
            MessageBox.Show("このサイズがありません。", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    Private Sub btnOrderYmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOrderYmd.Click
        Dim frm As New SubDateForm
        ' The date is copied only when the dialog returns OK, and the form is disposed either way.
        If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
            '戻り値セット
            txtOrderYmd.Value = frm.SelectDate
        End If
        frm.Dispose()
    End Sub
End Class
