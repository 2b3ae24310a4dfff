' Example use of the fee libraries: one parcel's charge through PAKSUMlib's cPAKSUM.Sum_All, or one
' mail item's postage through ZIPSUMlib's cZIPSUM.Sum, from name=value pairs named as the
' parameters (without their s_/i_ prefix; a pair left out passes "" or 0). Prints the return code
' and every output. Run it in bin/, beside Configuration/Settings.xml:
'   FeeExample.exe pak hassou_ymd=20240401 EntCod=.. BEsCod=.. Dep001Cod=.. Dep002Cod=.. sashidashi_ken_jis=13
'       sashidashi_shiku_jis=101 todoke_jis_cd=27100000 kamotsushohin_cd=.. size_kbn=60 [daibiki_sbt=1 ...]
'   FeeExample.exe zip hassou_ymd=20240401 yubin_sbt=1 yumail_spsiyo_kbn=1 shohin_jyuryo_amn=180 [kakitome_security_sbt=1 ...]
Module Program

    Private ReadOnly v As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)

    ''' <summary>
    ''' A name left out of the arguments reads as "", so the library gets an empty string rather
    ''' than Nothing.
    ''' </summary>
    Private Function S(name As String) As String
        Return If(v.ContainsKey(name), v(name), "")
    End Function

    ''' <summary>
    ''' Val reads only the leading number and gives 0 for text without one. For example "180g"
    ''' becomes 180 and "abc" becomes 0. A value outside the Integer range makes CInt throw.
    ''' </summary>
    Private Function N(name As String) As Integer
        Return CInt(Val(S(name)))
    End Function

    ''' <summary>
    ''' Names and values are paired by index, so values must have at least as many entries as names.
    ''' </summary>
    Private Sub Print(names As String(), values As Object())
        For i As Integer = 0 To names.Length - 1
            Console.WriteLine(names(i) & "=" & CStr(values(i)))
        Next
    End Sub

    Function Main(args As String()) As Integer
        ' The first argument is the mode word and is skipped. Each pair is split at its first "=",
        ' so a value may itself contain "=". An argument with no "=", or one starting with "=", is
        ' ignored.
        For Each a In args.Skip(1)
            Dim i As Integer = a.IndexOf("="c)
            If i > 0 Then v(a.Substring(0, i)) = a.Substring(i + 1)
        Next
        Dim rc As Integer
        If args.Length > 0 AndAlso args(0) = "pak" Then
            ' This gives 20 integer and 7 string output slots. In the call they are interleaved:
            ' t(0) follows o(12), and t(1) to t(6) sit between o(16) and o(17). The printed names
            ' at 406 and 411 follow array index, not argument order.
            Dim o(19) As Integer, t(6) As String
            Dim pak As New PAKSUMlib.PAKSUM.cPAKSUM()
            rc = pak.Sum_All(S("hassou_ymd"), S("EntCod"), S("BEsCod"), S("Dep001Cod"), S("Dep002Cod"),
                S("sashidashi_ken_jis"), S("sashidashi_shiku_jis"), S("todoke_jis_cd"), S("kamotsushohin_cd"),
                S("motochaku_sbt"), S("oufuku_sbt"), S("daibiki_sbt"), S("tudodai_sbt"), S("horei_sbt"),
                S("kukoriyo_kbn"), S("leisure_kbn"), S("kakitome_security_sbt"), S("honnin_sbt"),
                S("over_25kg_kbn"), S("size_kbn"), N("yuso_kosu"), N("daibiki_shinadai_kingaku"),
                N("daibiki_shinashohizei_kingaku"), S("sashidashi_kbn"), S("yupack_oufukuwari_kbn"),
                S("yupack_suryowari_kbn"), S("yupack_fukusuwari_kbn"), S("yupack_doitsuwari_kbn"),
                S("yupack_seisakuwari_kbn"),
                o(0), o(1), o(2), o(3), o(4), o(5), o(6), o(7), o(8), o(9), o(10), o(11),
                o(12), t(0), o(13), o(14), o(15), o(16), t(1), t(2), t(3), t(4), t(5), t(6), o(17), o(18), o(19))
            pak.close()
            Console.WriteLine("Sum_All=" & rc)
            Print({"Unchin_amn", "fukurounchin_amn", "Kihonryokin_amn", "Warimashi_amn", "horei_amn",
                   "Waribiki_amn", "Yuubinsyokei_amn", "Daibiki_hikikae_amn", "chosei_amn", "Sonota_amn",
                   "unchinshohizei_amn", "Ryosyu_amn", "Dsp_kok_kbn", "Dsp_TaxMnyBknNumPrsDiv", "Dsp_sTax_ritu",
                   "Dsp_daibiki_TaxMnyBknNumPrsDiv", "Dsp_dibiki_sTax_ritu", "Dsp_Sonota_amn",
                   "Dsp_unchinshohizei_amn", "Dsp_Ryosyu_amn"}, o.Cast(Of Object).ToArray())
            Print({"Dsp_TaxMnyTaxIncTaxExlPrsDiv", "Dsp_farPtnNum", "Dsp_PdtCod", "Dsp_ypkSizDiv",
                   "Dsp_H_ZneZn2Cod", "Dsp_C_ZneZn2Cod", "Dsp_avlJisCod"}, t)
        ElseIf args.Length > 0 AndAlso args(0) = "zip" Then
            Dim o(10) As Integer
            Dim zip As New ZIPSUMlib.ZIPSUM.cZIPSUM()
            zip.INIT()
            rc = zip.Sum(S("hassou_ymd"), S("com_member_id"), S("com_pc_id"), S("login_group_id"),
                S("login_user_id"), S("yubin_sbt"), S("yumail_spsiyo_kbn"), S("kakitome_security_sbt"),
                S("haitatsushitei_sbt"), S("daibiki_sbt"), S("atsusa_sbt"), S("teikeigaikikakugai_flg"),
                S("haiten_area"), S("haitatsushitei_yobi_sbt"), S("jigyoshoshishobako_kbn"),
                N("songaiyosyo_amn"), N("shohin_jyuryo_amn"), N("daibiki_shinadai_kingaku"),
                o(0), o(1), o(2), o(3), o(4), o(5), o(6), o(7), o(8), o(9), o(10))
            zip.close()
            Console.WriteLine("Sum=" & rc)
            Print({"unchin_amn", "kihonryokin_amn", "warimashi_amn", "sokutatsushitei_amn", "waribiki_amn",
                   "yuubinsyokei_amn", "kakitome_amn", "daibiki_hikikae_amn", "sonota_amn", "ryosyu_amn",
                   "sikiichi_jyuryo_amn"}, o.Cast(Of Object).ToArray())
        Else
            Console.WriteLine("usage: FeeExample.exe pak|zip name=value ...")
            Return 2
        End If
        ' The exit code is 1 for a negative return code, 0 otherwise, and 2 for the usage path.
        Return If(rc < 0, 1, 0)
    End Function

End Module
