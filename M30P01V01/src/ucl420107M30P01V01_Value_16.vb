''' <summary>
''' Links each of the ten value labels to its same-numbered input text box through the label's
''' CommandControls when the control loads at run time, then appends the same ten text boxes to
''' m_Controls in numeric order.
''' </summary>
Public Class ucl420107M30P01V01_Value_16

    '************************************************************************************
    '機能：ValueCつのコントロールのLoadイベント
    '　　：コマンドパターンにより、入力コントロールを値ラベルコントロールに関連付け
    '引数：sender   - イベントの発生もとについての情報を持つオブジェクト
    '　　：e        - イベントデータを含む EventArgs オブジェクト
    Private Sub goirai_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ' In the designer the method stops here, so neither the label links nor the m_Controls
        ' entries are created while the control is only being laid out.
        If Me.DesignMode Then
            Exit Sub
        End If

        '値ラベルに入力コントロールをコマンドパターンで関連付ける
        lblFree_biko01.CommandControls.Add(txtFree_biko01)
        lblFree_biko02.CommandControls.Add(txtFree_biko02)
        lblFree_biko03.CommandControls.Add(txtFree_biko03)
        lblFree_biko04.CommandControls.Add(txtFree_biko04)
        lblFree_biko05.CommandControls.Add(txtFree_biko05)
        lblFree_biko06.CommandControls.Add(txtFree_biko06)
        lblFree_biko07.CommandControls.Add(txtFree_biko07)
        lblFree_biko08.CommandControls.Add(txtFree_biko08)
        lblFree_biko09.CommandControls.Add(txtFree_biko09)
        lblFree_biko10.CommandControls.Add(txtFree_biko10)

        'コントロール配列に追加
        m_Controls.Add(txtFree_biko01)
        ' The text boxes go in by number, so txtFree_biko01 comes before txtFree_biko02 and
        ' txtFree_biko10 comes last in m_Controls.
        m_Controls.Add(txtFree_biko02)
        m_Controls.Add(txtFree_biko03)
        m_Controls.Add(txtFree_biko04)
        m_Controls.Add(txtFree_biko05)
        m_Controls.Add(txtFree_biko06)
        m_Controls.Add(txtFree_biko07)
        m_Controls.Add(txtFree_biko08)
        m_Controls.Add(txtFree_biko09)
        m_Controls.Add(txtFree_biko10)

    End Sub

End Class
