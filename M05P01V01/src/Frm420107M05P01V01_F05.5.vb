' Copies settings held in the htData hashtable onto this sub-form's controls. Data only flows from
' htData into the controls; nothing is written back. It uses five keys: the weight unit, the
' delivery classification table, the code conversion table, an optional update-setting list and
' the capture condition table. The tables are split by their type columns onto separate grids or
' onto numbered input sets 1 to 3. The weight-unit, delivery, code and capture entries are read
' without null checks, so htData must already hold them when this runs.
Imports System.Text
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utilities
Imports Priralor.Connection
Imports System.Windows.Forms
Imports C1.Win.C1FlexGrid
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Forms
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls

Partial Public Class Frm420107M05P01V01_F05
    Inherits Z01I01V01.Forms.BaseSubForm


    ''' <summary>
    ''' Fills every control group in a fixed order: unit labels and input lengths first, then the
    ''' delivery, code, update and capture blocks.
    ''' </summary>
    Private Sub BindFormData()


        'Hashtableから情報をコントロールへセット
        Dim strUnitWeight As String = DBHelper.GetString(htData(DATAKEY_WEIGHTUNIT))

        lblWeightUnit_1.Text = strUnitWeight
        lblWeightUnit_2.Text = strUnitWeight
        lblWeightUnit_3.Text = strUnitWeight

        lblCndWeightUnit_1.Text = strUnitWeight
        lblCndWeightUnit_2.Text = strUnitWeight
        lblCndWeightUnit_3.Text = strUnitWeight
        '重量単位
        If strUnitWeight.Equals("g") Then
            ' Only the exact text "g" allows six characters in the weight limits, for values up to
            ' 999999. Any other unit text, including an empty one, limits them to three characters
            ' (999).
            txtWeightLimit_1.MaxLength = 6
            txtWeightLimit_2.MaxLength = 6
            txtWeightLimit_3.MaxLength = 6

            txtCndWeightLimit_1.MaxLength = 6
            txtCndWeightLimit_2.MaxLength = 6
            txtCndWeightLimit_3.MaxLength = 6
        Else
            txtWeightLimit_1.MaxLength = 3
            txtWeightLimit_2.MaxLength = 3
            txtWeightLimit_3.MaxLength = 3

            txtCndWeightLimit_1.MaxLength = 3
            txtCndWeightLimit_2.MaxLength = 3
            txtCndWeightLimit_3.MaxLength = 3
        End If

        'Exchange_sbt=1：コンビニ振替区分
        Dim dtDisp As DataTable
        Dim dt As DataTable
        dt = htData(DATAKEY_DLVCLA)
        ' The filter compares exchange_sbt as text. ConvertTable gets both the source table and
        ' the selected rows, and its result becomes the grid source.
        dtDisp = ConvertTable(dt, dt.Select("exchange_sbt = '1'"))
        frgGrid_1n.DataSource = dtDisp

        'Exchange_sbt=2：最大持出数連携選択
        dtDisp = ConvertTable(dt, dt.Select("exchange_sbt = '2'"))
        If dtDisp.Rows.Count > 0 Then
            ' haiso_sbt holds "count,weight", so "10,500" gives a count of 10 and a weight of 500.
            ' A value without a comma has no element at index 1, which makes the next line fail.
            txtCntLimit_1.Value = DBHelper.GetString(dtDisp.Rows(0)("haiso_sbt")).Split(",")(0)
            txtWeightLimit_1.Value = DBHelper.GetString(dtDisp.Rows(0)("haiso_sbt")).Split(",")(1)
            cboDestYubinSbt_1.Value = dtDisp.Rows(0)("dest_yubin_sbt")
            cboDestHoreiSbt_1.Value = dtDisp.Rows(0)("dest_horei_sbt")
            cboDestMotoChakuSbt_1.Value = dtDisp.Rows(0)("dest_moto_chaku_sbt")
            cboDestSecSbt_1.Value = dtDisp.Rows(0)("dest_sec_sbt")
            ' The print number is matched through SelectedValue as a string, unlike the combo
            ' boxes above, which receive the raw column value.
            txtDestComprintNo_1.SelectedValue = DBHelper.GetString(dtDisp.Rows(0)("dest_comprint_no"))
        End If
        If dtDisp.Rows.Count > 1 Then
            txtCntLimit_2.Value = DBHelper.GetString(dtDisp.Rows(1)("haiso_sbt")).Split(",")(0)
            txtWeightLimit_2.Value = DBHelper.GetString(dtDisp.Rows(1)("haiso_sbt")).Split(",")(1)
            cboDestYubinSbt_2.Value = dtDisp.Rows(1)("dest_yubin_sbt")
            cboDestHoreiSbt_2.Value = dtDisp.Rows(1)("dest_horei_sbt")
            cboDestMotoChakuSbt_2.Value = dtDisp.Rows(1)("dest_moto_chaku_sbt")
            cboDestSecSbt_2.Value = dtDisp.Rows(1)("dest_sec_sbt")
            txtDestComprintNo_2.SelectedValue = DBHelper.GetString(dtDisp.Rows(1)("dest_comprint_no"))
        End If
        If dtDisp.Rows.Count > 2 Then
            txtCntLimit_3.Value = DBHelper.GetString(dtDisp.Rows(2)("haiso_sbt")).Split(",")(0)
            txtWeightLimit_3.Value = DBHelper.GetString(dtDisp.Rows(2)("haiso_sbt")).Split(",")(1)
            cboDestYubinSbt_3.Value = dtDisp.Rows(2)("dest_yubin_sbt")
            cboDestHoreiSbt_3.Value = dtDisp.Rows(2)("dest_horei_sbt")
            cboDestMotoChakuSbt_3.Value = dtDisp.Rows(2)("dest_moto_chaku_sbt")
            cboDestSecSbt_3.Value = dtDisp.Rows(2)("dest_sec_sbt")
            txtDestComprintNo_3.SelectedValue = DBHelper.GetString(dtDisp.Rows(2)("dest_comprint_no"))
        End If

        '付加価値コード変換
        dt = htData(DATAKEY_COD)
        ' Each grid shows only the code rows of one exchange_code_sbt value. The value is compared
        ' as text, so '10' further down is an exact string match.
        frgDestYubinSbt.DataSource = ConvertTable(dt, dt.Select("exchange_code_sbt = '1'"))
        frgDestHoreiSbt.DataSource = ConvertTable(dt, dt.Select("exchange_code_sbt = '2'"))
        frgDestMotoChakuSbt.DataSource = ConvertTable(dt, dt.Select("exchange_code_sbt = '3'"))
        frgDestSecSbt.DataSource = ConvertTable(dt, dt.Select("exchange_code_sbt = '5'"))
        frgDestComprintNo.DataSource = ConvertTable(dt, dt.Select("exchange_code_sbt = '6'"))
        frgUserChange.DataSource = ConvertTable(dt, dt.Select("exchange_code_sbt = '7'"))
        frgTimeChange.DataSource = ConvertTable(dt, dt.Select("exchange_code_sbt = '8'"))
        frgSizeChange.DataSource = ConvertTable(dt, dt.Select("exchange_code_sbt = '9'"))

        frgKeishoChange.DataSource = ConvertTable(dt, dt.Select("exchange_code_sbt = '10'"))


        '商品コード自動切替え
        If htData(DATAKEY_UPDATESET) IsNot Nothing Then
            Dim slItems As List(Of String) = htData(DATAKEY_UPDATESET)
            If slItems.Count = 6 Then
                cboTodokesakiUpdKbn.Value = slItems(0)
                cboGoirainushiUpdKbn.Value = slItems(1)
                cboSyukasakiUpdKbn.Value = slItems(2)

                cboSyohinMst.Value = slItems(3)
                ' Item 4 picks the condition option: "0" checks unused and "1" checks used. Any
                ' other value leaves both unchecked.
                optJokenUnused.Checked = (slItems(4) = "0")
                optJokenUsed.Checked = (slItems(4) = "1")

                ' Item 5 maps "1" to optType1n and "2" to optType11. Other values clear both.
                optType1n.Checked = (slItems(5) = "1")
                optType11.Checked = (slItems(5) = "2")
            End If
        End If

        '日中指定データ条件仕分け
        Dim dtCnd As DataTable
        ' The capture table is not filtered. Its first three rows fill condition sets 1 to 3 in
        ' row order, and any later rows are ignored.
        dtCnd = htData(DATAKEY_CAPTUR)
        If dtCnd.Rows.Count > 0 Then
            txtCndCntLimit_1.Value = DBHelper.GetString(dtCnd.Rows(0)("cnt_limit"))
            Dim strWeightLimit As String
            strWeightLimit = DBHelper.GetString(dtCnd.Rows(0)("weight_limit"))
            txtCndWeightLimit_1.Value = strWeightLimit

            ' imp_exception_sbt "1" selects the D option and "2" selects the U option. Any other
            ' value, including an empty one, leaves neither checked.
            optImpExceptionSbt_D_1.Checked = DBHelper.GetString(dtCnd.Rows(0)("imp_exception_sbt")) = "1"
            optImpExceptionSbt_U_1.Checked = DBHelper.GetString(dtCnd.Rows(0)("imp_exception_sbt")) = "2"
            txtErrFileFullPath_1.Value = DBHelper.GetString(dtCnd.Rows(0)("err_file_full_path"))
        End If
        If dtCnd.Rows.Count > 1 Then
            txtCndCntLimit_2.Value = DBHelper.GetString(dtCnd.Rows(1)("cnt_limit"))
            Dim strWeightLimit As String
            strWeightLimit = DBHelper.GetString(dtCnd.Rows(1)("weight_limit"))
            txtCndWeightLimit_2.Value = strWeightLimit

            optImpExceptionSbt_D_2.Checked = DBHelper.GetString(dtCnd.Rows(1)("imp_exception_sbt")) = "1"
            optImpExceptionSbt_U_2.Checked = DBHelper.GetString(dtCnd.Rows(1)("imp_exception_sbt")) = "2"
            txtErrFileFullPath_2.Value = DBHelper.GetString(dtCnd.Rows(1)("err_file_full_path"))
        End If
        If dtCnd.Rows.Count > 2 Then
            txtCndCntLimit_3.Value = DBHelper.GetString(dtCnd.Rows(2)("cnt_limit"))
            Dim strWeightLimit As String
            strWeightLimit = DBHelper.GetString(dtCnd.Rows(2)("weight_limit"))
            ' The weight limit is copied as text without any conversion.
            txtCndWeightLimit_3.Value = strWeightLimit

            optImpExceptionSbt_D_3.Checked = DBHelper.GetString(dtCnd.Rows(2)("imp_exception_sbt")) = "1"
            optImpExceptionSbt_U_3.Checked = DBHelper.GetString(dtCnd.Rows(2)("imp_exception_sbt")) = "2"
            ' The error file path is copied as text, so a missing value becomes whatever
            ' DBHelper.GetString returns.
            txtErrFileFullPath_3.Value = DBHelper.GetString(dtCnd.Rows(2)("err_file_full_path"))
        End If

    End Sub

End Class
