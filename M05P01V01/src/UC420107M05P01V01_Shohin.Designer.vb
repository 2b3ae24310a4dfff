Partial Class UC420107M05P01V01_Shohin
    Inherits UC420107M05P01V01_Base

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LabelEx52 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.LabelEx51 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.LabelEx48 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.LabelEx47 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.LabelEx46 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.LabelEx45 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.LabelEx44 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.LabelEx42 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.LabelEx40 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.LabelEx39 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.LabelEx38 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.LabelEx36 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.LabelEx35 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.LabelEx34 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.LabelEx32 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.LabelEx31 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.LabelEx30 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.LabelEx29 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.LabelEx28 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.LabelEx27 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.LabelEx25 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.LabelEx23 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.LabelEx21 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.LabelEx19 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.LabelEx18 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.LabelEx15 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.LabelEx5 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.LabelEx4 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.LabelEx3 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.LabelEx1 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.DrpTaxRateKbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown()
        Me.TxtTaxRateKbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.LblTaxRateKbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.LabelEx37 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.Panel52 = New System.Windows.Forms.Panel()
        Me.txtShohinBiko10Fix = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.txtShohinBiko10 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.lblShohinBiko10 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.LabelEx2 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.txtShohinBiko09Fix = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.txtShohinBiko09 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.lblShohinBiko09 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.LabelEx68 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.Panel46 = New System.Windows.Forms.Panel()
        Me.txtShohinBiko08Fix = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.txtShohinBiko08 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.lblShohinBiko08 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.LabelEx60 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.Panel42 = New System.Windows.Forms.Panel()
        Me.txtShohinBiko07Fix = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.txtShohinBiko07 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.lblShohinBiko07 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.LabelEx62 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.Panel43 = New System.Windows.Forms.Panel()
        Me.txtShohinBiko06Fix = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.txtShohinBiko06 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.lblShohinBiko06 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.LabelEx64 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.Panel44 = New System.Windows.Forms.Panel()
        Me.txtShohinBiko05Fix = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.txtShohinBiko05 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.lblShohinBiko05 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.LabelEx66 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.Panel45 = New System.Windows.Forms.Panel()
        Me.txtShohinBiko04Fix = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.txtShohinBiko04 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.lblShohinBiko04 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.LabelEx53 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.Panel40 = New System.Windows.Forms.Panel()
        Me.txtShohinBiko03Fix = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.txtShohinBiko03 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.lblShohinBiko03 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.LabelEx57 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.Panel41 = New System.Windows.Forms.Panel()
        Me.txtShohinBiko02Fix = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.txtShohinBiko02 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.lblShohinBiko02 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.LabelEx43 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.Panel38 = New System.Windows.Forms.Panel()
        Me.txtShohinBiko01Fix = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.txtShohinBiko01 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.lblShohinBiko01 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.LabelEx50 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.Panel39 = New System.Windows.Forms.Panel()
        Me.txtSakiLoginUserIdFix = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.txtSakiLoginUserId = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.txtSakiComMemberIdFix = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.lblSakiLoginUserId = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.LabelEx49 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.txtSakiComMemberId = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.Panel37 = New System.Windows.Forms.Panel()
        Me.lblSakiComMemberId = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.LabelEx41 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.Panel36 = New System.Windows.Forms.Panel()
        Me.txtTransYusoKosu = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.txtTransYusoKosuFix = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.LabelEx12 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.lblTransYusoKosu = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.txtTransShohinSuryo = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.txtTransShohinSuryoFix = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.LabelEx17 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.lblTransShohinSuryo = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.cmbShitadumiNgKbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown()
        Me.txtShitadumiNgKbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.LabelEx20 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.lblShitadumiNgKbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.cmbSakasamaNgKbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown()
        Me.txtSakasamaNgKbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.LabelEx22 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.lblSakasamaNgKbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.cmbBinruiKbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown()
        Me.txtBinruiKbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.LabelEx24 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.lblBinruiKbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.cmbNamamonoKbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown()
        Me.txtNamamonoKbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.LabelEx26 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.lblNamamonoKbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.cmbWaremonoKbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown()
        Me.txtWaremonoKbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.LabelEx16 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.lblWaremonoKbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.cmbKakitomeSecuritySbt = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown()
        Me.txtKakitomeSecuritySbt = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.LabelEx14 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.lblKakitomeSecuritySbt = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.cmbHoreiSbt = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown()
        Me.txtHoreiSbt = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.LabelEx9 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.lblHoreiSbt = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.txtShohinTanka = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.txtShohinTankaFix = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.LabelEx13 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.lblShohinTanka = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.txtShohinJyuryo = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.txtShohinJyuryoFix = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.LabelEx11 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.lblShohinJyuryo = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.txtShohinSuryo = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.txtShohinSuryoFix = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.LabelEx7 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.lblShohinSuryo = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.cmbSizeKbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown()
        Me.txtShohinKnFix = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.txtSizeKbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.LabelEx10 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.lblSizeKbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.txtShohinKn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.LabelEx8 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.lblShohinKn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.txtShohinNm = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.txtShohinNmFix = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.LabelEx6 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.lblShohinNm = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.txtShohinCd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.txtShohinCdFix = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.LabelEx33 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.lblShohinCd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.Panel1.SuspendLayout()
        CType(Me.LabelEx52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtTaxRateKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LblTaxRateKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShohinBiko10Fix, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShohinBiko10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblShohinBiko10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShohinBiko09Fix, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShohinBiko09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblShohinBiko09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShohinBiko08Fix, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShohinBiko08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblShohinBiko08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShohinBiko07Fix, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShohinBiko07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblShohinBiko07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShohinBiko06Fix, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShohinBiko06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblShohinBiko06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShohinBiko05Fix, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShohinBiko05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblShohinBiko05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShohinBiko04Fix, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShohinBiko04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblShohinBiko04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShohinBiko03Fix, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShohinBiko03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblShohinBiko03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShohinBiko02Fix, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShohinBiko02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblShohinBiko02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShohinBiko01Fix, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShohinBiko01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblShohinBiko01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSakiLoginUserIdFix, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSakiLoginUserId, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSakiComMemberIdFix, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSakiLoginUserId, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSakiComMemberId, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSakiComMemberId, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTransYusoKosu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTransYusoKosuFix, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTransYusoKosu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTransShohinSuryo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTransShohinSuryoFix, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTransShohinSuryo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShitadumiNgKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblShitadumiNgKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSakasamaNgKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSakasamaNgKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBinruiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblBinruiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNamamonoKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNamamonoKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWaremonoKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblWaremonoKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKakitomeSecuritySbt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKakitomeSecuritySbt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHoreiSbt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHoreiSbt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShohinTanka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShohinTankaFix, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblShohinTanka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShohinJyuryo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShohinJyuryoFix, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblShohinJyuryo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShohinSuryo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShohinSuryoFix, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblShohinSuryo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShohinKnFix, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSizeKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSizeKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShohinKn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblShohinKn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShohinNm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShohinNmFix, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblShohinNm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShohinCd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShohinCdFix, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblShohinCd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.LabelEx52)
        Me.Panel1.Controls.Add(Me.LabelEx51)
        Me.Panel1.Controls.Add(Me.LabelEx48)
        Me.Panel1.Controls.Add(Me.LabelEx47)
        Me.Panel1.Controls.Add(Me.LabelEx46)
        Me.Panel1.Controls.Add(Me.LabelEx45)
        Me.Panel1.Controls.Add(Me.LabelEx44)
        Me.Panel1.Controls.Add(Me.LabelEx42)
        Me.Panel1.Controls.Add(Me.LabelEx40)
        Me.Panel1.Controls.Add(Me.LabelEx39)
        Me.Panel1.Controls.Add(Me.LabelEx38)
        Me.Panel1.Controls.Add(Me.LabelEx36)
        Me.Panel1.Controls.Add(Me.LabelEx35)
        Me.Panel1.Controls.Add(Me.LabelEx34)
        Me.Panel1.Controls.Add(Me.LabelEx32)
        Me.Panel1.Controls.Add(Me.LabelEx31)
        Me.Panel1.Controls.Add(Me.LabelEx30)
        Me.Panel1.Controls.Add(Me.LabelEx29)
        Me.Panel1.Controls.Add(Me.LabelEx28)
        Me.Panel1.Controls.Add(Me.LabelEx27)
        Me.Panel1.Controls.Add(Me.LabelEx25)
        Me.Panel1.Controls.Add(Me.LabelEx23)
        Me.Panel1.Controls.Add(Me.LabelEx21)
        Me.Panel1.Controls.Add(Me.LabelEx19)
        Me.Panel1.Controls.Add(Me.LabelEx18)
        Me.Panel1.Controls.Add(Me.LabelEx15)
        Me.Panel1.Controls.Add(Me.LabelEx5)
        Me.Panel1.Controls.Add(Me.LabelEx4)
        Me.Panel1.Controls.Add(Me.LabelEx3)
        Me.Panel1.Controls.Add(Me.LabelEx1)
        Me.Panel1.Controls.Add(Me.DrpTaxRateKbn)
        Me.Panel1.Controls.Add(Me.TxtTaxRateKbn)
        Me.Panel1.Controls.Add(Me.LblTaxRateKbn)
        Me.Panel1.Controls.Add(Me.LabelEx37)
        Me.Panel1.Controls.Add(Me.Panel52)
        Me.Panel1.Controls.Add(Me.txtShohinBiko10Fix)
        Me.Panel1.Controls.Add(Me.txtShohinBiko10)
        Me.Panel1.Controls.Add(Me.lblShohinBiko10)
        Me.Panel1.Controls.Add(Me.LabelEx2)
        Me.Panel1.Controls.Add(Me.txtShohinBiko09Fix)
        Me.Panel1.Controls.Add(Me.txtShohinBiko09)
        Me.Panel1.Controls.Add(Me.lblShohinBiko09)
        Me.Panel1.Controls.Add(Me.LabelEx68)
        Me.Panel1.Controls.Add(Me.Panel46)
        Me.Panel1.Controls.Add(Me.txtShohinBiko08Fix)
        Me.Panel1.Controls.Add(Me.txtShohinBiko08)
        Me.Panel1.Controls.Add(Me.lblShohinBiko08)
        Me.Panel1.Controls.Add(Me.LabelEx60)
        Me.Panel1.Controls.Add(Me.Panel42)
        Me.Panel1.Controls.Add(Me.txtShohinBiko07Fix)
        Me.Panel1.Controls.Add(Me.txtShohinBiko07)
        Me.Panel1.Controls.Add(Me.lblShohinBiko07)
        Me.Panel1.Controls.Add(Me.LabelEx62)
        Me.Panel1.Controls.Add(Me.Panel43)
        Me.Panel1.Controls.Add(Me.txtShohinBiko06Fix)
        Me.Panel1.Controls.Add(Me.txtShohinBiko06)
        Me.Panel1.Controls.Add(Me.lblShohinBiko06)
        Me.Panel1.Controls.Add(Me.LabelEx64)
        Me.Panel1.Controls.Add(Me.Panel44)
        Me.Panel1.Controls.Add(Me.txtShohinBiko05Fix)
        Me.Panel1.Controls.Add(Me.txtShohinBiko05)
        Me.Panel1.Controls.Add(Me.lblShohinBiko05)
        Me.Panel1.Controls.Add(Me.LabelEx66)
        Me.Panel1.Controls.Add(Me.Panel45)
        Me.Panel1.Controls.Add(Me.txtShohinBiko04Fix)
        Me.Panel1.Controls.Add(Me.txtShohinBiko04)
        Me.Panel1.Controls.Add(Me.lblShohinBiko04)
        Me.Panel1.Controls.Add(Me.LabelEx53)
        Me.Panel1.Controls.Add(Me.Panel40)
        Me.Panel1.Controls.Add(Me.txtShohinBiko03Fix)
        Me.Panel1.Controls.Add(Me.txtShohinBiko03)
        Me.Panel1.Controls.Add(Me.lblShohinBiko03)
        Me.Panel1.Controls.Add(Me.LabelEx57)
        Me.Panel1.Controls.Add(Me.Panel41)
        Me.Panel1.Controls.Add(Me.txtShohinBiko02Fix)
        Me.Panel1.Controls.Add(Me.txtShohinBiko02)
        Me.Panel1.Controls.Add(Me.lblShohinBiko02)
        Me.Panel1.Controls.Add(Me.LabelEx43)
        Me.Panel1.Controls.Add(Me.Panel38)
        Me.Panel1.Controls.Add(Me.txtShohinBiko01Fix)
        Me.Panel1.Controls.Add(Me.txtShohinBiko01)
        Me.Panel1.Controls.Add(Me.lblShohinBiko01)
        Me.Panel1.Controls.Add(Me.LabelEx50)
        Me.Panel1.Controls.Add(Me.Panel39)
        Me.Panel1.Controls.Add(Me.txtSakiLoginUserIdFix)
        Me.Panel1.Controls.Add(Me.txtSakiLoginUserId)
        Me.Panel1.Controls.Add(Me.txtSakiComMemberIdFix)
        Me.Panel1.Controls.Add(Me.lblSakiLoginUserId)
        Me.Panel1.Controls.Add(Me.LabelEx49)
        Me.Panel1.Controls.Add(Me.txtSakiComMemberId)
        Me.Panel1.Controls.Add(Me.Panel37)
        Me.Panel1.Controls.Add(Me.lblSakiComMemberId)
        Me.Panel1.Controls.Add(Me.LabelEx41)
        Me.Panel1.Controls.Add(Me.Panel36)
        Me.Panel1.Controls.Add(Me.txtTransYusoKosu)
        Me.Panel1.Controls.Add(Me.txtTransYusoKosuFix)
        Me.Panel1.Controls.Add(Me.Panel18)
        Me.Panel1.Controls.Add(Me.LabelEx12)
        Me.Panel1.Controls.Add(Me.lblTransYusoKosu)
        Me.Panel1.Controls.Add(Me.txtTransShohinSuryo)
        Me.Panel1.Controls.Add(Me.txtTransShohinSuryoFix)
        Me.Panel1.Controls.Add(Me.Panel19)
        Me.Panel1.Controls.Add(Me.LabelEx17)
        Me.Panel1.Controls.Add(Me.lblTransShohinSuryo)
        Me.Panel1.Controls.Add(Me.cmbShitadumiNgKbn)
        Me.Panel1.Controls.Add(Me.txtShitadumiNgKbn)
        Me.Panel1.Controls.Add(Me.LabelEx20)
        Me.Panel1.Controls.Add(Me.lblShitadumiNgKbn)
        Me.Panel1.Controls.Add(Me.Panel14)
        Me.Panel1.Controls.Add(Me.cmbSakasamaNgKbn)
        Me.Panel1.Controls.Add(Me.txtSakasamaNgKbn)
        Me.Panel1.Controls.Add(Me.LabelEx22)
        Me.Panel1.Controls.Add(Me.lblSakasamaNgKbn)
        Me.Panel1.Controls.Add(Me.Panel15)
        Me.Panel1.Controls.Add(Me.cmbBinruiKbn)
        Me.Panel1.Controls.Add(Me.txtBinruiKbn)
        Me.Panel1.Controls.Add(Me.LabelEx24)
        Me.Panel1.Controls.Add(Me.lblBinruiKbn)
        Me.Panel1.Controls.Add(Me.Panel16)
        Me.Panel1.Controls.Add(Me.cmbNamamonoKbn)
        Me.Panel1.Controls.Add(Me.txtNamamonoKbn)
        Me.Panel1.Controls.Add(Me.LabelEx26)
        Me.Panel1.Controls.Add(Me.lblNamamonoKbn)
        Me.Panel1.Controls.Add(Me.Panel17)
        Me.Panel1.Controls.Add(Me.cmbWaremonoKbn)
        Me.Panel1.Controls.Add(Me.txtWaremonoKbn)
        Me.Panel1.Controls.Add(Me.LabelEx16)
        Me.Panel1.Controls.Add(Me.lblWaremonoKbn)
        Me.Panel1.Controls.Add(Me.Panel12)
        Me.Panel1.Controls.Add(Me.Panel13)
        Me.Panel1.Controls.Add(Me.cmbKakitomeSecuritySbt)
        Me.Panel1.Controls.Add(Me.txtKakitomeSecuritySbt)
        Me.Panel1.Controls.Add(Me.LabelEx14)
        Me.Panel1.Controls.Add(Me.lblKakitomeSecuritySbt)
        Me.Panel1.Controls.Add(Me.Panel10)
        Me.Panel1.Controls.Add(Me.cmbHoreiSbt)
        Me.Panel1.Controls.Add(Me.txtHoreiSbt)
        Me.Panel1.Controls.Add(Me.LabelEx9)
        Me.Panel1.Controls.Add(Me.lblHoreiSbt)
        Me.Panel1.Controls.Add(Me.Panel9)
        Me.Panel1.Controls.Add(Me.txtShohinTanka)
        Me.Panel1.Controls.Add(Me.txtShohinTankaFix)
        Me.Panel1.Controls.Add(Me.Panel8)
        Me.Panel1.Controls.Add(Me.LabelEx13)
        Me.Panel1.Controls.Add(Me.lblShohinTanka)
        Me.Panel1.Controls.Add(Me.txtShohinJyuryo)
        Me.Panel1.Controls.Add(Me.txtShohinJyuryoFix)
        Me.Panel1.Controls.Add(Me.Panel7)
        Me.Panel1.Controls.Add(Me.LabelEx11)
        Me.Panel1.Controls.Add(Me.lblShohinJyuryo)
        Me.Panel1.Controls.Add(Me.txtShohinSuryo)
        Me.Panel1.Controls.Add(Me.txtShohinSuryoFix)
        Me.Panel1.Controls.Add(Me.Panel6)
        Me.Panel1.Controls.Add(Me.LabelEx7)
        Me.Panel1.Controls.Add(Me.lblShohinSuryo)
        Me.Panel1.Controls.Add(Me.cmbSizeKbn)
        Me.Panel1.Controls.Add(Me.txtShohinKnFix)
        Me.Panel1.Controls.Add(Me.txtSizeKbn)
        Me.Panel1.Controls.Add(Me.Panel5)
        Me.Panel1.Controls.Add(Me.LabelEx10)
        Me.Panel1.Controls.Add(Me.lblSizeKbn)
        Me.Panel1.Controls.Add(Me.txtShohinKn)
        Me.Panel1.Controls.Add(Me.Panel4)
        Me.Panel1.Controls.Add(Me.LabelEx8)
        Me.Panel1.Controls.Add(Me.lblShohinKn)
        Me.Panel1.Controls.Add(Me.txtShohinNm)
        Me.Panel1.Controls.Add(Me.txtShohinNmFix)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.LabelEx6)
        Me.Panel1.Controls.Add(Me.lblShohinNm)
        Me.Panel1.Controls.Add(Me.txtShohinCd)
        Me.Panel1.Controls.Add(Me.txtShohinCdFix)
        Me.Panel1.Controls.Add(Me.Panel11)
        Me.Panel1.Controls.Add(Me.LabelEx33)
        Me.Panel1.Controls.Add(Me.lblShohinCd)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(797, 400)
        Me.Panel1.TabIndex = 71
        '
        'LabelEx52
        '
        Me.LabelEx52.AutoSize = True
        Me.LabelEx52.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx52.Group = Nothing
        Me.LabelEx52.GuideText = Nothing
        Me.LabelEx52.Location = New System.Drawing.Point(25, 1138)
        Me.LabelEx52.Name = "LabelEx52"
        Me.LabelEx52.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx52.TabIndex = 1606
        Me.LabelEx52.Text = "30"
        Me.LabelEx52.Value = "30"
        '
        'LabelEx51
        '
        Me.LabelEx51.AutoSize = True
        Me.LabelEx51.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx51.Group = Nothing
        Me.LabelEx51.GuideText = Nothing
        Me.LabelEx51.Location = New System.Drawing.Point(25, 1091)
        Me.LabelEx51.Name = "LabelEx51"
        Me.LabelEx51.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx51.TabIndex = 1605
        Me.LabelEx51.Text = "29"
        Me.LabelEx51.Value = "29"
        '
        'LabelEx48
        '
        Me.LabelEx48.AutoSize = True
        Me.LabelEx48.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx48.Group = Nothing
        Me.LabelEx48.GuideText = Nothing
        Me.LabelEx48.Location = New System.Drawing.Point(25, 1045)
        Me.LabelEx48.Name = "LabelEx48"
        Me.LabelEx48.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx48.TabIndex = 1604
        Me.LabelEx48.Text = "28"
        Me.LabelEx48.Value = "28"
        '
        'LabelEx47
        '
        Me.LabelEx47.AutoSize = True
        Me.LabelEx47.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx47.Group = Nothing
        Me.LabelEx47.GuideText = Nothing
        Me.LabelEx47.Location = New System.Drawing.Point(25, 999)
        Me.LabelEx47.Name = "LabelEx47"
        Me.LabelEx47.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx47.TabIndex = 1603
        Me.LabelEx47.Text = "27"
        Me.LabelEx47.Value = "27"
        '
        'LabelEx46
        '
        Me.LabelEx46.AutoSize = True
        Me.LabelEx46.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx46.Group = Nothing
        Me.LabelEx46.GuideText = Nothing
        Me.LabelEx46.Location = New System.Drawing.Point(25, 952)
        Me.LabelEx46.Name = "LabelEx46"
        Me.LabelEx46.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx46.TabIndex = 1602
        Me.LabelEx46.Text = "26"
        Me.LabelEx46.Value = "26"
        '
        'LabelEx45
        '
        Me.LabelEx45.AutoSize = True
        Me.LabelEx45.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx45.Group = Nothing
        Me.LabelEx45.GuideText = Nothing
        Me.LabelEx45.Location = New System.Drawing.Point(25, 906)
        Me.LabelEx45.Name = "LabelEx45"
        Me.LabelEx45.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx45.TabIndex = 1601
        Me.LabelEx45.Text = "25"
        Me.LabelEx45.Value = "25"
        '
        'LabelEx44
        '
        Me.LabelEx44.AutoSize = True
        Me.LabelEx44.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx44.Group = Nothing
        Me.LabelEx44.GuideText = Nothing
        Me.LabelEx44.Location = New System.Drawing.Point(25, 860)
        Me.LabelEx44.Name = "LabelEx44"
        Me.LabelEx44.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx44.TabIndex = 1600
        Me.LabelEx44.Text = "24"
        Me.LabelEx44.Value = "24"
        '
        'LabelEx42
        '
        Me.LabelEx42.AutoSize = True
        Me.LabelEx42.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx42.Group = Nothing
        Me.LabelEx42.GuideText = Nothing
        Me.LabelEx42.Location = New System.Drawing.Point(25, 810)
        Me.LabelEx42.Name = "LabelEx42"
        Me.LabelEx42.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx42.TabIndex = 1599
        Me.LabelEx42.Text = "23"
        Me.LabelEx42.Value = "23"
        '
        'LabelEx40
        '
        Me.LabelEx40.AutoSize = True
        Me.LabelEx40.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx40.Group = Nothing
        Me.LabelEx40.GuideText = Nothing
        Me.LabelEx40.Location = New System.Drawing.Point(25, 764)
        Me.LabelEx40.Name = "LabelEx40"
        Me.LabelEx40.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx40.TabIndex = 1598
        Me.LabelEx40.Text = "22"
        Me.LabelEx40.Value = "22"
        '
        'LabelEx39
        '
        Me.LabelEx39.AutoSize = True
        Me.LabelEx39.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx39.Group = Nothing
        Me.LabelEx39.GuideText = Nothing
        Me.LabelEx39.Location = New System.Drawing.Point(25, 718)
        Me.LabelEx39.Name = "LabelEx39"
        Me.LabelEx39.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx39.TabIndex = 1597
        Me.LabelEx39.Text = "21"
        Me.LabelEx39.Value = "21"
        '
        'LabelEx38
        '
        Me.LabelEx38.AutoSize = True
        Me.LabelEx38.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx38.Group = Nothing
        Me.LabelEx38.GuideText = Nothing
        Me.LabelEx38.Location = New System.Drawing.Point(25, 681)
        Me.LabelEx38.Name = "LabelEx38"
        Me.LabelEx38.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx38.TabIndex = 1596
        Me.LabelEx38.Text = "20"
        Me.LabelEx38.Value = "20"
        '
        'LabelEx36
        '
        Me.LabelEx36.AutoSize = True
        Me.LabelEx36.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx36.Group = Nothing
        Me.LabelEx36.GuideText = Nothing
        Me.LabelEx36.Location = New System.Drawing.Point(25, 652)
        Me.LabelEx36.Name = "LabelEx36"
        Me.LabelEx36.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx36.TabIndex = 1595
        Me.LabelEx36.Text = "19"
        Me.LabelEx36.Value = "19"
        '
        'LabelEx35
        '
        Me.LabelEx35.AutoSize = True
        Me.LabelEx35.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx35.Group = Nothing
        Me.LabelEx35.GuideText = Nothing
        Me.LabelEx35.Location = New System.Drawing.Point(25, 618)
        Me.LabelEx35.Name = "LabelEx35"
        Me.LabelEx35.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx35.TabIndex = 1594
        Me.LabelEx35.Text = "18"
        Me.LabelEx35.Value = "18"
        '
        'LabelEx34
        '
        Me.LabelEx34.AutoSize = True
        Me.LabelEx34.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx34.Group = Nothing
        Me.LabelEx34.GuideText = Nothing
        Me.LabelEx34.Location = New System.Drawing.Point(25, 586)
        Me.LabelEx34.Name = "LabelEx34"
        Me.LabelEx34.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx34.TabIndex = 1593
        Me.LabelEx34.Text = "17"
        Me.LabelEx34.Value = "17"
        '
        'LabelEx32
        '
        Me.LabelEx32.AutoSize = True
        Me.LabelEx32.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx32.Group = Nothing
        Me.LabelEx32.GuideText = Nothing
        Me.LabelEx32.Location = New System.Drawing.Point(25, 551)
        Me.LabelEx32.Name = "LabelEx32"
        Me.LabelEx32.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx32.TabIndex = 1592
        Me.LabelEx32.Text = "16"
        Me.LabelEx32.Value = "16"
        '
        'LabelEx31
        '
        Me.LabelEx31.AutoSize = True
        Me.LabelEx31.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx31.Group = Nothing
        Me.LabelEx31.GuideText = Nothing
        Me.LabelEx31.Location = New System.Drawing.Point(25, 519)
        Me.LabelEx31.Name = "LabelEx31"
        Me.LabelEx31.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx31.TabIndex = 1591
        Me.LabelEx31.Text = "15"
        Me.LabelEx31.Value = "15"
        '
        'LabelEx30
        '
        Me.LabelEx30.AutoSize = True
        Me.LabelEx30.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx30.Group = Nothing
        Me.LabelEx30.GuideText = Nothing
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub

End Class
