' Copies a saved filter under a new name. The combo lists the names in the header table for the
' kind code given to the constructor. CheckItem requires both names and rejects a new name that
' the header table already holds. The OK handler reads every row tied to the chosen source name
' from six tables. It then relabels those rows and their timestamps and writes them back in one
' transaction.
Imports jp.pelrora.LabelPrintClient.Z01I01V01
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls
Imports Priralor.Connection
Public Class Frm420107M05P01V01_S01
    Inherits Z01I01V01.Forms.BaseSubForm
    ''' <summary>
    ''' Used as a filter for the combo list, and passed to two of the loaders and one of the writers
    ''' when OK is pressed.
    ''' </summary>
    Dim _ioKbn As String = String.Empty
    Dim _name As String = String.Empty
    Sub New(ByVal argioKbn As String, ByVal argName As String)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        _ioKbn = argioKbn
        _name = argName
    End Sub

    Protected Overrides Sub Initialize()
        MyBase.Initialize()
    End Sub


    Protected Overrides Sub InitializeForm()
        MyBase.InitializeForm()
        ClearControlsValue()
        m_Controls.Add(cmbFilterName)
        m_Controls.Add(txtNewFilterName)
        cmbFilterName.SetItems(GetComboHash())
        ' Set after SetItems so that the passed name can match an entry that is already loaded.
        cmbFilterName.Text = _name
    End Sub
    Public Function GetComboHash() As DropDownItems
        Dim dt As DataTable = Entity.T070MstStgInpOupHer.GetMstStgInpOupHerData(_ioKbn)
        Dim cbo As DropDownItems = New DropDownItems
        Dim i As Integer
        ''パラメータ
        For i = 0 To dt.Rows.Count - 1
            ' The first argument is the trimmed name and the second is the untrimmed value, with a
            ' null mapped to an empty string in both.
            cbo.Add(Utility.Core.ReplaceNullValueAsString(dt.Rows(i)("data_nm"), String.Empty).Trim, Utility.Core.ReplaceNullValueAsString(dt.Rows(i)("data_nm"), String.Empty))
        Next
        Return cbo
    End Function

    Protected Overrides Function CheckItem(ByVal argControl As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.IControlEx) As Boolean
        Dim dt As DataTable
        Select Case argControl.Id
            Case cmbFilterName.Id
                If DBHelper.GetString(cmbFilterName.Value) = String.Empty Then
                    MessageBox.Show(Utility.MessageManger.GetMessage("E0742019001", "コピー元フィルタ名"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Return False
                End If
            Case txtNewFilterName.Id
                If DBHelper.GetString(txtNewFilterName.Value) = String.Empty Then
                    MessageBox.Show(Utility.MessageManger.GetMessage("E0742019001", "新規フィルタ名"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Return False
                End If
                dt = Entity.T070MstStgInpOupHer.GetMstStgInpOupHerDataByKey(
           DBHelper.GetString(txtNewFilterName.Value))
                ' Any header row already stored under the new name rejects it, so a copy does not
                ' collide with an existing filter.
                If dt.Rows.Count > 0 Then
                    MessageBox.Show(Utility.MessageManger.GetMessage("E0742019022", "新規フィルタ名""" & DBHelper.GetString(txtNewFilterName.Value) & """"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Return False
                End If
        End Select
        Return True
    End Function

    ''' <summary>
    ''' Edits the rows in place: the name column gets the new name and both ins_ymd and upd_ymd get
    ''' the current time. An empty table is left unchanged.
    ''' </summary>
    Private Sub UpdateNewData(ByVal filterNmColNm As String, ByVal filterNm As String, ByVal dataTable As DataTable)
        For Each row As DataRow In dataTable.Rows
            row(filterNmColNm) = filterNm
            row("ins_ymd") = DateTime.Now
            row("upd_ymd") = DateTime.Now
        Next
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        If CheckGroup() = False Then Return

        Dim da As Priralor.Connection.DataAccess = Priralor.Connection.DataAccess.GetInstance
        Try
            ' newFilterNm holds the source name taken from the combo, and filterNm holds the new
            ' name typed by the user.
            Dim newFilterNm = Priralor.Connection.DBHelper.GetString(cmbFilterName.Value)
            Dim filterNm = Priralor.Connection.DBHelper.GetString(txtNewFilterName.Value)
            Dim t070MstStgInpOupHerTbl As DataTable = Entity.T070MstStgInpOupHer.GetMstStgInpOupHerDataByKey(newFilterNm)
            Dim t070MstStgInpOupBDwTbl As DataTable = Entity.T070MstStgInpOupBDw.GetDataByFilter(newFilterNm, _ioKbn)
            Dim t070MstStgAuxInpOupBDwTbl As DataTable = Entity.T070MstStgAuxInpOupBDw.GetDataByFilter(newFilterNm, _ioKbn)
            Dim t070MstConvrnDlvClaTbl As DataTable = Entity.T070MstConvrnDlvCla.GetMstConvrnDlvClaData(newFilterNm, "")
            Dim t070MstConvrnCodTbl As DataTable = Entity.T070MstConvrnCod.GetMstConvrnCodData(newFilterNm, "")
            Dim t070MstCndCapturTbl As DataTable = Entity.T070MstCndCaptur.GetMstCndCapturData(newFilterNm)
            ' The header table keeps its name in data_nm, while the five detail tables use
            ' filter_nm.
            UpdateNewData("data_nm", filterNm, t070MstStgInpOupHerTbl)
            UpdateNewData("filter_nm", filterNm, t070MstStgInpOupBDwTbl)
            UpdateNewData("filter_nm", filterNm, t070MstStgAuxInpOupBDwTbl)
            UpdateNewData("filter_nm", filterNm, t070MstConvrnDlvClaTbl)
            UpdateNewData("filter_nm", filterNm, t070MstConvrnCodTbl)
            UpdateNewData("filter_nm", filterNm, t070MstCndCapturTbl)


            ' The transaction starts only after all reads and edits are done, so the six writes
            ' commit or roll back together.
            da.BeginTransaction()
            Entity.T070MstStgInpOupHer.UpdateData(da, t070MstStgInpOupHerTbl)
            Entity.T070MstStgInpOupBDw.UpdateData(da, t070MstStgInpOupBDwTbl, _ioKbn, filterNm)
            Entity.T070MstStgAuxInpOupBDw.UpdateData(da, t070MstStgAuxInpOupBDwTbl, filterNm)
            Entity.T070MstConvrnDlvCla.UpdateData(da, t070MstConvrnDlvClaTbl, filterNm)
            Entity.T070MstConvrnCod.UpdateData(da, t070MstConvrnCodTbl, filterNm)
            Entity.T070MstCndCaptur.UpdateData(da, t070MstCndCapturTbl, filterNm)
            da.Commit()
            ' The form closes only after a successful commit.
            Me.Close()
        Catch ex As Exception
            ' On any failure the writes are rolled back and the exception is rethrown, so the form
            ' stays open; Finally disposes da on both paths.
            da.Rollback()
            Throw ex
        Finally
            If da IsNot Nothing Then da.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Closes without reading or writing anything.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
