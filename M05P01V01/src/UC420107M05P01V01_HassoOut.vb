<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class UC420107M05P01V01_HassoOut
    Inherits UC420107M05P01V01_Base

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each Friend WithEvents field can be wired with Handles clauses in any part of this partial
    ''' class. Assigning a new control to the field detaches those handlers from the old control and
    ''' attaches them to the new one. So the field should be assigned once, before the control is
    ''' used.
    ''' </summary>
    Friend WithEvents Panel158 As System.Windows.Forms.Panel
    Friend WithEvents Panel160 As System.Windows.Forms.Panel
    Friend WithEvents Panel161 As System.Windows.Forms.Panel
    ''' <summary>
    ''' These Panel fields declare no events of their own. They are containers, so whatever sets a
    ''' Panel's Visible or Enabled also applies to the controls placed inside it.
    ''' </summary>
    Friend WithEvents Panel162 As System.Windows.Forms.Panel
    Friend WithEvents Panel163 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Both members of this pair are EditText and share a name stem, one with Fix and one without.
    ''' Handles clauses bind by field name when the code compiles, so renaming either field means
    ''' updating every handler and reference that names it.
    ''' </summary>
    Friend WithEvents txtKukoDelvrydaynumobscodFix As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents txtKukoDelvrydaynumobscod As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    ''' <summary>
    ''' The lbl prefix pairs this caption with txtKukoDelvrydaynumobscod by stem. The numbered
    ''' LabelEx fields have no stem, so only the layout code that sets their Parent and Location
    ''' shows where they sit.
    ''' </summary>
    Friend WithEvents lblKukoDelvrydaynumobscod As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx60 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents Panel164 As System.Windows.Forms.Panel
    ''' <summary>
    ''' LeisureKbn and KukoriyoKbn each have a DropDown here and an EditText below, but no Fix
    ''' EditText. The stems declared around them do have one, so code that loops over Fix pairs must
    ''' handle these two separately.
    ''' </summary>
    Friend WithEvents drpLeisureKbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown
    Friend WithEvents drpKukoriyoKbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown
    ''' <summary>
    ''' FreeBiko10, RiyobinNm, KokusyaNm and FreeBiko09 each pair a Fix EditText with a plain
    ''' EditText of the same type. Copying Text between the two members of a pair therefore needs no
    ''' conversion.
    ''' </summary>
    Friend WithEvents txtFreeBiko10Fix As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents txtRiyobinNmFix As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents txtKokusyaNmFix As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents txtFreeBiko09Fix As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents txtFreeBiko10 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents txtRiyobinNm As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents txtKokusyaNm As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    ''' <summary>
    ''' These EditText fields sit beside the two DropDown fields of the same stem. The DropDown and
    ''' the EditText are separate controls, so a change in one reaches the other only through code
    ''' that moves the value.
    ''' </summary>
    Friend WithEvents txtLeisureKbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents txtKukoriyoKbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents lblRiyobinNm As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lblKokusyaNm As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lblLeisureKbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lblKukoriyoKbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lblFreeBiko10 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents txtFreeBiko09 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents lblFreeBiko09 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    ''' <summary>
    ''' This run of numbered LabelEx fields has no stem. Which input each one sits beside cannot be
    ''' learned from the field name.
    ''' </summary>
    Friend WithEvents LabelEx254 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx265 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx264 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx268 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx258 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx252 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    ''' <summary>
    ''' These Panels follow the same container rule as the earlier ones: hiding or disabling one
    ''' applies to every control it contains.
    ''' </summary>
    Friend WithEvents Panel165 As System.Windows.Forms.Panel
    Friend WithEvents Panel166 As System.Windows.Forms.Panel
    Friend WithEvents Panel169 As System.Windows.Forms.Panel
    Friend WithEvents Panel170 As System.Windows.Forms.Panel
    Friend WithEvents Panel171 As System.Windows.Forms.Panel
    Friend WithEvents Panel173 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Both Fix fields for these two dates are EditDate. The play hour, txtPlayHh, and its Fix
    ''' partner are EditText.
    ''' </summary>
    Friend WithEvents txtFukurosyukaYmdFix As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditDate
    ''' <summary>
    ''' The two date fields without Fix below are EditText, unlike these EditDate fields. Code
    ''' moving a value between a date field and its Fix twin cannot assume that both expose the same
    ''' members.
    ''' </summary>
    Friend WithEvents txtPlayYmdFix As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditDate
    ''' <summary>
    ''' One FunctionButton is declared for each date stem. Being WithEvents, a Click handler for
    ''' either button can be bound by a Handles clause naming the field.
    ''' </summary>
    Friend WithEvents btnFukurosyukaYmd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    Friend WithEvents btnPlayYmd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    ''' <summary>
    ''' ClubHonsu and PlayHh pair a Fix EditText with a plain EditText, so both members of each pair
    ''' share one control type.
    ''' </summary>
    Friend WithEvents txtClubHonsuFix As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents txtPlayHhFix As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents txtFukurosyukaYmd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents txtPlayYmd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents txtClubHonsu As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents txtPlayHh As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    ''' <summary>
    ''' Captions for the four stems above, matched to their inputs by the stem after the lbl prefix.
    ''' </summary>
    Friend WithEvents lblFukurosyukaYmd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lblPlayYmd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lblClubHonsu As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lblPlayHh As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx276 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx270 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx273 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx272 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    ''' <summary>
    ''' More container Panels; their Visible and Enabled settings apply to the controls inside them.
    ''' </summary>
    Friend WithEvents Panel176 As System.Windows.Forms.Panel
    Friend WithEvents Panel178 As System.Windows.Forms.Panel
    Friend WithEvents Panel179 As System.Windows.Forms.Panel
    Friend WithEvents Panel182 As System.Windows.Forms.Panel
    ''' <summary>
    ''' SakiLoginUserNm has a Fix twin of the same EditText type. No lbl caption with this stem is
    ''' declared; only numbered LabelEx fields follow.
    ''' </summary>
    Friend WithEvents txtSakiLoginUserNmFix As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents txtSakiLoginUserNm As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    ''' <summary>
    ''' The numbered LabelEx fields run from here to the end of the declarations. They have no gaps
    ''' tied to any stem, so renumbering them means checking every Handles clause that names one.
    ''' </summary>
    Friend WithEvents LabelEx229 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx230 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx231 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx233 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx240 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx241 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx242 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx243 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx244 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx245 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx249 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx250 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx251 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx255 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx256 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx257 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx259 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx260 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx261 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx262 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx263 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx266 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx267 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx269 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx271 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx274 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx275 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx277 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx278 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx279 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx280 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx281 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    ''' <summary>
    ''' All these fields are Friend, so any code in the same assembly can read or replace them, not
    ''' just this class. Renaming or retyping a control therefore needs an assembly-wide check,
    ''' while the Private flag that follows stays confined to this class.
    ''' </summary>
    Friend WithEvents LabelEx282 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx

    ''' <summary>
    ''' チェックフラグ
    ''' </summary>
    ''' <remarks></remarks>
    Private blnChecked As Boolean
End Class
