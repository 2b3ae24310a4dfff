' Connects callers to EntT070GrpDlivryPlcMst. SelectMstData loads the matching groups into
' ResultTable, and DeleteAndRevive and InsertWorkTable read that same table, so the load must
' happen first. DeleteAndRevive runs the deletions for all chosen rows in one transaction. The two
' work-table methods pass the caller's DataAccess straight through.
Imports jp.pelrora.LabelPrintClient.Z01I01V01
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration
Imports Priralor.Connection
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity
Imports jp.pelrora.LabelPrintClient.Z01T01V02.Logic
Imports jp.pelrora.LabelPrintClient.Z01T01V02
Public Class LogicMain
    Inherits ClsComV02
    Public auto_hold_kbn As Integer
    ''' <summary>
    ''' Replaces ResultTable with a fresh query result on each call, so selection flags set on the
    ''' previous table are lost.
    ''' </summary>
    Public Sub SelectMstData(condition As DataTable)
        ' Any failure is passed on to the caller.
        Try
            '   データを取得
            Dim EntTGrp As New EntT070GrpDlivryPlcMst()
            Dim tbl As DataTable = EntTGrp.GetTodokeGroupData(condition)
            Me.ResultTable = tbl
        Catch
            Throw

        End Try
    End Sub

    ''' <summary>
    ''' 削除or復活処理を行う
    ''' </summary>
    ''' <returns>処理結果</returns>
    Public Function DeleteAndRevive() As Boolean
        ' Rows whose first column is not "1" are skipped. A chosen row with del_kbn other than "1"
        ' is logically deleted, and one with del_kbn "1" is physically deleted. For example, a
        ' chosen row with del_kbn "0" is only marked, and it is removed on a later run after
        ' reloading.
        Dim result As Boolean = False
        Dim EntTGrp As New EntT070GrpDlivryPlcMst()
        '   トランザクション開始
        Using dAccess As DataAccess = DataAccess.GetInstance
            Try
                dAccess.beginTransaction()
                For index As Integer = 0 To Me.ResultTable.Rows.Count - 1
                    '   取得件数が０件or選択されていない場合（対象外）
                    If Not StrComp(Me.ResultTable.Rows(index).Item(0).ToString, "1") = 0 Then
                        Continue For
                    End If
                    '   削除区分が復活でない場合
                    If Not StrComp(Me.ResultTable.Rows(index).Item("del_kbn").ToString, "1") = 0 Then
                        '   論理削除処理
                        EntTGrp.LogicDelete(Me.ResultTable.Rows(index).Item("com_member_id").ToString, _
                                           Me.ResultTable.Rows(index).Item("com_pc_id").ToString, _
                                           Me.ResultTable.Rows(index).Item("login_group_id").ToString, _
                                           Me.ResultTable.Rows(index).Item("login_user_id").ToString, _
                                           Me.ResultTable.Rows(index).Item("todoke_group_cd").ToString, _
                                           dAccess _
                                           )
                    Else
                        '   物理削除処理
                        EntTGrp.PhysicalDelete(Me.ResultTable.Rows(index).Item("com_member_id").ToString, _
                                           Me.ResultTable.Rows(index).Item("com_pc_id").ToString, _
                                           Me.ResultTable.Rows(index).Item("login_group_id").ToString, _
                                           Me.ResultTable.Rows(index).Item("login_user_id").ToString, _
                                           Me.ResultTable.Rows(index).Item("todoke_group_cd").ToString, _
                                           dAccess _
                                           )
                    End If

                Next
                ' Commit runs once after the loop, so the deletions for all chosen rows are
                ' written together. Any failure skips the commit and is raised as a new Exception
                ' that carries no detail from the original.
                dAccess.Commit()
                result = True
            Catch ex As Exception
                Throw New Exception
            End Try
        End Using
        Return result
    End Function

    ''' <summary>
    ''' ワークテーブルに届け先グループのデータを挿入
    ''' </summary>
    ''' <param name="dAccess">データアクセス</param>
    Public Sub InsertWorkTable(seq As Integer, dAccess As DataAccess)
        ' seq is used both as the ResultTable row index and as the sort_seq written, so it must be
        ' within ResultTable's row range.
        Dim work As New EntT070GrpDlivryPlcMst

        '   対象データを挿入

        work.InsertWorkTable(Me.ResultTable.Rows(seq).Item("todoke_group_cd").ToString, seq, dAccess)
    End Sub
    ''' <summary>
    ''' ワークテーブルのデータを削除
    ''' </summary>
    ''' <param name="dAccess">データアクセス</param>
    Public Sub DeleteWorkTable(dAccess As DataAccess)

        Dim logic As New EntT070GrpDlivryPlcMst
        logic.DeleteWorkTable(dAccess)

    End Sub
End Class
