' Lists the article master records in a user control. On load it registers its input, fixed and
' combo controls in m_Controls and fills the classification combo. It then builds three
' dictionaries that use the same column keys (kiji_cd, kiji_nm, bunrui_kbn) to link each column to
' its input control, its fixed-value control and its label. The three input text boxes also accept
' dropped text and keep only the first word of it.
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Common

''' <summary>
''' <b>機能　:　記事マスタ一覧表</b>　（ユーザーコントロール）
''' </summary>
''' <remarks></remarks>
Public Class UC420107M05P01V01_Kiji
    Inherits UC420107M05P01V01_Base


    ''' <summary>
    ''' 貼り付け、切取り場合の判断フラグ
    ''' </summary>
    ''' <remarks></remarks>
    Private blnChecked As Boolean

    ''' <summary>
    ''' TextBoxのDragEnterイベント
    ''' </summary>
    ''' <param name="eventSender">イベントを発生させたオブジェクト</param>
    ''' <param name="eventArgs"> イベント データを格納している System.Windows.Forms.DragEventArgs</param>
    ''' <remarks></remarks>
    Private Sub txt_DragEnter(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.DragEventArgs) Handles txtKijiCd.DragEnter, txtKijiNm.DragEnter, txtBunruiKbn.DragEnter
        ' テキストの場合のみ、データのドロップを使用可能とする
        If eventArgs.Data.GetDataPresent(DataFormats.Text) Then
            ' Only plain text is accepted, so the drop handler below can assume
            ' GetData(DataFormats.Text) returns a value.
            eventArgs.Effect = DragDropEffects.Copy
        Else
            ' Any other format shows the no-drop cursor, and DragDrop is not raised for it.
            eventArgs.Effect = DragDropEffects.None
        End If

    End Sub

    ''' <summary>
    ''' TextBoxのDragDropイベント
    ''' </summary>
    ''' <param name="sender">イベントが発生したコントローラ</param>
    ''' <param name="e">イベントデータを格納しているクラス</param>
    ''' <remarks></remarks>
    Private Sub txt_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles txtKijiCd.DragDrop, txtKijiNm.DragDrop, txtBunruiKbn.DragDrop

        Dim txtObj As TextBox
        Dim strTextData As String
        Dim SpacePos As Integer
        txtObj = CType(sender, TextBox)

        strTextData = e.Data.GetData(DataFormats.Text).ToString()

        SpacePos = strTextData.Trim().Length

        blnChecked = True
        ' blnChecked is True only while the dropped value is being assigned, which covers the
        ' TextChanged event that this assignment raises.
        SpacePos = strTextData.Trim().IndexOf(" ")

        If SpacePos < 0 Then
            ' With no space, the whole trimmed text is kept; for example, "A001" gives IndexOf -1,
            ' so SpacePos becomes 4.
            SpacePos = strTextData.Trim().Length
        End If

        ' Trimming before the search drops leading spaces; for example, "  A001 Tea set " trims to
        ' "A001 Tea set", the first space is at 4, and the box gets "A001".
        txtObj.Text = strTextData.Trim().Substring(0, SpacePos)

        blnChecked = False

    End Sub

    ''' <summary>
    ''' TextBoxのTextChangedイベント
    ''' </summary>
    ''' <param name="sender">イベントが発生したコントローラ</param>
    ''' <param name="e">イベントデータを格納しているクラス</param>
    ''' <remarks></remarks>
    Private Sub txt_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKijiCd.TextChanged, txtKijiNm.TextChanged, txtBunruiKbn.TextChanged

    End Sub

    ''' <summary>
    ''' 記事マスタ情報画面ロード処理(本システムの標準インターフェース)
    ''' </summary>
    ''' <param name="sender">コントロール</param>
    ''' <param name="e">フォームイベントデータ</param>
    ''' <remarks></remarks>
    Private Sub UCKijiMast_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load


        '* コントロールをInput用（再表示用）リストに追加
        m_Controls.Add(txtKijiCd)
        m_Controls.Add(txtKijiCdFix)
        m_Controls.Add(txtKijiNm)
        m_Controls.Add(txtKijiNmFix)
        m_Controls.Add(txtBunruiKbn)
        m_Controls.Add(cmbBunruiKbn)

        ' Runs only after all six controls have been added to m_Controls.
        SortTabIndex()

        '* 記事分類区分
        cmbBunruiKbn.SetItems(True)

        ' データマップ生成
        dataControlMap = New Dictionary(Of String, List(Of Z01I01V01.Controls.IControlEx))
        '* 記事コード
        dataControlMap.Add("kiji_cd", New List(Of Z01I01V01.Controls.IControlEx) From {txtKijiCd})
        '* 記事名称
        dataControlMap.Add("kiji_nm", New List(Of Z01I01V01.Controls.IControlEx) From {txtKijiNm})
        '* 記事分類区分
        dataControlMap.Add("bunrui_kbn", New List(Of Z01I01V01.Controls.IControlEx) From {txtBunruiKbn})

        ' The classification's fixed value maps to the combo cmbBunruiKbn, while its input map
        ' above uses the text box txtBunruiKbn.
        dataControlFixMap = New Dictionary(Of String, Z01I01V01.Controls.IControlEx)
        dataControlFixMap.Add("kiji_cd", txtKijiCdFix)
        dataControlFixMap.Add("kiji_nm", txtKijiNmFix)
        dataControlFixMap.Add("bunrui_kbn", cmbBunruiKbn)

        ' Uses the same three keys as the input and fixed maps, so each column resolves to one
        ' input, one fixed control and one label.
        dataControlLblMap = New Dictionary(Of String, Z01I01V01.Controls.IControlEx)
        dataControlLblMap.Add("kiji_cd", lblKijiCd)
        dataControlLblMap.Add("kiji_nm", lblKijiNm)
        dataControlLblMap.Add("bunrui_kbn", lblBunruiKbn)

    End Sub

End Class
