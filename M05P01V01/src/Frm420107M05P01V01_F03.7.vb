' Switches the settings screen between a free-form layout and a predefined format type when the
' format type combo changes. Free-form unlocks every layout control and spec grid column. A
' predefined format locks them and, when _ioKbn is "1", forces fixed values. m_FormatSbtEvent is
' True while the handler runs, so the handlers it triggers can tell they are being driven from
' here. A Nothing sender marks a call from code: default spec data is then neither cleared nor
' loaded, though the routines for types "10", "11" and "12" still run.
Option Explicit On
Partial Public Class Frm420107M05P01V01_F03
    Inherits Z01I01V01.Forms.BaseSubForm

#Region "　変数・定数定義　"

    Private Sub cboFormatSbt_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Raised before any combo value is changed below, so the handlers those changes fire see
        ' that the format type is being applied.
        m_FormatSbtEvent = True

        '入力形式から「区切り文字」を選択時のコントロール制御
        If CodeToFormatSbt(cboFormatSbt.SelectedValue.ToString()).Equals(String.Empty) Then

            ' Cleared before the dependent handlers are called below, so they run their normal
            ' logic rather than seeing a format-type change in progress.
            m_FormatSbtEvent = False
            cboDataForm.Enabled = True '設定
            cboHeaderUmu.Enabled = True '設定
            txtColheaderLineCnt.Enabled = True '設定
            cboKaigyoKbn.Enabled = True '設定
            cboKugiriKbn.Enabled = True '設定
            txtKugiriKbn.Enabled = True '設定
            cboKakomiKbn.Enabled = True '設定
            chkNumberDoxedKbn.Enabled = True '設定
            cboCharSet.Enabled = True '設定

            cboSheetNm.Enabled = True '設定
            cboWeightUnit.Enabled = True '設定
            cboDataType.Enabled = True '設定
            txtRecLen.Enabled = True '設定
            txtKoteiPos.Enabled = True '設定
            txtKoteiLen.Enabled = True '設定
            txtKoteiReccnt.Enabled = True '設定
            txtKoteiItemcnt.Enabled = True '設定
            txtRechPos.Enabled = True '設定
            txtRechSize.Enabled = True '設定
            txtRechKbn.Enabled = True '設定
            txtRecbKbn.Enabled = True '設定

            If _ioKbn = "2" Then
                cmbOutputMeisai.Enabled = True '明細区分
            End If
            '仕様グリッド
            frgGrid.Cols("hd_kbn").AllowEditing = True

            frgGrid.Cols("item_pos").AllowEditing = True
            frgGrid.Cols("item_len").AllowEditing = True
            frgGrid.Cols("format_kbn").AllowEditing = True
            frgGrid.Cols("header_break").AllowEditing = True
            frgGrid.Cols("check_not_null").AllowEditing = True
            frgGrid.Cols("check_repeat").AllowEditing = True
            frgGrid.Cols("trim_kbn").AllowEditing = True
            If _ioKbn = "2" Then
                frgGrid.Cols("item_fix").AllowEditing = True
            End If
            frgGrid.Cols("auxinfo").AllowEditing = True

            ' The blanket enable above ignores how controls depend on each other. Re-running these
            ' handlers with a Nothing sender reapplies the enable and disable rules tied to the
            ' current data form, header, delimiter and data type.
            Call cboDataForm_SelectedIndexChanged(Nothing, Nothing)
            Call cboHeaderUmu_SelectedIndexChanged(Nothing, Nothing)
            Call cboKugiriKbn_SelectedIndexChanged(Nothing, Nothing)
            Call cboDataType_SelectedIndexChanged(Nothing, Nothing)

            ' The default spec rows are cleared only for a real selection. A call from code with a
            ' Nothing sender keeps the grid content.
            If Not sender Is Nothing Then
                Call ClearDefaultFormatSbtData()
            End If
        Else
            ' Fixed values are forced only when _ioKbn is "1". For any other _ioKbn value, the
            ' predefined case only locks the controls.
            If _ioKbn = "1" Then
                If Not cboDataForm.SelectedValue.Equals("1") Then
                    cboDataForm.SelectedValue = "1" '取込
                End If
                ' Types "11" and "12" keep the user's header setting and heading line count. For
                ' these two types, the same two controls also stay enabled further down.
                If Not cboFormatSbt.SelectedValue.ToString().Trim().Equals("11") AndAlso Not cboFormatSbt.SelectedValue.ToString().Trim().Equals("12") Then
                    If Not cboHeaderUmu.SelectedValue.Equals("1") Then
                        cboHeaderUmu.SelectedValue = "1" 'なし
                    End If

                    txtColheaderLineCnt.Text = "1" '見出し行数
                End If

                If Not cboKugiriKbn.SelectedValue.Equals("1") Then
                    cboKugiriKbn.SelectedValue = "1" '区切記号
                End If

                If Not cboKugiriKbn.SelectedValue.Equals("1") Then
                    cboKugiriKbn.SelectedValue = "1" '改行コード
                End If

                ' For "11" or "12", the data type is forced to "1" only on a real selection. For
                ' example, selecting "11" forces it, but a call from code with a Nothing sender
                ' keeps the current value. All other types always force it.
                If (Not (cboFormatSbt.SelectedValue.ToString().Trim().Equals("11") Or cboFormatSbt.SelectedValue.ToString().Trim().Equals("12"))) Or Not sender Is Nothing Then

                    If Not cboDataType.SelectedValue.Equals("1") Then
                        cboDataType.SelectedValue = "1" '文字列
                    End If
                End If

                cboKakomiKbn.SelectedValue = "1" '編集条件行
                cboCharSet.SelectedValue = "1" '文字セット区分

                ' Type "04" overrides the character set just set to "1" with "3". The order of
                ' these two assignments therefore matters.
                If cboFormatSbt.SelectedValue.ToString().Trim().Equals("04") Then '文字セット区分 yu-pack制度データ　の場合
                    cboCharSet.SelectedValue = "3"
                End If
            End If

            cboDataForm.Enabled = False '設定
            If Not cboFormatSbt.SelectedValue.ToString().Trim().Equals("11") AndAlso Not cboFormatSbt.SelectedValue.ToString().Trim().Equals("12") Then
                cboHeaderUmu.Enabled = False '設定
                txtColheaderLineCnt.Enabled = False '設定
            End If
            cboKaigyoKbn.Enabled = False '設定
            cboKugiriKbn.Enabled = False '設定
            txtKugiriKbn.Enabled = False '設定
            cboKakomiKbn.Enabled = False '設定
            chkNumberDoxedKbn.Enabled = False '設定
            cboCharSet.Enabled = False '設定
            cboSheetNm.Enabled = False '設定
            cboWeightUnit.Enabled = False '設定
            cboDataType.Enabled = False '設定
            txtRecLen.Enabled = False '設定
            txtKoteiPos.Enabled = False '設定
            txtKoteiLen.Enabled = False '設定
            txtKoteiReccnt.Enabled = False '設定
            txtKoteiItemcnt.Enabled = False '設定
            txtRechPos.Enabled = False '設定
            txtRechSize.Enabled = False '設定
            txtRechKbn.Enabled = False '設定
            txtRecbKbn.Enabled = False '設定

            If _ioKbn = "2" Then
                cmbOutputMeisai.Enabled = False '明細区分
            End If
            '仕様グリッド
            frgGrid.Cols("hd_kbn").AllowEditing = False

            frgGrid.Cols("item_pos").AllowEditing = False
            frgGrid.Cols("item_len").AllowEditing = False
            frgGrid.Cols("format_kbn").AllowEditing = False
            ' Types "08" and "01" are the only predefined types whose header_break column stays
            ' editable.
            If cboFormatSbt.SelectedValue.ToString().Trim().Equals("08") OrElse cboFormatSbt.SelectedValue.ToString().Trim().Equals("01") Then
                frgGrid.Cols("header_break").AllowEditing = True
            Else
                frgGrid.Cols("header_break").AllowEditing = False
            End If
            frgGrid.Cols("check_not_null").AllowEditing = False
            frgGrid.Cols("check_repeat").AllowEditing = False
            frgGrid.Cols("trim_kbn").AllowEditing = False
            If _ioKbn = "2" Then
                frgGrid.Cols("item_fix").AllowEditing = False
            End If
            frgGrid.Cols("auxinfo").AllowEditing = False

            ' Default spec data for the chosen type is loaded only on a real selection. This
            ' mirrors the clear done in the free-form branch.
            If Not sender Is Nothing Then
                Call SetDefaultFormatSbtData()
            End If
            ' These type-specific routines run whether or not a sender is given, so types "10",
            ' "11" and "12" get their defaults even when called from code.
            If cboFormatSbt.SelectedValue.ToString().Trim().Equals("10") Then
                Call SetDefaultFormatSbtData_YUPA_STANDARD()
            End If
            If cboFormatSbt.SelectedValue.ToString().Trim().Equals("11") Then
                Call SetDefaultFormatSbtData_YUPA_STANDARD2()
            End If
            If cboFormatSbt.SelectedValue.ToString().Trim().Equals("12") Then
                Call SetDefaultFormatSbtData_YUPA_STANDARD2()
            End If
            '20131202 added
            If cboFormatSbt.SelectedValue.ToString().Trim().Equals("09") And txtFilePath.Text = String.Empty Then
                txtFilePath.Value = (My.Application.Info.DirectoryPath & "\sample\sample.csv").ToString()
            End If
        End If
        ' Reset on both branches once all dependent changes are done.
        m_FormatSbtEvent = False
    End Sub
#End Region

End Class
