Imports jp.pelrora.LabelPrintClient.Z01I01V01

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class UC420107M05P01V01_HassoIn
    Inherits UC420107M05P01V01_Base

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declares the controls of a data-entry block as fields of a designer-generated partial user
    ''' control built on UC420107M05P01V01_Base, with most fields named for Syuka items. Each item
    ''' pairs EditText entry boxes with a LabelEx caption: the address lines and the two names also
    ''' carry a Fix box, and the zip and phone numbers are split across numbered boxes. Panel fields
    ''' and numbered LabelEx fields handle layout. Because every control field is WithEvents, a
    ''' handler in this partial class with a Handles clause on a field is attached when the field is
    ''' assigned and detached when it is reassigned. Two private fields at the end hold state: a
    ''' ReadOnly string and a Boolean flag.
    ''' </summary>
    Friend WithEvents txtSyukaIraisakiTenshoCd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    ''' <summary>
    ''' The collection key code is a single box, like the requester's and unlike the recipient's
    ''' two-part code.
    ''' </summary>
    Friend WithEvents txtSyukaKokyakuKeyCd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    ''' <summary>
    ''' These are the captions for the two code boxes above; the labels and the boxes are separate
    ''' fields, so renaming one leaves the other unchanged.
    ''' </summary>
    Friend WithEvents lblSyukaIraisakiTenshoCd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lblSyukaKokyakuKeyCd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    ''' <summary>
    ''' The zip code is entered in two boxes, _1 and _2, with no Fix box. Declaring _2 before _1 has
    ''' no effect on layout or tab order, which come from control properties and not from field
    ''' order.
    ''' </summary>
    Friend WithEvents txtSyukaKokyakuzip_2 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents txtSyukaKokyakuzip_1 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents lblSyukaKokyakuzip As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    ''' <summary>
    ''' The names of these numbered labels say nothing of their role. Renaming one means updating
    ''' every Handles clause or other reference to it in the partial class, or compilation fails.
    ''' </summary>
    Friend WithEvents LabelEx155 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx149 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx161 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx159 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    ''' <summary>
    ''' Panels declared as WithEvents can have their own handlers attached, just like the edit
    ''' boxes.
    ''' </summary>
    Friend WithEvents Panel100 As System.Windows.Forms.Panel
    Friend WithEvents Panel102 As System.Windows.Forms.Panel
    Friend WithEvents Panel103 As System.Windows.Forms.Panel
    Friend WithEvents Panel105 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Each address line pairs a Fix box with an entry box and a caption, unlike the zip code. Adr1
    ''' is followed by a numbered label and two panels, and Adr2 and Adr3 repeat the same grouping.
    ''' </summary>
    Friend WithEvents txtSyukaKokyakuAdr1Fix As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents txtSyukaKokyakuAdr1 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents lblSyukaKokyakuAdr1 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx163 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents Panel104 As System.Windows.Forms.Panel
    Friend WithEvents Panel106 As System.Windows.Forms.Panel
    Friend WithEvents txtSyukaKokyakuAdr2Fix As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents txtSyukaKokyakuAdr2 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents lblSyukaKokyakuAdr2 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx45 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents Panel107 As System.Windows.Forms.Panel
    Friend WithEvents Panel108 As System.Windows.Forms.Panel
    Friend WithEvents txtSyukaKokyakuAdr3Fix As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents txtSyukaKokyakuAdr3 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents lblSyukaKokyakuAdr3 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx49 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents Panel109 As System.Windows.Forms.Panel
    Friend WithEvents Panel110 As System.Windows.Forms.Panel
    Friend WithEvents txtSyukaKokyaku1NmFix As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents txtSyukaKokyaku1Nm As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents lblSyukaKokyaku1Nm As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx160 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents Panel111 As System.Windows.Forms.Panel
    Friend WithEvents Panel112 As System.Windows.Forms.Panel
    Friend WithEvents txtSyukaKokyaku2NmFix As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents txtSyukaKokyaku2Nm As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents lblSyukaKokyaku2Nm As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx53 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents Panel113 As System.Windows.Forms.Panel
    Friend WithEvents Panel117 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Keisho is the only selector in the collection block. Its FunctionButton, btnSyukaKeishoKbn,
    ''' is declared further down.
    ''' </summary>
    Friend WithEvents drpSyukaKeishoKbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown
    ''' <summary>
    ''' One Fix box holds the whole collection phone number. Entry is split over _1 to _3.
    ''' </summary>
    Friend WithEvents txtSyukaKokyakuTelFix As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    ''' <summary>
    ''' The three phone entry boxes are declared from _3 down to _1. Field order has no effect on
    ''' which part of the number each box holds.
    ''' </summary>
    Friend WithEvents txtSyukaKokyakuTel_3 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents txtSyukaKokyakuTel_2 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents txtSyukaKokyakuTel_1 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    ''' <summary>
    ''' This edit box is paired with drpSyukaKeishoKbn and, with lblSyukaKeishoKbn, forms the
    ''' selector's three controls.
    ''' </summary>
    Friend WithEvents txtSyukaKeishoKbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents lblSyukaKeishoKbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    ''' <summary>
    ''' This caption covers all three phone entry boxes and the single Fix box together.
    ''' </summary>
    Friend WithEvents lblSyukaKokyakuTel As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    ''' <summary>
    ''' These numbered labels sit around the phone and keisho controls, and their names do not show
    ''' which one each belongs to.
    ''' </summary>
    Friend WithEvents LabelEx177 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx176 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx174 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx172 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents Panel119 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Field_yobi05 follows the selector pattern: a DropDown, an EditText and a LabelEx, with no
    ''' Fix text box.
    ''' </summary>
    Friend WithEvents drpField_yobi05 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown
    ''' <summary>
    ''' These labels use the shorter qualifier Z01I01V01.Controls instead of the full namespace path
    ''' used above. Otherwise they are declared like the other numbered LabelEx fields.
    ''' </summary>
    Friend WithEvents LabelEx189 As Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx190 As Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx191 As Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx192 As Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx193 As Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx194 As Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx197 As Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx198 As Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx199 As Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx200 As Z01I01V01.Controls.LabelEx
    ''' <summary>
    ''' The gaps in the numbering, such as 201, 204 and 206, are not declared here. Adding a label
    ''' with one of those numbers will not clash with an existing field in this class.
    ''' </summary>
    Friend WithEvents LabelEx202 As Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx203 As Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx205 As Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx207 As Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx208 As Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx209 As Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx211 As Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx213 As Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx214 As Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx215 As Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx216 As Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx217 As Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx218 As Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx219 As Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx220 As Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx221 As Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx222 As Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx223 As Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx224 As Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx225 As Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx229 As Z01I01V01.Controls.LabelEx
    ''' <summary>
    ''' This is the last control field. The private state fields that follow are not WithEvents and
    ''' are not controls.
    ''' </summary>
    Friend WithEvents LabelEx230 As Z01I01V01.Controls.LabelEx

    ''' <summary>
    ''' ReadOnly lets only the declaration or a Sub New of this class assign this field. With no
    ''' initializer here, it stays Nothing unless a constructor sets it.
    ''' </summary>
    Private ReadOnly shitenRenkeiKubun As String
    ''' <summary>
    ''' Starts as False. Being Private and not ReadOnly, it can be changed by any part of this
    ''' partial class and by nothing outside it.
    ''' </summary>
    Private blnChecked As Boolean  ' チェックされているかフラグ

End Class
