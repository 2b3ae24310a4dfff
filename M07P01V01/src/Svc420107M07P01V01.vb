' Backs the printer-setting form. It loads the rows into its grid, saves them, checks a number
' table and starts a test print. It keeps the form passed to the constructor and reads frgGrid
' directly, so GetGridData and UpdateData need the grid bound to a DataTable first. A save copies
' the grid into a new seven-column table. Then, in one transaction, the stored rows are deleted
' and the copy is inserted through Entity.T070MstPrintrStg, and any exception rolls both back.
Imports Priralor.Connection
Imports jp.pelrora.LabelPrintClient.Z01I01V01
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility
Imports jp.pelrora.LabelPrintClient.P01P01V02

''' <summary>Svc420107M07P01V01の概要の説明です｡</summary>
Public Class Svc420107M07P01V01
#Region "Construtor/Member"

    ''' <summary>
    ''' 画面フォーム
    ''' </summary>
    Private m_form As Frm420107M07P01V01

    Public Sub New(ByVal argForm As Frm420107M07P01V01)
        m_form = argForm
    End Sub

#End Region

#Region "GridData"
    ''' <summary>
    ''' DataTable をパラメーターからグリッドコントロールに設定する
    ''' </summary>
    ''' <param name="dt">グリッドに表示したいデータ格納DataTable</param>
    Private Sub SetGridData(ByVal dt As DataTable)
        m_form.frgGrid.DataSource = dt
    End Sub
#End Region

    Public Sub SetPageData(ByVal fnc As Fnc420107M07P01V01, ByVal NowPage As Integer)

        Dim dt As DataTable

        ' The whole result of GetReportData is bound at once, with no paging.
        dt = Entity.T070MstPrintrStg.GetReportData()
        SetGridData(dt)
    End Sub

    ''' <summary>
    ''' グリッドからデータテーブルに格納してをリータンする
    ''' </summary>
    Public Function GetGridData() As DataTable

        ' A separate table is used so that only the seven columns below reach DeleteData and
        ' InsertData. Grid-only columns such as 選択 are dropped.
        Dim dtSource As DataTable = InitGridDataTable()

        Dim dt As DataTable = m_form.frgGrid.DataSource
        Dim drSource As DataRow
        Dim dr As DataRow

        For Each dr In dt.Rows
            drSource = dtSource.NewRow

            drSource("comprint_no") = dr("comprint_no")
            drSource("comprint_eda_no") = dr("comprint_eda_no")
            drSource("printer_nm") = dr("printer_nm")
            drSource("tray_cd") = dr("tray_cd")
            drSource("tray_nm") = dr("tray_nm")
            drSource("yohaku_top") = dr("yohaku_top")
            drSource("yohaku_left") = dr("yohaku_left")

            dtSource.Rows.Add(drSource)
        Next
        Return dtSource
    End Function


    Public Function InitGridDataTable() As DataTable

        Dim dt As DataTable = New DataTable
        With dt.Columns
            ' Columns.Add with only a name creates String columns, so the margin values are stored
            ' as text in this table.
            .Add("comprint_no")
            .Add("comprint_eda_no")
            .Add("printer_nm")
            .Add("tray_cd")
            .Add("tray_nm")
            .Add("yohaku_top")
            .Add("yohaku_left")
        End With
        Return dt

    End Function

    ''' <summary>
    ''' 更新処理（トランザクション内）
    ''' </summary>
    Public Sub UpdateData()
        Dim objDA As DataAccess = DataAccess.GetInstance

        'グリッドから情報をデータテーブルに格納する
        Dim dt As DataTable = GetGridData()

        Try

            ' Delete and insert share one transaction, so the stored rows are replaced with the
            ' grid contents or left unchanged.
            objDA.BeginTransaction()

            '削除処理
            Entity.T070MstPrintrStg.DeleteData(objDA, dt)

            '登録処理
            Entity.T070MstPrintrStg.InsertData(objDA, dt)

            objDA.Commit()

            'メッセージ出し
            MessageBox.Show(MessageManger.GetMessage("I0742010013", "プリンター設定"), "情報", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)

        Catch ex As Exception
            ' The error is shown and the work is rolled back. The exception is not rethrown, so
            ' Modify cannot tell the save failed.
            MessageBox.Show(MessageManger.GetMessage("E0742019013", "プリンター設定"), "情報", MessageBoxButtons.OK, MessageBoxIcon.Error)
            objDA.Rollback()
        End Try

    End Sub

    ''' <summary>
    ''' プリント
    ''' </summary>
    Friend Sub Preview(ByVal tmpMachineID As String, ByVal comPrintNo As String, ByVal comPrintEdaNo As String)
        ' Preview hands the work to another module's service, using the shared DataAccess
        ' instance.
        Dim s As Svc420107P01P01V02 = New Svc420107P01P01V02(DataAccess.GetInstance)
        s.TestPrint(tmpMachineID, comPrintNo, comPrintEdaNo)

    End Sub

    Public Function CheckMstKriPrtNo(ByVal comprintno As String) As Boolean
        Dim returnCode As Boolean = False
        Dim dt As DataTable
        dt = New DataTable

        Dim pq As PreparedQuery
        Dim sql As New System.Text.StringBuilder()
        pq = Nothing
        ' The number is formatted by SqlHelper.GetSqlCharForString and joined into the query text.
        sql.AppendLine(" SELECT * from T070MstKnrPrtNo where comprint_no = " + SqlHelper.GetSqlCharForString(comprintno))
        Try
            pq = DataAccess.GetInstance.CreatePreparedQuery(sql.ToString)
            pq.Fill(dt)
            ' A single matching row is enough for True. Zero rows leave returnCode False.
            If dt.Rows.Count > 0 Then
                returnCode = True
            End If
        Catch ex As Exception
            ' A query failure reaches the caller, and the Finally block still disposes the query.
            Throw ex
        Finally
            If pq IsNot Nothing Then
                pq.Dispose()
            End If
        End Try
        Return returnCode
    End Function
End Class
