' Maps label-print field settings between on-screen input controls and two settings tables: an
' auxiliary table of numbered column positions, and a detail table with one row per field holding
' a fixed value or a single position. BindFromData loads the saved rows for a filter and
' input/output division into the controls. GetFromData reads the same rows, clears them and
' rebuilds them from the controls, returning both tables in a Hashtable keyed by DT_AUXBDW and
' DT_BDW. The three field-keyed control dictionaries are shared by these methods and
' CreatePreviewData, and must be filled before any of them runs. ExceptionControlMap routes chosen
' fields through the overridable SetExceptionFormData hook.
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls
Imports Priralor.Connection.DBHelper
Partial Public Class UC420107M05P01V01_Base
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Key under which GetFromData returns the rebuilt detail table.
    ''' </summary>
    Public Const DT_BDW As String = "BDw"
    ''' <summary>
    ''' Key under which GetFromData returns the rebuilt auxiliary table.
    ''' </summary>
    Public Const DT_AUXBDW As String = "AuxBDw"

    ''' <summary>
    ''' Read by SortTabIndex; the order of its entries decides the tab order, and each entry must be
    ''' castable to IControlEx.
    ''' </summary>
    Public m_Controls As New ArrayList

    '---- dictionary of Editbase -----
    Protected dataControlMap As Dictionary(Of String, List(Of IControlEx))
    ''' <summary>
    ''' Field name to its ordered position controls; list index n holds auxiliary renban n+1, and
    ''' index 0 also holds a single detail position.
    ''' </summary>
    Protected dataControlFixMap As Dictionary(Of String, IControlEx)
    ''' <summary>
    ''' Field name to the control holding the field's fixed value.
    ''' </summary>
    Protected dataControlLblMap As Dictionary(Of String, IControlEx)
    '--------------

    Public conditionData As Hashtable = Nothing

    Public m_FilterNm As String = String.Empty


    ''' <summary>
    ''' The dictionaries are not created here; only the exception list starts out, empty, so every
    ''' field takes the default save path.
    ''' </summary>
    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _ExceptionControlMap = New List(Of String)
    End Sub

#Region "Field Property"
    Private _ExceptionControlMap As List(Of String)
    ''' <summary>
    ''' The list itself can be changed. GetFromData checks it with an exact, case-sensitive Contains
    ''' on each field name.
    ''' </summary>
    Protected ReadOnly Property ExceptionControlMap() As List(Of String)
        Get
            Return _ExceptionControlMap
        End Get
    End Property
#End Region

    '''<summary>
    ''' 項目出力設定（旧BDWで使用していた項目位置、項目情報）の明細データの取り込みと初期表示。
    '''</summary>
    Public Sub BindFromData(ByVal filterName As String, ByVal ioKubun As String)

        Dim hojotable, detailtable As DataTable
        hojotable = T070MstStgAuxInpOupBDw.GetDataByFilter(filterName, ioKubun)
        detailtable = T070MstStgInpOupBDw.GetDataByFilter(filterName, ioKubun)

        For Each hojorow As DataRow In hojotable.Rows
            Dim fieldvalue As String = GetString(hojorow("field_nm")).Trim
            Dim renban As Integer = GetInt(hojorow("renban"))
            Try
                ' Renban is 1-based. A missing field name or a renban beyond the field's control
                ' list throws, and that row is skipped.
                Dim control As IControlEx = dataControlMap.Item(fieldvalue)(renban - 1)
                control.Value = GetString(hojorow("column_seq_no"))
            Catch ex As Exception

            End Try
        Next

        For Each detailrow As DataRow In detailtable.Rows
            Dim fieldnm As String = GetString(detailrow("field_nm")).Trim
            Try
                ' A field without a fixed-value control throws here, so its item_pos is not loaded
                ' either.
                Dim fixcontrol As IControlEx = dataControlFixMap.Item(fieldnm)
                fixcontrol.Value = GetString(detailrow("item_fix"))

                If Not String.IsNullOrEmpty(GetString(detailrow("item_pos"))) Then
                    ' A single saved position always goes to the first control, whichever control
                    ' it was entered in. For example, inputs {"", "7"} are saved as item_pos 7 and
                    ' reload into control 0.
                    Dim posControl As IControlEx = dataControlMap.Item(fieldnm)(0)
                    posControl.Value = GetString(detailrow("item_pos"))
                End If
            Catch ex As Exception

            End Try
        Next

    End Sub

    '''<summary>
    ''' 画面の設定内容を明細データ（"AuxBDw"：補助、"BDw"：明細）に変換する。
    ''' The saved rows of the filter are read for their columns and creation times, then cleared and
    ''' rebuilt from the position and fixed-value controls of every key of dataControlMap.
    '''</summary>
    Public Function GetFromData(ByVal filterName As String, ByVal ioKbn As String) As Hashtable
        Dim hojotable As DataTable = T070MstStgAuxInpOupBDw.GetDataByFilter(filterName, ioKbn)
        Dim detailtable As DataTable = T070MstStgInpOupBDw.GetDataByFilter(filterName, ioKbn)
        ' The first row's ins_ymd is kept so rebuilt rows keep their original creation time; when
        ' nothing is saved yet, the current time is used. Every rebuilt row of a table gets this
        ' same value.
        Dim hojoInsertTime As DateTime = If(hojotable.Rows.Count > 0, GetDateTime(hojotable.Rows(0)("ins_ymd")), DateTime.Now)
        Dim detailInsertTime As DateTime = If(detailtable.Rows.Count > 0, GetDateTime(detailtable.Rows(0)("ins_ymd")), DateTime.Now)
        ' From here the tables contain only rows rebuilt from the controls. A field with no
        ' position and an empty fixed value gets no rows, so its saved settings drop out.
        hojotable.Rows.Clear()
        detailtable.Rows.Clear()

        For Each fieldName As String In dataControlMap.Keys
            Dim fixvalue As String = Nothing
            If dataControlFixMap.ContainsKey(fieldName) Then fixvalue = GetString(dataControlFixMap(fieldName).Value)
            ' One value per position control, in list order, empty strings included.
            Dim itemvalues As String() = dataControlMap(fieldName).Select(Function(c) GetString(c.Value)).ToArray()
            If ExceptionControlMap.Contains(fieldName) Then
                SetExceptionFormData(filterName, ioKbn, fieldName, detailInsertTime, hojoInsertTime, detailtable, hojotable, fixvalue, itemvalues)
            Else
                SetFormDataToHashtable(filterName, ioKbn, fieldName, detailInsertTime, hojoInsertTime, detailtable, hojotable, fixvalue, itemvalues)
            End If
        Next

        Dim result As New Hashtable
        result.Add(DT_AUXBDW, hojotable)
        result.Add(DT_BDW, detailtable)
        Return result
    End Function

    ''' <summary>
    ''' メーカーファイルのuc018023m01.xmlに定義された特別な隠れカラムの例外処理
    ''' </summary>
    Protected Overridable Sub SetExceptionFormData(ByVal filterName As String, ByVal ioKubun As String, _
                          ByVal columnName As String, _
                          ByVal detailInsertTime As DateTime, _
                          ByVal hojoInsertTime As DateTime, _
                          ByVal detailtable As DataTable, _
                          ByVal hojotable As DataTable, _
                          ByVal fixvalue As String, _
                          ByVal ParamArray itemvalues As String())
        ' The default just delegates, so a listed field is saved like any other unless an override
        ' changes the values first.
        SetFormDataToHashtable(filterName, ioKubun, columnName, detailInsertTime, hojoInsertTime, detailtable, hojotable, _
                               fixvalue, itemvalues)
    End Sub


    '''<summary>
    ''' ユーザーからの設定データをデータテーブルに設定。
    '''</summary>
    Private Shared Sub SetFormDataToHashtable(ByVal filterName As String, ByVal ioKubun As String, _
                                              ByVal columnName As String, ByVal detailInsertTime As DateTime, _
                                              ByVal hojoInsertTime As DateTime, ByVal detailtable As DataTable, _
                                              ByVal hojotable As DataTable, _
                                              ByVal fixvalue As String, _
                                              ByVal ParamArray inputvalues As String())


        Dim renban As Integer
        Dim hasPositionInput As Boolean = False
        Dim newDetailRow As DataRow
        ' The anonymous object lets the lambda below and the row assignments refer to the column
        ' name as .Column.
        With New With {.Column = columnName}

            ' Only non-empty entries count. For example, {"3", "", "5"} gives 2.
            renban = inputvalues.Count(Function(item) Not String.IsNullOrEmpty(item))

            If renban > 0 OrElse Not String.IsNullOrEmpty(fixvalue) Then

                ' Matches earlier rows for the same field, ignoring case and surrounding spaces,
                ' so that differently cased keys do not produce duplicate rows.
                Dim existsDetailFunc As Func(Of DataRow, Boolean) = Function(row) row("field_nm").ToString.Trim.ToLower.Equals(.Column.Trim.ToLower)

                If hojotable.AsEnumerable.Any(existsDetailFunc) Then
                    For Each row In hojotable.AsEnumerable.Where(existsDetailFunc)
                        row.Delete()
                    Next
                    hojotable.AcceptChanges()
                End If

                If detailtable.AsEnumerable.Any(existsDetailFunc) Then
                    For Each row In detailtable.AsEnumerable.Where(existsDetailFunc)
                        row.Delete()
                    Next
                    detailtable.AcceptChanges()
                End If


                ' Two or more positions go to the auxiliary table, numbered without gaps. {"3",
                ' "", "5"} becomes renban 1 = "3" and renban 2 = "5", and BindFromData reloads
                ' these into controls 0 and 1.
                If renban > 1 Then
                    Dim index As Integer = 1
                    Dim newRow As DataRow
                    For Each item As String In inputvalues
                        If Not String.IsNullOrEmpty(item) Then
                            newRow = hojotable.NewRow()
                            newRow("com_member_id") = SystemContext.ComMemberID
                            newRow("com_pc_id") = SystemContext.ComPcID
                            newRow("login_group_id") = SystemContext.LoginGroupID
                            newRow("login_user_id") = SystemContext.LoginUserID
                            newRow("filter_nm") = filterName
                            newRow("field_nm") = .Column
                            newRow("renban") = index
                            newRow("column_seq_no") = If(Not String.IsNullOrEmpty(item), item, DBNull.Value)
                            newRow("ins_ymd") = hojoInsertTime
                            newRow("upd_ymd") = DateTime.Now
                            newRow("io_kbn") = ioKubun
                            hojotable.Rows.Add(newRow)
                            index = index + 1

                        End If
                    Next
                End If

                ' Every saved field gets exactly one detail row, even when its positions went to
                ' the auxiliary table.
                newDetailRow = detailtable.NewRow()
                newDetailRow("com_member_id") = SystemContext.ComMemberID
                newDetailRow("com_pc_id") = SystemContext.ComPcID
                newDetailRow("login_group_id") = SystemContext.LoginGroupID
                newDetailRow("login_user_id") = SystemContext.LoginUserID
                newDetailRow("filter_nm") = filterName
                newDetailRow("field_nm") = .Column

                ' Exactly one position is stored in item_pos instead of the auxiliary table. When
                ' there are several, item_pos is left unassigned.
                If renban = 1 Then
                    For Each item As String In inputvalues
                        If Not String.IsNullOrEmpty(item) Then
                            newDetailRow("item_pos") = If(Not String.IsNullOrEmpty(item), item, DBNull.Value)
                        End If
                    Next
                End If

                ' An empty fixed value is stored as DBNull. When the field has no fixed-value
                ' control, Nothing is assigned.
                If Not fixvalue Is Nothing Then
                    newDetailRow("item_fix") = If(Not String.IsNullOrEmpty(fixvalue), fixvalue, DBNull.Value)
                Else
                    newDetailRow("item_fix") = fixvalue
                End If

                newDetailRow("ins_ymd") = detailInsertTime
                newDetailRow("upd_ymd") = DateTime.Now
                newDetailRow("io_kbn") = ioKubun
                detailtable.Rows.Add(newDetailRow)
            End If
        End With
    End Sub

    ''' <summary>
    ''' Builds display rows of label text and value for each key of dataControlLblMap. Each of those
    ''' keys must also be in dataControlFixMap and dataControlMap, or the indexers throw.
    ''' </summary>
    Public Function CreatePreviewData(ByVal filterList As List(Of String)) As DataTable

        Dim dataTable As New DataTable
        dataTable.Columns.Add("field_nm")
        dataTable.Columns.Add("field_value")

        Dim fieldValue As String = Nothing
        Dim control As IControlEx
        For Each fieldName In dataControlLblMap.Keys
            Dim newRow = dataTable.NewRow

            ' Colons are stripped from the label text, so "Name:" becomes "Name".
            newRow("field_nm") = GetString(dataControlLblMap(fieldName).Value).Replace(":", "")
            fieldValue = String.Empty

            control = dataControlFixMap(fieldName)
            fieldValue = GetString(control.Value)
            ' A non-empty fixed value wins, and the position controls are then ignored.
            If fieldValue = String.Empty Then

                '---- get position value  -------
                Dim strPos As String
                For Each editctrl As IControlEx In dataControlMap(fieldName)
                    strPos = GetString(editctrl.Value)
                    If strPos <> String.Empty Then
                        If Not filterList Is Nothing Then
                            '---- Backward-compatibility for create preview ---------
                            If CInt(strPos) >= 1 AndAlso CInt(strPos) - 1 < filterList.Count Then
                                strPos = filterList(CInt(strPos) - 1)
                            Else
                                strPos = "フィールド" & strPos
                            End If
                        Else
                            '---- for UC00702003M01 ------
                            strPos = "フィールド" & strPos
                        End If

                        ' Positions are joined with "+". The trailing "+" is cut below, giving for
                        ' example "B+フィールド5".
                        fieldValue = fieldValue & strPos & "+"
                    End If
                Next

                If fieldValue.Length > 0 Then
                    fieldValue = fieldValue.Substring(0, fieldValue.Length - 1)
                End If
            End If
            '-------
            newRow("field_value") = fieldValue

            dataTable.Rows.Add(newRow)
        Next

        Return dataTable
    End Function

    ''' <summary>
    ''' Assigns TabIndex values in m_Controls order, starting at 0.
    ''' </summary>
    Protected Sub SortTabIndex()

        Dim index As Integer = 0
        For Each oControl As IControlEx In m_Controls
            If TypeOf oControl Is EditBase Then
                CType(oControl, EditBase).TabIndex = index

            ElseIf TypeOf oControl Is ComboBox Then
                CType(oControl, ComboBox).TabIndex = index

            End If
            ' The index advances for every entry, including those that are neither EditBase nor
            ' ComboBox. So [EditBase, other, ComboBox] gets 0 and 2, with a gap.
            index += 1
        Next
    End Sub

End Class
