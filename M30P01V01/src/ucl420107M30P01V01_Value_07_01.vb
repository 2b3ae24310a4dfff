' A product-entry user control keeps the chosen product's code, name, quantity, weight, unit price
' and amount as string fields, alongside the on-screen inputs. At runtime, loading registers the
' input controls with their labels' CommandControls lists and with m_Controls, and sets the
' numeric fields to "0". SetValue fills both the fields and the screen from a product row.
' ClearView and ClearValue reset them. Clicking the name label triggers ClearView, and the date
' button opens a date dialog.
Imports Priralor.Connection

Public Class ucl420107M30P01V01_Value_07_01
    ''' <summary>
    ''' The code and name stay Nothing until SetValue, ClearView or ClearValue runs, while the
    ''' numeric fields start at "0" after load.
    ''' </summary>
    Public shohin_cd As String
    Public shohin_nm As String
    Public shohin_suryo As String
    Public shohin_jyuryo As String
    Public shohin_tanka As String
    Public shohin_kingaku As String

    'フォームロード処理
    Private Sub goirai_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' In the designer none of the registration or field setup runs.
        If Not Me.DesignMode Then
            CType(lblShohin_nm.CommandControls, List(Of Object)).Add(txtShohin_nm)
            CType(lblShohin_nm.CommandControls, List(Of Object)).Add(btnShohin_nm)
            CType(lblJyuchu_no.CommandControls, List(Of Object)).Add(txtJyuchu_no)
            CType(lblShohin_jyuryo_amn.CommandControls, List(Of Object)).Add(txtShohin_jyuryo_amn)
            CType(lblAtsusa_kbn.CommandControls, List(Of Object)).Add(cmbAtsusa_kbn)
            CType(lblOrderYmd.CommandControls, List(Of Object)).Add(txtOrderYmd)
            CType(lblOrderYmd.CommandControls, List(Of Object)).Add(btnOrderYmd)
            Me.m_Controls.Add(txtShohin_nm)
            Me.m_Controls.Add(txtJyuchu_no)
            Me.m_Controls.Add(txtShohin_jyuryo_amn)
            Me.m_Controls.Add(chkTeikeigaiKikakugai_Flg)
            Me.m_Controls.Add(cmbAtsusa_kbn)
            cmbAtsusa_kbn.SetItems(True)
            Me.m_Controls.Add(txtOrderYmd)

            '初期化
            shohin_suryo = "0"
            shohin_jyuryo = "0"
            shohin_tanka = "0"
            shohin_kingaku = "0"

        End If
    End Sub

    ''' <summary>
    ''' ビューのクリア
    ''' </summary>
    Public Sub ClearView()

        '変数クリア
        shohin_cd = ""
        shohin_nm = ""
        shohin_suryo = "0"
        shohin_jyuryo = "0"
        shohin_tanka = "0"
        shohin_kingaku = "0"


        '画面クリア
        txtShohin_nm.Text = ""
        txtShohin_jyuryo_amn.Text = ""
        ' Only the name, weight and thickness are reset on screen. Order number, flag and date
        ' keep their values.
        cmbAtsusa_kbn.SelectedIndex = -1
    End Sub

    ''' <summary>
    ''' メンバー変数のクリア
    ''' </summary>
    Public Sub ClearValue()
        ' These are the same resets ClearView makes, but the screen controls are left unchanged.
        shohin_cd = ""
        shohin_nm = ""
        shohin_suryo = "0"
        shohin_jyuryo = "0"
        shohin_tanka = "0"
        shohin_kingaku = "0"
    End Sub

    Public Sub SetValue(ByVal Row As jp.pelrora.LabelPrintClient.Z01I01V01.Entity.T070PdtMst.ProductRow)
        shohin_cd = Row.shohin_cd
        shohin_nm = Row.shohin_nm
        shohin_suryo = Row.shohin_suryo
        shohin_jyuryo = Row.shohin_jyuryo
        shohin_tanka = Row.shohin_tanka

        ' The amount is derived rather than read from the row, for example unit price "120" times
        ' quantity "3" gives "360".
        shohin_kingaku = (DBHelper.GetDecimal(shohin_tanka) * DBHelper.GetDecimal(shohin_suryo)).ToString

        txtShohin_nm.Text = shohin_nm
        txtShohin_jyuryo_amn.Text = DBHelper.GetString(Row.shohin_jyuryo)
        ' The combo is matched by its value against size_kbn, not by index.
        cmbAtsusa_kbn.SelectedValue = DBHelper.GetString(Row.size_kbn)
    End Sub

    '' <summary>
    ''品名クリック時処理
    '' </summary>
    Private Sub lblShohin_nm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblShohin_nm.Click
        'クリア処理呼び出し
        ClearView()

    End Sub

    Private Sub btnOrderYmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOrderYmd.Click
        Using SubForm As New jp.pelrora.LabelPrintClient.Z01I01V01.SubDateForm()
            If SubForm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' The date changes only when the dialog returns OK, and the Using block disposes
                ' the dialog either way.
                Me.txtOrderYmd.Value = SubForm.SelectDate
            End If
        End Using
    End Sub
End Class
