' Holds one product master entry in a collapsible group box. The entry is kept in public string
' fields and shown in the name, weight and size controls. On load, the input controls are attached
' to their labels and registered in m_Controls. ClearView resets both the fields and the controls,
' while ClearValue resets only the fields. SetValue fills both from a product row.
Imports Priralor.Connection
Imports jp.pelrora.LabelPrintClient.Z01I01V01
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls

Public Class ucl420107M30P01V01_Value_07_03
    Inherits jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CollapseGroupBox

    Private Sub goirai_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Skipped at design time so the designer does not run the wiring and item loading.
        If Not Me.DesignMode Then
            '初期化
            Me.lblShohin_nm.CommandControls.Add(Me.txtShohin_nm)
            Me.lblShohin_nm.CommandControls.Add(Me.btnShohin_nm)
            Me.lblShohin_jyuryo_amn.CommandControls.Add(Me.txtShohin_jyuryo_amn)
            Me.lblAtsusa_kbn.CommandControls.Add(Me.cmbAtsusa_kbn)
            Me.lblOrderYmd.CommandControls.Add(Me.txtOrderYmd)
            Me.lblOrderYmd.CommandControls.Add(Me.btnOrderYmd)

            Me.m_Controls.Add(Me.txtShohin_nm)
            Me.m_Controls.Add(Me.txtShohin_jyuryo_amn)
            Me.m_Controls.Add(Me.chkTeikeigaiKikakugai_Flg)
            Me.m_Controls.Add(Me.cmbAtsusa_kbn)
            ' Loads the size choices, which SetValue later selects by value.
            Me.cmbAtsusa_kbn.SetItems(True)
            Me.m_Controls.Add(Me.txtOrderYmd)

            ' Only the four numeric fields get defaults; shohin_cd and shohin_nm stay Nothing
            ' until a clear or SetValue.
            shohin_suryo = "0"
            shohin_jyuryo = "0"
            shohin_tanka = "0"
            shohin_kingaku = "0"
        End If

    End Sub

    ''' <summary>
    ''' All values are kept as strings, the numeric ones included.
    ''' </summary>
    Public shohin_cd As String
    Public shohin_nm As String
    Public shohin_suryo As String
    Public shohin_jyuryo As String
    Public shohin_tanka As String
    Public shohin_kingaku As String

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' 商品マスタ値　クリア
    ''' </summary>
    ''' <remarks>
    ''' 
    ''' </remarks>
    ''' -----------------------------------------------------------------------------
    Public Sub ClearView()
        Me.shohin_cd = ""
        Me.shohin_nm = ""
        ' Numeric fields reset to "0" rather than empty, matching the Load defaults.
        Me.shohin_suryo = "0"
        Me.shohin_jyuryo = "0"
        Me.shohin_tanka = "0"
        Me.shohin_kingaku = "0"

        Me.txtShohin_nm.Text = ""
        Me.txtShohin_jyuryo_amn.Text = ""
        Me.cmbAtsusa_kbn.SelectedIndex = -1

    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' クリア
    ''' </summary>
    ''' <remarks>
    ''' Valueだけクリア
    ''' </remarks>
    ''' -----------------------------------------------------------------------------
    Public Sub ClearValue()
        ' Same field reset as ClearView, but the text boxes and combo keep showing their old
        ' values.
        Me.shohin_cd = ""
        Me.shohin_nm = ""
        Me.shohin_suryo = "0"
        Me.shohin_jyuryo = "0"
        Me.shohin_tanka = "0"
        Me.shohin_kingaku = "0"

    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' 商品マスタ値　格納
    ''' </summary>
    ''' <param name="Row">Entity:商品マスタEntity</param>
    ''' <remarks></remarks>
    ''' -----------------------------------------------------------------------------
    Public Sub SetValue(ByVal Row As Entity.T070PdtMst.ProductRow)

        Me.shohin_cd = Row.shohin_cd
        Me.shohin_nm = Row.shohin_nm
        Me.shohin_suryo = Row.shohin_suryo
        Me.shohin_jyuryo = Row.shohin_jyuryo
        Me.shohin_tanka = Row.shohin_tanka
        ' Price times quantity, each converted by DBHelper.GetDecimal; if they give 120 and 3,
        ' shohin_kingaku becomes "360".
        Me.shohin_kingaku = (DBHelper.GetDecimal(Me.shohin_tanka) * DBHelper.GetDecimal(Me.shohin_suryo)).ToString()

        Me.txtShohin_nm.Text = Me.shohin_nm
        Me.txtShohin_jyuryo_amn.Text = DBHelper.GetString(Row.shohin_jyuryo)
        Me.cmbAtsusa_kbn.SelectedValue = DBHelper.GetString(Row.size_kbn)

    End Sub

    Private Sub lblShohin_nm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblShohin_nm.Click
        ' Clicking the name label clears every value and control, not just the name.
        Me.ClearView()
    End Sub

    Public Sub SetView(argEnabled As Boolean)
        ' Only the name text box and label are toggled.
        txtShohin_nm.Enabled = argEnabled
        lblShohin_nm.Enabled = argEnabled
    End Sub

    Private Sub btnOrderYmd_Click(sender As Object, e As EventArgs) Handles btnOrderYmd.Click
        Dim dtf As New SubDateForm
        If dtf.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The date is copied only on OK, so cancelling keeps the old date.
            Me.txtOrderYmd.Value = dtf.SelectDate
        End If
        dtf.Dispose()

    End Sub
End Class
