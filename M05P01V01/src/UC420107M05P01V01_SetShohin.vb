' A user control, derived from UC420107M05P01V01_Base, that holds five input text boxes, each
' paired with a fixed-value box and a label. On load it registers all ten boxes with the base
' class's m_Controls list and sorts the tab order. It then fills three dictionaries keyed by the
' same five shared-area Hashtable element names: input controls, fixed-value controls and labels.
' The five input boxes also accept dragged text and keep only its first word.
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls
Public Class UC420107M05P01V01_SetShohin
    Inherits UC420107M05P01V01_Base
    ''' <summary>
    ''' Set True only while txt_DragDrop writes the dropped text into a box, and reset to False
    ''' right after.
    ''' </summary>
    Private blnChecked As Boolean 'フラグ

#Region " イベント "
    Private Sub txt_DragEnter(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.DragEventArgs) _
 Handles txtSetshohinCd.DragEnter, txtyuso_kosu.DragEnter, txtEntrySeq.DragEnter, txtShohinCd.DragEnter, txtShohinSuryo.DragEnter
        ' Only text data gets the Copy effect, so a drop of any other format is refused before
        ' txt_DragDrop runs.
        If (eventArgs.Data.GetDataPresent(DataFormats.Text)) Then eventArgs.Effect = DragDropEffects.Copy Else eventArgs.Effect = DragDropEffects.None
    End Sub
    Private Sub txt_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles txtSetshohinCd.DragDrop, txtyuso_kosu.DragDrop, txtEntrySeq.DragDrop, txtShohinCd.DragDrop, txtShohinSuryo.DragDrop
        Dim aT As TextBox
        aT = CType(sender, TextBox)

        Dim str As String = e.Data.GetData(DataFormats.Text).ToString
        Dim count As Integer = str.Trim.Length()
        blnChecked = True

        ' Both the search and the cut below use the trimmed string, so the index stays consistent.
        ' For example, " ABC 123 " trims to "ABC 123", the first space is at 3, and the box gets
        ' "ABC". This overwrites the length stored just above.
        count = str.Trim.IndexOf(" ")

        ' With no space in the trimmed text, the whole trimmed text is kept.
        If count < 0 Then
            count = str.Trim.Length()
        End If

        aT.Text = str.Trim.Substring(0, count)
        blnChecked = False
    End Sub
#End Region

    ''' <summary>
    ''' The boxes must all be in m_Controls before SortTabIndex runs. The dictionaries all use the
    ''' same five keys, so an input, its fixed value and its label can be found from one element
    ''' name.
    ''' </summary>
    Private Sub UC420107M05P01V01_SetShohin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        'コントロールのMapping
        m_Controls.Add(Me.txtSetshohinCd)              'セット商品コード
        m_Controls.Add(Me.txtSetshohinCdFix)           '固定値(セット商品コード)
        m_Controls.Add(Me.txtyuso_kosu)                '複数口数
        m_Controls.Add(Me.txtyuso_kosuFix)             '固定値(複数口数)
        m_Controls.Add(Me.txtEntrySeq)                 '登録連番
        m_Controls.Add(Me.txtEntrySeqFix)              '固定値(登録連番)
        m_Controls.Add(Me.txtShohinCd)                 '商品コード
        m_Controls.Add(Me.txtShohinCdFix)              '固定値(商品コード)
        m_Controls.Add(Me.txtShohinSuryo)              '個数
        m_Controls.Add(Me.txtShohinSuryoFix)           '固定値(個数)

        'タブインデックスの設定
        Me.SortTabIndex()

        'データ項目Map作成(key:共通領域Hashtable要素名)
        dataControlMap = New Dictionary(Of String, List(Of IControlEx))
        ' Each key maps to a list of controls; here every list holds one box.
        dataControlMap.Add("setshohin_cd", New List(Of IControlEx)(New IControlEx() {Me.txtSetshohinCd}))          'セット商品コード
        dataControlMap.Add("yuso_kosu", New List(Of IControlEx)(New IControlEx() {Me.txtyuso_kosu}))               '複数口数
        dataControlMap.Add("entry_seq", New List(Of IControlEx)(New IControlEx() {Me.txtEntrySeq}))                '登録連番
        dataControlMap.Add("shohin_cd", New List(Of IControlEx)(New IControlEx() {Me.txtShohinCd}))                '商品コード
        dataControlMap.Add("shohin_suryo", New List(Of IControlEx)(New IControlEx() {Me.txtShohinSuryo}))          '個数

        'データ項目固定値用Map作成(key:共通領域Hashtable要素名)
        dataControlFixMap = New Dictionary(Of String, IControlEx)
        ' Fixed-value box for each key, using the same key names as the input map.
        dataControlFixMap.Add("setshohin_cd", Me.txtSetshohinCdFix)          'セット商品コード
        dataControlFixMap.Add("yuso_kosu", Me.txtyuso_kosuFix)               '複数口数
        dataControlFixMap.Add("entry_seq", Me.txtEntrySeqFix)                '登録連番
        dataControlFixMap.Add("shohin_cd", Me.txtShohinCdFix)                '商品コード
        dataControlFixMap.Add("shohin_suryo", Me.txtShohinSuryoFix)          '個数

        'ラベルのMap作成(key:共通領域Hashtable要素名)
        dataControlLblMap = New Dictionary(Of String, IControlEx)
        ' Label for each key, again matching the input map's keys.
        dataControlLblMap.Add("setshohin_cd", Me.lblSetshohinCd)              'セット商品コード
        dataControlLblMap.Add("yuso_kosu", Me.lblyuso_kosu)                   '複数口数
        dataControlLblMap.Add("entry_seq", Me.lblEntrySeq)                    '登録連番
        dataControlLblMap.Add("shohin_cd", Me.lblShohinCd)                    '商品コード
        dataControlLblMap.Add("shohin_suryo", Me.lblShohinSuryo)              '個数
    End Sub
End Class
