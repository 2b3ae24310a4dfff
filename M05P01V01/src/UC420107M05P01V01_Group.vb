''' <summary>
''' A group entry control whose four text boxes accept dragged text and keep only its first
''' space-delimited word. On load, it registers each input box and its fixed counterpart in the base
''' class control list. It then builds three maps that link the same four data keys to the input
''' box, the fixed box and the label for each field.
''' </summary>
Public Class UC420107M05P01V01_Group
    Inherits UC420107M05P01V01_Base

    Private blnChecked As Boolean

    Private Sub txt_DragEnter(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.DragEventArgs) _
         Handles txtTodokeGroupCd.DragEnter, _
                txtTodokeGroupNm.DragEnter, _
                txtSortSeq.DragEnter, _
                txtKokyakuLongCd.DragEnter
        ' Copy is allowed only when the dragged data carries text; otherwise the effect is None,
        ' so the drop is refused and txt_DragDrop never runs for it.
        If eventArgs.Data.GetDataPresent(DataFormats.Text) = True Then
            eventArgs.Effect = DragDropEffects.Copy
        Else
            eventArgs.Effect = DragDropEffects.None
        End If
    End Sub
    Private Sub txt_DragDrop(ByVal sender As Object, _
                        ByVal e As System.Windows.Forms.DragEventArgs) _
                        Handles txtTodokeGroupCd.DragDrop, _
                                txtTodokeGroupNm.DragDrop, _
                                txtSortSeq.DragDrop, _
                                txtKokyakuLongCd.DragDrop
        Dim txtTarget As TextBox
        Dim intPos As Integer
        Dim strString As String

        txtTarget = DirectCast(sender, TextBox)
        ' Text is known to be present here because txt_DragEnter refuses drops without it.
        strString = e.Data.GetData(DataFormats.Text).ToString

        intPos = strString.Trim.Length
        ' blnChecked stays True while the Text assignment below runs, so any handler it triggers
        ' sees the flag set; it is cleared right after.
        blnChecked = True
        ' The value is cut at the first space of the trimmed text: "  ABC 123 " trims to "ABC
        ' 123", IndexOf gives 3, and the result is "ABC". With no space, the whole trimmed text is
        ' kept, and blank input yields an empty string.
        intPos = strString.Trim.IndexOf(" ")
        If intPos < 0 Then
            intPos = strString.Trim.Length
        End If

        txtTarget.Text = strString.Trim.Substring(0, intPos)
        blnChecked = False
    End Sub
    ''' <summary>
    ''' ロード処理時の初期化を行います。
    ''' </summary>
    ''' <param name="sender">イベント発生オブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    Private Sub UC420107M05P01V01_Group_Load(ByVal sender As Object, _
                                             ByVal e As System.EventArgs) Handles MyBase.Load
        ' ベースクラスのコントロールリストに代表項目のコントロールを追加します。
        m_Controls.Add(Me.txtTodokeGroupCd)
        m_Controls.Add(Me.txtTodokeGroupCdFix)
        m_Controls.Add(Me.txtTodokeGroupNm)
        m_Controls.Add(Me.txtTodokeGroupNmFix)
        m_Controls.Add(Me.txtSortSeq)
        m_Controls.Add(Me.txtSortSeqFix)
        m_Controls.Add(Me.txtKokyakuLongCd)
        m_Controls.Add(Me.txtKokyakuLongCdFix)

        ' Called only after all eight controls are in m_Controls.
        Me.SortTabIndex()

        '' データコントロールマップを作成します。
        dataControlMap = New Dictionary(Of String, List(Of jp.pelrora.LabelPrintClient.Z01I01V01.Controls.IControlEx))
        ' The same four keys are used in all three maps; Dictionary.Add throws on a duplicate key,
        ' so a new field needs one distinct entry in each map.
        Me.dataControlMap.Add("todoke_group_cd", _
                               New List(Of jp.pelrora.LabelPrintClient.Z01I01V01.Controls.IControlEx) From {Me.txtTodokeGroupCd})
        Me.dataControlMap.Add("todoke_group_nm", _
                               New List(Of jp.pelrora.LabelPrintClient.Z01I01V01.Controls.IControlEx) From {Me.txtTodokeGroupNm})
        Me.dataControlMap.Add("sort_seq", _
                               New List(Of jp.pelrora.LabelPrintClient.Z01I01V01.Controls.IControlEx) From {Me.txtSortSeq})
        Me.dataControlMap.Add("kokyaku_long_cd", _
                               New List(Of jp.pelrora.LabelPrintClient.Z01I01V01.Controls.IControlEx) From {Me.txtKokyakuLongCd})

        '' 固定項目データコントロールマップを作成します。
        dataControlFixMap = New Dictionary(Of String, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.IControlEx)
        dataControlFixMap.Add("todoke_group_cd", Me.txtTodokeGroupCdFix)
        dataControlFixMap.Add("todoke_group_nm", Me.txtTodokeGroupNmFix)
        dataControlFixMap.Add("sort_seq", Me.txtSortSeqFix)
        dataControlFixMap.Add("kokyaku_long_cd", Me.txtKokyakuLongCdFix)

        ' Labels are keyed like the data and fixed maps, so one key reaches all three controls of
        ' a field.
        dataControlLblMap = New Dictionary(Of String, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.IControlEx)
        dataControlLblMap.Add("todoke_group_cd", Me.lblTodokeGroupCd)
        dataControlLblMap.Add("todoke_group_nm", Me.lblTodokeGroupNm)
        dataControlLblMap.Add("sort_seq", Me.lblSortSeq)
        dataControlLblMap.Add("kokyaku_long_cd", Me.lblKokyakuLongCd)

    End Sub

End Class
