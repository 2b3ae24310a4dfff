using System;
using System.Text;

namespace jp.pelrora.LabelPrintClient.H02P01V02
{
    /// <summary>
    /// ラベル指示情報登録（個別分類）フォーム
    /// </summary>
    /// <remarks></remarks>
    public partial class Frm420107H02P01V02 : jp.pelrora.LabelPrintClient.Z01I01V01.Forms.BaseSubForm
    {

        public Frm420107H02P01V02()
        {
            this.FormClosed += new System.Windows.Forms.FormClosedEventHandler(this.Frm420107H02P01V02_FormClosed);
            m_startMode = 0;
            service = new Svc420107H02P01V02(this);
            m_UpdateDataCount = 0L;
            // ラベル情報登録データ作成数
            m_UpdateMode = false;
            // 更新モードフラグ
            m_ErrorCheck = false;
            // エラーチェックフラグ
            m_ErrorMsg = new System.Text.StringBuilder();
            // エラーメッセージ格納用
            InitializeComponent();
            // SystemContext 初期化処理
            if (jp.pelrora.LabelPrintClient.Z01I01V01.Configuration.SystemContext.Initialize() == false)
                return;
            m_startMode = 0;
            service = new Svc420107H02P01V02(this);
        }

        /// <summary>
        /// 初期化処理。起動モードの指定あり。
        /// </summary>
        public Frm420107H02P01V02(string argStartMode)
        {
            this.FormClosed += new System.Windows.Forms.FormClosedEventHandler(this.Frm420107H02P01V02_FormClosed);
            m_startMode = 0;
            service = new Svc420107H02P01V02(this);
            m_UpdateDataCount = 0L;
            // ラベル情報登録データ作成数
            m_UpdateMode = false;
            // 更新モードフラグ
            m_ErrorCheck = false;
            // エラーチェックフラグ
            m_ErrorMsg = new System.Text.StringBuilder();
            // エラーメッセージ格納用
            InitializeComponent();
            // SystemContext 初期化処理
            if (jp.pelrora.LabelPrintClient.Z01I01V01.Configuration.SystemContext.Initialize() == false)
                return;
            m_startMode = Microsoft.VisualBasic.CompilerServices.Conversions.ToInteger(argStartMode);
        }

        /// <summary>
        /// 初期化処理。入力コントロールを登録する。
        /// </summary>
        protected override void Initialize()
        {
            base.Initialize();
            m_Controls.Add(cmbYubinSbt);
            m_Controls.Add(cmbMotoChakuSbt);
            m_Controls.Add(cmbKakitomeSec);
            m_Controls.Add(cmbHoreiSbt);
            m_Controls.Add(cmbPrintNo);
            m_Controls.Add(chkHassoYoteiYMD);
            m_Controls.Add(txtHassoYoteiYMD);
            m_Controls.Add(chkSyukkaKigenYMD);
            m_Controls.Add(txtSyukkaKigenYMD);
            m_Controls.Add(chkTochakuKigenYMD);
            m_Controls.Add(txtTochakuKigenYMD);
            m_Controls.Add(chkSizeKbn);
            m_Controls.Add(cmbSizeKbn);
            m_Controls.Add(chkThickness);
            m_Controls.Add(cmbThickness);
            m_Controls.Add(chkJuryo);
            m_Controls.Add(txtJuryo);
            m_Controls.Add(chkHaitatsuShiteiYMD1);
            m_Controls.Add(txtHaitatsuShiteiYMD1);
            m_Controls.Add(cmbHaitatsuShiteiZonKbn1);
            m_Controls.Add(chkHaitatsuShiteiYMD2);
            m_Controls.Add(txtHaitatsuShiteiYMD2);
            m_Controls.Add(cmbHaitatsuShiteiZonKbn2);
        }

        //lblUserNM が更新されました
        /// <summary>
        /// lblUserNM プロパティ
        /// </summary>
        /// <value>ラベル</value>
        /// <returns>ラベル</returns>
        /// <remarks></remarks>
        internal virtual System.Windows.Forms.Label lblUserNM { get; set; }
        //lblGroup が更新されました
        /// <summary>
        /// lblGroup プロパティ
        /// </summary>
        /// <value>ラベル</value>
        /// <returns>ラベル</returns>
        /// <remarks></remarks>
        internal virtual System.Windows.Forms.Label lblGroup { get; set; }
        //lblMemberID が更新されました
        /// <summary>
        /// lblMemberID プロパティ
        /// </summary>
        /// <value>ラベル</value>
        /// <returns>ラベル</returns>
        /// <remarks></remarks>
        internal virtual System.Windows.Forms.Label lblMemberID { get; set; }
        //grpPrintNo が更新されました
        /// <summary>
        /// grpPrintNo プロパティ
        /// </summary>
        /// <value>グループボックス</value>
        /// <returns>グループボックス</returns>
        /// <remarks></remarks>
        internal virtual System.Windows.Forms.GroupBox grpPrintNo { get; set; }
        //grpEtc が更新されました
        /// <summary>
        /// grpEtc プロパティ
        /// </summary>
        /// <value>グループボックス</value>
        /// <returns>グループボックス</returns>
        /// <remarks></remarks>
        internal virtual System.Windows.Forms.GroupBox grpEtc { get; set; }
        //btnHaitatsuShiteiYMD2 が更新されました
        /// <summary>
        /// btnHaitatsuShiteiYMD2 プロパティ
        /// </summary>
        /// <value>機能ボタン</value>
        /// <returns>機能ボタン</returns>
        /// <remarks></remarks>
        internal virtual jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton btnHaitatsuShiteiYMD2
        {
            get { return _btnHaitatsuShiteiYMD2; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler handler = this.btnYMD_Click;
                if (_btnHaitatsuShiteiYMD2 != null)
                {
                    _btnHaitatsuShiteiYMD2.Click -= handler;
                }
                _btnHaitatsuShiteiYMD2 = value;
                if (_btnHaitatsuShiteiYMD2 != null)
                {
                    _btnHaitatsuShiteiYMD2.Click += handler;
                }
            }
        }
        //btnHaitatsuShiteiYMD1 が更新されました
        /// <summary>
        /// btnHaitatsuShiteiYMD1 プロパティ
        /// </summary>
        /// <value>機能ボタン</value>
        /// <returns>機能ボタン</returns>
        /// <remarks></remarks>
        internal virtual jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton btnHaitatsuShiteiYMD1
        {
            get { return _btnHaitatsuShiteiYMD1; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler handler = this.btnYMD_Click;
                if (_btnHaitatsuShiteiYMD1 != null)
                {
                    _btnHaitatsuShiteiYMD1.Click -= handler;
                }
                _btnHaitatsuShiteiYMD1 = value;
                if (_btnHaitatsuShiteiYMD1 != null)
                {
                    _btnHaitatsuShiteiYMD1.Click += handler;
                }
            }
        }
        //btnTochakuKigenYMD が更新されました
        /// <summary>
        /// btnTochakuKigenYMD プロパティ
        /// </summary>
        /// <value>機能ボタン</value>
        /// <returns>機能ボタン</returns>
        /// <remarks></remarks>
        internal virtual jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton btnTochakuKigenYMD
        {
            get { return _btnTochakuKigenYMD; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler handler = this.btnYMD_Click;
                if (_btnTochakuKigenYMD != null)
                {
                    _btnTochakuKigenYMD.Click -= handler;
                }
                _btnTochakuKigenYMD = value;
                if (_btnTochakuKigenYMD != null)
                {
                    _btnTochakuKigenYMD.Click += handler;
                }
            }
        }
        //btnSyukkaKigenYMD が更新されました
        /// <summary>
        /// btnSyukkaKigenYMD プロパティ
        /// </summary>
        /// <value>機能ボタン</value>
        /// <returns>機能ボタン</returns>
        /// <remarks></remarks>
        internal virtual jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton btnSyukkaKigenYMD
        {
            get { return _btnSyukkaKigenYMD; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler handler = this.btnYMD_Click;
                if (_btnSyukkaKigenYMD != null)
                {
                    _btnSyukkaKigenYMD.Click -= handler;
                }
                _btnSyukkaKigenYMD = value;
                if (_btnSyukkaKigenYMD != null)
                {
                    _btnSyukkaKigenYMD.Click += handler;
                }
            }
        }
        //btnHassoYoteiYMD が更新されました
        /// <summary>
        /// btnHassoYoteiYMD プロパティ
        /// </summary>
        /// <value>機能ボタン</value>
        /// <returns>機能ボタン</returns>
        /// <remarks></remarks>
        internal virtual jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton btnHassoYoteiYMD
        {
            get { return _btnHassoYoteiYMD; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler handler = this.btnYMD_Click;
                if (_btnHassoYoteiYMD != null)
                {
                    _btnHassoYoteiYMD.Click -= handler;
                }
                _btnHassoYoteiYMD = value;
                if (_btnHassoYoteiYMD != null)
                {
                    _btnHassoYoteiYMD.Click += handler;
                }
            }
        }
        //txtHaitatsuShiteiYMD2 が更新されました
        /// <summary>
        /// txtHaitatsuShiteiYMD2 プロパティ
        /// </summary>
        /// <value>年月日入力</value>
        /// <returns>年月日入力</returns>
        /// <remarks></remarks>
        internal virtual jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditDate txtHaitatsuShiteiYMD2 { get; set; }
        //txtHaitatsuShiteiYMD1 が更新されました
        /// <summary>
        /// txtHaitatsuShiteiYMD1 プロパティ
        /// </summary>
        /// <value>年月日入力</value>
        /// <returns>年月日入力</returns>
        /// <remarks></remarks>
        internal virtual jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditDate txtHaitatsuShiteiYMD1 { get; set; }
        //txtTochakuKigenYMD が更新されました
        /// <summary>
        /// txtTochakuKigenYMD プロパティ
        /// </summary>
        /// <value>年月日入力</value>
        /// <returns>年月日入力</returns>
        /// <remarks></remarks>
        internal virtual jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditDate txtTochakuKigenYMD { get; set; }
        //cmbHaitatsuShiteiZonKbn2 が更新されました
        /// <summary>
        /// cmbHaitatsuShiteiZonKbn2 プロパティ
        /// </summary>
        /// <value>リストボックス</value>
        /// <returns>リストボックス</returns>
        /// <remarks></remarks>
        internal virtual jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown cmbHaitatsuShiteiZonKbn2 { get; set; }
        //cmbHaitatsuShiteiZonKbn1 が更新されました
        /// <summary>
        /// cmbHaitatsuShiteiZonKbn1 プロパティ
        /// </summary>
        /// <value>リストボックス</value>
        /// <returns>リストボックス</returns>
        /// <remarks></remarks>
        internal virtual jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown cmbHaitatsuShiteiZonKbn1 { get; set; }
        //cmbThickness が更新されました
        /// <summary>
        /// cmbThickness プロパティ
        /// </summary>
        /// <value>リストボックス</value>
        /// <returns>リストボックス</returns>
        /// <remarks></remarks>
        internal virtual jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown cmbThickness { get; set; }
        //cmbSizeKbn が更新されました
        /// <summary>
        /// cmbSizeKbn プロパティ
        /// </summary>
        /// <value>リストボックス</value>
        /// <returns>リストボックス</returns>
        /// <remarks></remarks>
        internal virtual jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown cmbSizeKbn { get; set; }
        //txtSyukkaKigenYMD が更新されました
        /// <summary>
        /// txtSyukkaKigenYMD プロパティ
        /// </summary>
        /// <value>年月日入力</value>
        /// <returns>年月日入力</returns>
        /// <remarks></remarks>
        internal virtual jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditDate txtSyukkaKigenYMD { get; set; }
        //txtHassoYoteiYMD が更新されました
        /// <summary>
        /// txtHassoYoteiYMD プロパティ
        /// </summary>
        /// <value>年月日入力</value>
        /// <returns>年月日入力</returns>
        /// <remarks></remarks>
        internal virtual jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditDate txtHassoYoteiYMD { get; set; }
        //chkHaitatsuShiteiYMD2 が更新されました
        /// <summary>
        /// chkHaitatsuShiteiYMD2 プロパティ
        /// </summary>
        /// <value>チェックボックス</value>
        /// <returns>チェックボックス</returns>
        /// <remarks></remarks>
        internal virtual jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx chkHaitatsuShiteiYMD2
        {
            get { return _chkHaitatsuShiteiYMD2; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler handler = this.chkHaitatsuShiteiYMD2_CheckedChanged;
                if (_chkHaitatsuShiteiYMD2 != null)
                {
                    _chkHaitatsuShiteiYMD2.CheckedChanged -= handler;
                }
                _chkHaitatsuShiteiYMD2 = value;
                if (_chkHaitatsuShiteiYMD2 != null)
                {
                    _chkHaitatsuShiteiYMD2.CheckedChanged += handler;
                }
            }
        }
        //chkHaitatsuShiteiYMD1 が更新されました
        /// <summary>
        /// chkHaitatsuShiteiYMD1 プロパティ
        /// </summary>
        /// <value>チェックボックス</value>
        /// <returns>チェックボックス</returns>
        /// <remarks></remarks>
        internal virtual jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx chkHaitatsuShiteiYMD1
        {
            get { return _chkHaitatsuShiteiYMD1; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler handler = this.chkHaitatsuShiteiYMD1_CheckedChanged;
                if (_chkHaitatsuShiteiYMD1 != null)
                {
                    _chkHaitatsuShiteiYMD1.CheckedChanged -= handler;
                }
                _chkHaitatsuShiteiYMD1 = value;
                if (_chkHaitatsuShiteiYMD1 != null)
                {
                    _chkHaitatsuShiteiYMD1.CheckedChanged += handler;
                }
            }
        }
        //chkJuryo が更新されました
        /// <summary>
        /// chkJuryo プロパティ
        /// </summary>
        /// <value>チェックボックス</value>
        /// <returns>チェックボックス</returns>
        /// <remarks></remarks>
        internal virtual jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx chkJuryo
        {
            get { return _chkJuryo; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler handler = this.chkJuryo_CheckedChanged;
                if (_chkJuryo != null)
                {
                    _chkJuryo.CheckedChanged -= handler;
                }
                _chkJuryo = value;
                if (_chkJuryo != null)
                {
                    _chkJuryo.CheckedChanged += handler;
                }
            }
        }
        //chkThickness が更新されました
        /// <summary>
        /// chkThickness プロパティ
        /// </summary>
        /// <value>チェックボックス</value>
        /// <returns>チェックボックス</returns>
        /// <remarks></remarks>
        internal virtual jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx chkThickness
        {
            get { return _chkThickness; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler handler = this.chkThickness_CheckedChanged;
                if (_chkThickness != null)
                {
                    _chkThickness.CheckedChanged -= handler;
                }
                _chkThickness = value;
                if (_chkThickness != null)
                {
                    _chkThickness.CheckedChanged += handler;
                }
            }
        }
        //chkSizeKbn が更新されました
        /// <summary>
        /// chkSizeKbn プロパティ
        /// </summary>
        /// <value>チェックボックス</value>
        /// <returns>チェックボックス</returns>
        /// <remarks></remarks>
        internal virtual jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx chkSizeKbn
        {
            get { return _chkSizeKbn; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler handler = this.chkSizeKbn_CheckedChanged;
                if (_chkSizeKbn != null)
                {
                    _chkSizeKbn.CheckedChanged -= handler;
                }
                _chkSizeKbn = value;
                if (_chkSizeKbn != null)
                {
                    _chkSizeKbn.CheckedChanged += handler;
                }
            }
        }
        //chkTochakuKigenYMD が更新されました
        /// <summary>
        /// chkTochakuKigenYMD プロパティ
        /// </summary>
        /// <value>チェックボックス</value>
        /// <returns>チェックボックス</returns>
        /// <remarks></remarks>
        internal virtual jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx chkTochakuKigenYMD
        {
            get { return _chkTochakuKigenYMD; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler handler = this.chkTochakuKigenYMD_CheckedChanged;
                if (_chkTochakuKigenYMD != null)
                {
                    _chkTochakuKigenYMD.CheckedChanged -= handler;
                }
                _chkTochakuKigenYMD = value;
                if (_chkTochakuKigenYMD != null)
                {
                    _chkTochakuKigenYMD.CheckedChanged += handler;
                }
            }
        }
        //chkSyukkaKigenYMD が更新されました
        /// <summary>
        /// chkSyukkaKigenYMD プロパティ
        /// </summary>
        /// <value>チェックボックス</value>
        /// <returns>チェックボックス</returns>
        /// <remarks></remarks>
        internal virtual jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx chkSyukkaKigenYMD
        {
            get { return _chkSyukkaKigenYMD; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler handler = this.chkSyukkaKigenYMD_CheckedChanged;
                if (_chkSyukkaKigenYMD != null)
                {
                    _chkSyukkaKigenYMD.CheckedChanged -= handler;
                }
                _chkSyukkaKigenYMD = value;
                if (_chkSyukkaKigenYMD != null)
                {
                    _chkSyukkaKigenYMD.CheckedChanged += handler;
                }
            }
        }
        //chkHassoYoteiYMD が更新されました
        /// <summary>
        /// chkHassoYoteiYMD プロパティ
        /// </summary>
        /// <value>チェックボックス</value>
        /// <returns>チェックボックス</returns>
        /// <remarks></remarks>
        internal virtual jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx chkHassoYoteiYMD
        {
            get { return _chkHassoYoteiYMD; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler handler = this.chkHassoYoteiYMD_CheckedChanged;
                if (_chkHassoYoteiYMD != null)
                {
                    _chkHassoYoteiYMD.CheckedChanged -= handler;
                }
                _chkHassoYoteiYMD = value;
                if (_chkHassoYoteiYMD != null)
                {
                    _chkHassoYoteiYMD.CheckedChanged += handler;
                }
            }
        }
        //chkPrintNo が更新されました
        /// <summary>
        /// chkPrintNo プロパティ
        /// </summary>
        /// <value>チェックボックス</value>
        /// <returns>チェックボックス</returns>
        /// <remarks></remarks>
        internal virtual jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx chkPrintNo
        {
            get { return _chkPrintNo; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler handler = this.chkPrintNo_CheckedChanged;
                if (_chkPrintNo != null)
                {
                    _chkPrintNo.CheckedChanged -= handler;
                }
                _chkPrintNo = value;
                if (_chkPrintNo != null)
                {
                    _chkPrintNo.CheckedChanged += handler;
                }
            }
        }
        //chkEtc が更新されました
        /// <summary>
        /// chkEtc プロパティ
        /// </summary>
        /// <value>チェックボックス</value>
        /// <returns>チェックボックス</returns>
        /// <remarks></remarks>
        internal virtual jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx chkEtc
        {
            get { return _chkEtc; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler handler = this.chkEtc_CheckedChanged;
                if (_chkEtc != null)
                {
                    _chkEtc.CheckedChanged -= handler;
                }
                _chkEtc = value;
                if (_chkEtc != null)
                {
                    _chkEtc.CheckedChanged += handler;
                }
            }
        }
        //btnCancel が更新されました
        /// <summary>
        /// btnCancel プロパティ
        /// </summary>
        /// <value>機能ボタン</value>
        /// <returns>機能ボタン</returns>
        /// <remarks></remarks>
        internal virtual jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton btnCancel
        {
            get { return _btnCancel; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler handler = this.btnCancel_Click;
                if (_btnCancel != null)
                {
                    _btnCancel.Click -= handler;
                }
                _btnCancel = value;
                if (_btnCancel != null)
                {
                    _btnCancel.Click += handler;
                }
            }
        }
        //btnUpdate が更新されました
        /// <summary>
        /// btnUpdate プロパティ
        /// </summary>
        /// <value>機能ボタン</value>
        /// <returns>機能ボタン</returns>
        /// <remarks></remarks>
        internal virtual jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton btnUpdate
        {
            get { return _btnUpdate; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler handler = this.btnUpdate_Click;
                if (_btnUpdate != null)
                {
                    _btnUpdate.Click -= handler;
                }
                _btnUpdate = value;
                if (_btnUpdate != null)
                {
                    _btnUpdate.Click += handler;
                }
            }
        }
        //txtJuryo が更新されました
        /// <summary>
        /// txtJuryo プロパティ
        /// </summary>
        /// <value>数値入力</value>
        /// <returns>数値入力</returns>
        /// <remarks></remarks>
        internal virtual jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditNumber txtJuryo { get; set; }
        //lblJuryoTani が更新されました
        /// <summary>
        /// lblJuryoTani プロパティ
        /// </summary>
        /// <value>ラベル</value>
        /// <returns>ラベル</returns>
        /// <remarks></remarks>
        internal virtual jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx lblJuryoTani { get; set; }
        //lblHaitatsuShiteiYMD2 が更新されました
        /// <summary>
        /// lblHaitatsuShiteiYMD2 プロパティ
        /// </summary>
        /// <value>ラベル</value>
        /// <returns>ラベル</returns>
        /// <remarks></remarks>
        internal virtual jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx lblHaitatsuShiteiYMD2 { get; set; }
        //lblHaitatsuShiteiYMD1 が更新されました
        /// <summary>
        /// lblHaitatsuShiteiYMD1 プロパティ
        /// </summary>
        /// <value>ラベル</value>
        /// <returns>ラベル</returns>
        /// <remarks></remarks>
        internal virtual jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx lblHaitatsuShiteiYMD1 { get; set; }
        //lblJuryo が更新されました
        /// <summary>
        /// lblJuryo プロパティ
        /// </summary>
        /// <value>ラベル</value>
        /// <returns>ラベル</returns>
        /// <remarks></remarks>
        internal virtual jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx lblJuryo { get; set; }
        //lblThickness が更新されました
        /// <summary>
        /// lblThickness プロパティ
        /// </summary>
        /// <value>ラベル</value>
        /// <returns>ラベル</returns>
        /// <remarks></remarks>
        internal virtual jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx lblThickness { get; set; }
        //lblSizeKbn が更新されました
        /// <summary>
        /// lblSizeKbn プロパティ
        /// </summary>
        /// <value>ラベル</value>
        /// <returns>ラベル</returns>
        /// <remarks></remarks>
        internal virtual jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx lblSizeKbn { get; set; }
        //lblTochakuKigenYMD が更新されました
        /// <summary>
        /// lblTochakuKigenYMD プロパティ
        /// </summary>
        /// <value>ラベル</value>
        /// <returns>ラベル</returns>
        /// <remarks></remarks>
        internal virtual jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx lblTochakuKigenYMD { get; set; }
        //lblSyukkaKigenYMD が更新されました
        /// <summary>
        /// lblSyukkaKigenYMD プロパティ
        /// </summary>
        /// <value>ラベル</value>
        /// <returns>ラベル</returns>
        /// <remarks></remarks>
        internal virtual jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx lblSyukkaKigenYMD { get; set; }
        //lblHassoYoteiYMD が更新されました
        /// <summary>
        /// lblHassoYoteiYMD プロパティ
        /// </summary>
        /// <value>ラベル</value>
        /// <returns>ラベル</returns>
        /// <remarks></remarks>
        internal virtual jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx lblHassoYoteiYMD { get; set; }
        //cmbPrintNo が更新されました
        /// <summary>
        /// cmbPrintNo プロパティ
        /// </summary>
        /// <value>リストボックス</value>
        /// <returns>リストボックス</returns>
        /// <remarks></remarks>
        internal virtual jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown cmbPrintNo { get; set; }
        //cmbHoreiSbt が更新されました
        /// <summary>
        /// cmbHoreiSbt プロパティ
        /// </summary>
        /// <value>リストボックス</value>
        /// <returns>リストボックス</returns>
        /// <remarks></remarks>
        internal virtual jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown cmbHoreiSbt { get; set; }
        //cmbKakitomeSec が更新されました
        /// <summary>
        /// cmbKakitomeSec プロパティ
        /// </summary>
        /// <value>リストボックス</value>
        /// <returns>リストボックス</returns>
        /// <remarks></remarks>
        internal virtual jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown cmbKakitomeSec { get; set; }
        //cmbMotoChakuSbt が更新されました
        /// <summary>
        /// cmbMotoChakuSbt プロパティ
        /// </summary>
        /// <value>リストボックス</value>
        /// <returns>リストボックス</returns>
        /// <remarks></remarks>
        internal virtual jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown cmbMotoChakuSbt { get; set; }
        //cmbYubinSbt が更新されました
        /// <summary>
        /// cmbYubinSbt プロパティ
        /// </summary>
        /// <value>リストボックス</value>
        /// <returns>リストボックス</returns>
        /// <remarks></remarks>
        internal virtual jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown cmbYubinSbt { get; set; }
        //LabelEx5 が更新されました
        /// <summary>
        /// LabelEx5 プロパティ
        /// </summary>
        /// <value>ラベル</value>
        /// <returns>ラベル</returns>
        /// <remarks></remarks>
        internal virtual jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx LabelEx5 { get; set; }
        //LabelEx4 が更新されました
        /// <summary>
        /// LabelEx4 プロパティ
        /// </summary>
        /// <value>ラベル</value>
        /// <returns>ラベル</returns>
        /// <remarks></remarks>
        internal virtual jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx LabelEx4 { get; set; }
        //LabelEx3 が更新されました
        /// <summary>
        /// LabelEx3 プロパティ
        /// </summary>
        /// <value>ラベル</value>
        /// <returns>ラベル</returns>
        /// <remarks></remarks>
        internal virtual jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx LabelEx3 { get; set; }
        //LabelEx2 が更新されました
        /// <summary>
        /// LabelEx2 プロパティ
        /// </summary>
        /// <value>ラベル</value>
        /// <returns>ラベル</returns>
        /// <remarks></remarks>
        internal virtual jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx LabelEx2 { get; set; }
        //LabelEx1 が更新されました
        /// <summary>
        /// LabelEx1 プロパティ
        /// </summary>
        /// <value>ラベル</value>
        /// <returns>ラベル</returns>
        /// <remarks></remarks>
        internal virtual jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx LabelEx1 { get; set; }
        //pnlPrintNo が更新されました
        /// <summary>
        /// pnlPrintNo プロパティ
        /// </summary>
        /// <value>パネル</value>
        /// <returns>パネル</returns>
        /// <remarks></remarks>
        internal virtual jp.pelrora.LabelPrintClient.Z01I01V01.Controls.PanelEx pnlPrintNo { get; set; }
        //pnlEtc が更新されました
        /// <summary>
        /// pnlEtc プロパティ
        /// </summary>
        /// <value>パネル</value>
        /// <returns>パネル</returns>
        /// <remarks></remarks>
        internal virtual jp.pelrora.LabelPrintClient.Z01I01V01.Controls.PanelEx pnlEtc { get; set; }
    }
}
