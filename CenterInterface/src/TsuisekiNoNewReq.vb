' Stand-in: the center server is not rebuilt; this request reads its response from the medium, a folder
' (file format at the top of CenterRequest.vb).
Imports Priralor.Connection

''' <summary>
''' 追跡番号枠取得 (Tr02): the tracking-number frames the center gives this member and PC, one row
''' each (TsuisekiNoShikibetsuCD, KamotsuShohinCD, TsuisekiNoSbt, TsuisekiNoFrom, TsuisekiNoTo,
''' LoopKbn, ConpYmd). Each is stored as a range of T070TsuisekiNo, its first number the next to use.
''' </summary>
Public Class TsuisekiNoNewReq
    Inherits CenterRequest

    Private _frames As DataTable
    Private _index As Integer

    ''' <summary>
    ''' Takes the next frame: stores it and gives it back in frameTable; frameTable becomes Nothing
    ''' when no frame is left or the response cannot be read.
    ''' </summary>
    Public Function KamotsuRequest(ByVal request As Object, ByRef frameTable As DataTable, ByRef nextNo As String, ByVal errData As Hashtable) As Boolean
        If _frames Is Nothing Then
            _frames = New DataTable
            If Not ReadResponse(_frames, nextNo, errData) Then
                frameTable = Nothing
                Return False
            End If
        End If
        If _index >= _frames.Rows.Count Then
            frameTable = Nothing
            Return SetResult(errData, RETURN_CD_OK, String.Empty)
        End If

        Dim frame As DataRow = _frames.Rows(_index)
        _index += 1
        Using query As PreparedQuery = DataAccess.GetInstance().CreatePreparedQuery( _
            "INSERT INTO T070TsuisekiNo (com_member_id, com_pc_id, tsuisekinoshikibetsucd, kamotsushohincD, tsuisekino_sbt," & _
            " tsuisekinofrom, tsuisekinoto, tsuiseki_no_now, loop_kbn, conp_ymd, canter_delete_flg)" & _
            " VALUES (:com_member_id, :com_pc_id, :shikibetsu_cd, :kamotsushohin_cd, :sbt, :from_no, :to_no, :from_no, :loop_kbn, :conp_ymd, '0')")
            query.SetString("com_member_id", SystemContext.ComMemberID)
            query.SetString("com_pc_id", SystemContext.ComPcID)
            query.SetString("shikibetsu_cd", DBHelper.GetString(frame("TsuisekiNoShikibetsuCD")))
            query.SetString("kamotsushohin_cd", DBHelper.GetString(frame("KamotsuShohinCD")))
            query.SetString("sbt", DBHelper.GetString(frame("TsuisekiNoSbt")))
            query.SetString("from_no", DBHelper.GetString(frame("TsuisekiNoFrom")))
            query.SetString("to_no", DBHelper.GetString(frame("TsuisekiNoTo")))
            query.SetString("loop_kbn", DBHelper.GetString(frame("LoopKbn")))
            query.SetString("conp_ymd", DBHelper.GetString(frame("ConpYmd")))
            query.ExecuteNoQuery()
        End Using
        frameTable = _frames.Clone()
        frameTable.ImportRow(frame)
        Return SetResult(errData, RETURN_CD_OK, String.Empty)
    End Function

End Class
