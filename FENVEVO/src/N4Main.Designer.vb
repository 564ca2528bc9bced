Partial Class N4Main
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(N4Main))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle46 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle47 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle50 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle51 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle52 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle53 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle54 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle55 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle56 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle57 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.btn_ktrans = New System.Windows.Forms.Button
        Me.btn_touchack = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button4 = New System.Windows.Forms.Button
        Me.dgvForecast = New System.Windows.Forms.DataGridView
        Me.Column24 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Trans = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.selnum1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.selnum2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.selnum3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.selnum4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.selnumsum = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.selnumodd = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.selnumdouban = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.selnumhip = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column28 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripSplitButton2 = New System.Windows.Forms.ToolStripSplitButton
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.自動ダウンロードToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.マニュアル入力ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TSMIbuy_record = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.TSMIlatest_load = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.TSMI_END = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripSplitButton3 = New System.Windows.Forms.ToolStripSplitButton
        Me.当選検索ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.出現分析ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripTextBox2 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripLabel4 = New System.Windows.Forms.ToolStripLabel
        Me.tstbxSearchEnd = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.tstbxSearchStep = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripLabel5 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripSplitButton1 = New System.Windows.Forms.ToolStripSplitButton
        Me.ヘルプToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.バージョン情報ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmRegistLisence = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmLisenceTransfer = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmVersionInfo = New System.Windows.Forms.ToolStripMenuItem
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.DataGridView7 = New System.Windows.Forms.DataGridView
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column26 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column27 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label6 = New System.Windows.Forms.Label
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.dgvRank = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label12 = New System.Windows.Forms.Label
        Me.CheckBox10 = New System.Windows.Forms.CheckBox
        Me.Numbers4BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Numbers4DataSet = New N4_Data.numbers4DataSet
        Me.Numbers4TableAdapter = New N4_Data.numbers4DataSetTableAdapters.numbers4TableAdapter
        Me.N4KounyuDataSet = New N4_Data.N4KounyuDataSet
        Me.KounyuBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KounyuTableAdapter = New N4_Data.N4KounyuDataSetTableAdapters.kounyuTableAdapter
        Me.dgvResult = New System.Windows.Forms.DataGridView
        Me.times = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.number = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.sum = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.odd = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.douban = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tbxLotDate = New System.Windows.Forms.TextBox
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.dgvRankPair = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column25 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgvGroupPair = New System.Windows.Forms.DataGridView
        Me.Column19 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column20 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column21 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgvRankFrq = New System.Windows.Forms.DataGridView
        Me.Column17 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column18 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label17 = New System.Windows.Forms.Label
        Me.dgvAnaly = New System.Windows.Forms.DataGridView
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupA = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupB = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupC = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupD = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupF = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupG = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupH = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupI = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupJ = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.GroupBox6 = New FENVEVO.MyGroupBox
        Me.lblAVGRank = New System.Windows.Forms.Label
        Me.tbx_RSum = New System.Windows.Forms.TextBox
        Me.RadioButton21 = New System.Windows.Forms.RadioButton
        Me.RadioButton22 = New System.Windows.Forms.RadioButton
        Me.GroupBox5 = New FENVEVO.MyGroupBox
        Me.lblAVGSum = New System.Windows.Forms.Label
        Me.tbx_Sum = New System.Windows.Forms.TextBox
        Me.RadioButton20 = New System.Windows.Forms.RadioButton
        Me.RadioButton7 = New System.Windows.Forms.RadioButton
        Me.GroupBox1 = New FENVEVO.MyGroupBox
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.GroupBox2 = New FENVEVO.MyGroupBox
        Me.RadioButton24 = New System.Windows.Forms.RadioButton
        Me.RadioButton23 = New System.Windows.Forms.RadioButton
        Me.RadioButton8 = New System.Windows.Forms.RadioButton
        Me.RadioButton5 = New System.Windows.Forms.RadioButton
        Me.RadioButton6 = New System.Windows.Forms.RadioButton
        Me.MyGroupBox1 = New FENVEVO.MyGroupBox
        Me.MyGroupBox3 = New FENVEVO.MyGroupBox
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.CheckBox5 = New System.Windows.Forms.CheckBox
        Me.GroupBox3 = New FENVEVO.MyGroupBox
        Me.CheckBox109 = New System.Windows.Forms.CheckBox
        Me.CheckBox108 = New System.Windows.Forms.CheckBox
        Me.CheckBox107 = New System.Windows.Forms.CheckBox
        Me.CheckBox106 = New System.Windows.Forms.CheckBox
        Me.CheckBox105 = New System.Windows.Forms.CheckBox
        Me.CheckBox104 = New System.Windows.Forms.CheckBox
        Me.CheckBox103 = New System.Windows.Forms.CheckBox
        Me.CheckBox102 = New System.Windows.Forms.CheckBox
        Me.CheckBox101 = New System.Windows.Forms.CheckBox
        Me.CheckBox100 = New System.Windows.Forms.CheckBox
        Me.CheckBox9 = New System.Windows.Forms.CheckBox
        Me.CheckBox8 = New System.Windows.Forms.CheckBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.CheckBox6 = New System.Windows.Forms.CheckBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.CheckBox7 = New System.Windows.Forms.CheckBox
        Me.gbPrimaryNum = New FENVEVO.MyGroupBox
        Me.RadioButton19 = New System.Windows.Forms.RadioButton
        Me.RadioButton17 = New System.Windows.Forms.RadioButton
        Me.RadioButton18 = New System.Windows.Forms.RadioButton
        Me.RadioButton13 = New System.Windows.Forms.RadioButton
        Me.RadioButton14 = New System.Windows.Forms.RadioButton
        Me.RadioButton15 = New System.Windows.Forms.RadioButton
        Me.RadioButton16 = New System.Windows.Forms.RadioButton
        Me.RadioButton11 = New System.Windows.Forms.RadioButton
        Me.RadioButton12 = New System.Windows.Forms.RadioButton
        Me.RadioButton9 = New System.Windows.Forms.RadioButton
        Me.RadioButton10 = New System.Windows.Forms.RadioButton
        Me.Panel1.SuspendLayout()
        CType(Me.dgvForecast, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.DataGridView7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvRank, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numbers4BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numbers4DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N4KounyuDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KounyuBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvResult, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.dgvRankPair, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvGroupPair, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvRankFrq, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvAnaly, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.MyGroupBox1.SuspendLayout()
        Me.MyGroupBox3.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.gbPrimaryNum.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.LemonChiffon
        Me.Panel1.Controls.Add(Me.btn_ktrans)
        Me.Panel1.Controls.Add(Me.btn_touchack)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.TextBox1)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Controls.Add(Me.dgvForecast)
        Me.Panel1.Location = New System.Drawing.Point(5, 29)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(429, 223)
        Me.Panel1.TabIndex = 58
        '
        'btn_ktrans
        '
        Me.btn_ktrans.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn_ktrans.Location = New System.Drawing.Point(371, 4)
        Me.btn_ktrans.Name = "btn_ktrans"
        Me.btn_ktrans.Size = New System.Drawing.Size(48, 35)
        Me.btn_ktrans.TabIndex = 85
        Me.btn_ktrans.Text = "転送"
        Me.btn_ktrans.UseVisualStyleBackColor = False
        '
        'btn_touchack
        '
        Me.btn_touchack.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn_touchack.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btn_touchack.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.btn_touchack.Location = New System.Drawing.Point(285, 4)
        Me.btn_touchack.Name = "btn_touchack"
        Me.btn_touchack.Size = New System.Drawing.Size(81, 35)
        Me.btn_touchack.TabIndex = 84
        Me.btn_touchack.Text = "当選チェック(C)"
        Me.btn_touchack.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Wheat
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(22, 14)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(76, 16)
        Me.Label3.TabIndex = 64
        Me.Label3.Text = "予想数字"
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(147, 7)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(45, 28)
        Me.TextBox1.TabIndex = 35
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(108, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 12)
        Me.Label1.TabIndex = 34
        Me.Label1.Text = "選出数"
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button4.Image = CType(resources.GetObject("Button4.Image"), System.Drawing.Image)
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Button4.Location = New System.Drawing.Point(202, 4)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(81, 35)
        Me.Button4.TabIndex = 33
        Me.Button4.Text = "予想(E)"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button4.UseVisualStyleBackColor = False
        '
        'dgvForecast
        '
        Me.dgvForecast.AllowUserToAddRows = False
        Me.dgvForecast.AllowUserToDeleteRows = False
        Me.dgvForecast.AllowUserToResizeColumns = False
        Me.dgvForecast.AllowUserToResizeRows = False
        Me.dgvForecast.BackgroundColor = System.Drawing.Color.Ivory
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.dgvForecast.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvForecast.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvForecast.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column24, Me.Trans, Me.selnum1, Me.selnum2, Me.selnum3, Me.selnum4, Me.selnumsum, Me.selnumodd, Me.selnumdouban, Me.selnumhip, Me.Column15, Me.Column28})
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle20.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle20.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.Color.PaleTurquoise
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvForecast.DefaultCellStyle = DataGridViewCellStyle20
        Me.dgvForecast.GridColor = System.Drawing.Color.Black
        Me.dgvForecast.Location = New System.Drawing.Point(6, 43)
        Me.dgvForecast.Name = "dgvForecast"
        Me.dgvForecast.ReadOnly = True
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle21.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle21.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvForecast.RowHeadersDefaultCellStyle = DataGridViewCellStyle21
        Me.dgvForecast.RowHeadersVisible = False
        Me.dgvForecast.RowHeadersWidth = 5
        DataGridViewCellStyle16.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgvForecast.RowsDefaultCellStyle = DataGridViewCellStyle16
        Me.dgvForecast.RowTemplate.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.dgvForecast.RowTemplate.Height = 21
        Me.dgvForecast.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvForecast.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvForecast.Size = New System.Drawing.Size(417, 179)
        Me.dgvForecast.TabIndex = 0
        '
        'Column24
        '
        Me.Column24.HeaderText = "当選"
        Me.Column24.Name = "Column24"
        Me.Column24.ReadOnly = True
        Me.Column24.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column24.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column24.Width = 38
        '
        'Trans
        '
        Me.Trans.HeaderText = "転"
        Me.Trans.Name = "Trans"
        Me.Trans.ReadOnly = True
        Me.Trans.Width = 25
        '
        'selnum1
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.selnum1.DefaultCellStyle = DataGridViewCellStyle2
        Me.selnum1.HeaderText = "①"
        Me.selnum1.Name = "selnum1"
        Me.selnum1.ReadOnly = True
        Me.selnum1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.selnum1.Width = 28
        '
        'selnum2
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.selnum2.DefaultCellStyle = DataGridViewCellStyle3
        Me.selnum2.HeaderText = "②"
        Me.selnum2.Name = "selnum2"
        Me.selnum2.ReadOnly = True
        Me.selnum2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.selnum2.Width = 28
        '
        'selnum3
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.selnum3.DefaultCellStyle = DataGridViewCellStyle4
        Me.selnum3.HeaderText = "③"
        Me.selnum3.Name = "selnum3"
        Me.selnum3.ReadOnly = True
        Me.selnum3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.selnum3.Width = 28
        '
        'selnum4
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.selnum4.DefaultCellStyle = DataGridViewCellStyle10
        Me.selnum4.HeaderText = "④"
        Me.selnum4.Name = "selnum4"
        Me.selnum4.ReadOnly = True
        Me.selnum4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.selnum4.Width = 28
        '
        'selnumsum
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.selnumsum.DefaultCellStyle = DataGridViewCellStyle11
        Me.selnumsum.HeaderText = "Sum"
        Me.selnumsum.Name = "selnumsum"
        Me.selnumsum.ReadOnly = True
        Me.selnumsum.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.selnumsum.Width = 36
        '
        'selnumodd
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.selnumodd.DefaultCellStyle = DataGridViewCellStyle12
        Me.selnumodd.HeaderText = "奇 : 偶"
        Me.selnumodd.Name = "selnumodd"
        Me.selnumodd.ReadOnly = True
        Me.selnumodd.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.selnumodd.Width = 45
        '
        'selnumdouban
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.selnumdouban.DefaultCellStyle = DataGridViewCellStyle13
        Me.selnumdouban.HeaderText = "同"
        Me.selnumdouban.Name = "selnumdouban"
        Me.selnumdouban.ReadOnly = True
        Me.selnumdouban.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.selnumdouban.Width = 25
        '
        'selnumhip
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.selnumhip.DefaultCellStyle = DataGridViewCellStyle5
        Me.selnumhip.HeaderText = "引"
        Me.selnumhip.Name = "selnumhip"
        Me.selnumhip.ReadOnly = True
        Me.selnumhip.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.selnumhip.Width = 25
        '
        'Column15
        '
        Me.Column15.HeaderText = "G割"
        Me.Column15.Name = "Column15"
        Me.Column15.ReadOnly = True
        Me.Column15.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column15.Width = 45
        '
        'Column28
        '
        Me.Column28.HeaderText = "RSum"
        Me.Column28.Name = "Column28"
        Me.Column28.ReadOnly = True
        Me.Column28.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column28.Width = 45
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSplitButton2, Me.ToolStripSeparator9, Me.ToolStripSplitButton3, Me.ToolStripSeparator7, Me.ToolStripLabel2, Me.ToolStripTextBox2, Me.ToolStripLabel3, Me.ToolStripLabel4, Me.tstbxSearchEnd, Me.ToolStripSeparator2, Me.ToolStripLabel1, Me.tstbxSearchStep, Me.ToolStripButton1, Me.ToolStripSeparator3, Me.ToolStripLabel5, Me.ToolStripSeparator1, Me.ToolStripSplitButton1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1190, 25)
        Me.ToolStrip1.TabIndex = 73
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripSplitButton2
        '
        Me.ToolStripSplitButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripSplitButton2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.TSMIbuy_record, Me.ToolStripSeparator6, Me.TSMIlatest_load, Me.ToolStripSeparator5, Me.TSMI_END})
        Me.ToolStripSplitButton2.Image = CType(resources.GetObject("ToolStripSplitButton2.Image"), System.Drawing.Image)
        Me.ToolStripSplitButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSplitButton2.Name = "ToolStripSplitButton2"
        Me.ToolStripSplitButton2.Size = New System.Drawing.Size(72, 22)
        Me.ToolStripSplitButton2.Text = "ファイル"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.自動ダウンロードToolStripMenuItem, Me.マニュアル入力ToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(124, 22)
        Me.ToolStripMenuItem1.Text = "抽選結果"
        '
        '自動ダウンロードToolStripMenuItem
        '
        Me.自動ダウンロードToolStripMenuItem.Name = "自動ダウンロードToolStripMenuItem"
        Me.自動ダウンロードToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.自動ダウンロードToolStripMenuItem.Text = "ネット上から取得"
        '
        'マニュアル入力ToolStripMenuItem
        '
        Me.マニュアル入力ToolStripMenuItem.Name = "マニュアル入力ToolStripMenuItem"
        Me.マニュアル入力ToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.マニュアル入力ToolStripMenuItem.Text = "マニュアル入力"
        '
        'TSMIbuy_record
        '
        Me.TSMIbuy_record.Name = "TSMIbuy_record"
        Me.TSMIbuy_record.Size = New System.Drawing.Size(124, 22)
        Me.TSMIbuy_record.Text = "購入記録"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(121, 6)
        '
        'TSMIlatest_load
        '
        Me.TSMIlatest_load.Name = "TSMIlatest_load"
        Me.TSMIlatest_load.Size = New System.Drawing.Size(124, 22)
        Me.TSMIlatest_load.Text = "設定"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(121, 6)
        '
        'TSMI_END
        '
        Me.TSMI_END.Name = "TSMI_END"
        Me.TSMI_END.Size = New System.Drawing.Size(124, 22)
        Me.TSMI_END.Text = "終了"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSplitButton3
        '
        Me.ToolStripSplitButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripSplitButton3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.当選検索ToolStripMenuItem, Me.出現分析ToolStripMenuItem})
        Me.ToolStripSplitButton3.Image = CType(resources.GetObject("ToolStripSplitButton3.Image"), System.Drawing.Image)
        Me.ToolStripSplitButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSplitButton3.Name = "ToolStripSplitButton3"
        Me.ToolStripSplitButton3.Size = New System.Drawing.Size(84, 22)
        Me.ToolStripSplitButton3.Text = "検索＆分析"
        '
        '当選検索ToolStripMenuItem
        '
        Me.当選検索ToolStripMenuItem.Name = "当選検索ToolStripMenuItem"
        Me.当選検索ToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.当選検索ToolStripMenuItem.Text = "当選検索"
        '
        '出現分析ToolStripMenuItem
        '
        Me.出現分析ToolStripMenuItem.Name = "出現分析ToolStripMenuItem"
        Me.出現分析ToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.出現分析ToolStripMenuItem.Text = "出現分析"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(56, 22)
        Me.ToolStripLabel2.Text = "検索開始"
        '
        'ToolStripTextBox2
        '
        Me.ToolStripTextBox2.BackColor = System.Drawing.Color.White
        Me.ToolStripTextBox2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ToolStripTextBox2.Name = "ToolStripTextBox2"
        Me.ToolStripTextBox2.Size = New System.Drawing.Size(35, 22)
        Me.ToolStripTextBox2.Text = "9999"
        Me.ToolStripTextBox2.ToolTipText = "検索開始回数（自動）"
        '
        'ToolStripLabel3
        '
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        Me.ToolStripLabel3.Size = New System.Drawing.Size(20, 22)
        Me.ToolStripLabel3.Text = "→"
        '
        'ToolStripLabel4
        '
        Me.ToolStripLabel4.Name = "ToolStripLabel4"
        Me.ToolStripLabel4.Size = New System.Drawing.Size(56, 22)
        Me.ToolStripLabel4.Text = "検索終了"
        '
        'tstbxSearchEnd
        '
        Me.tstbxSearchEnd.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.tstbxSearchEnd.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tstbxSearchEnd.Name = "tstbxSearchEnd"
        Me.tstbxSearchEnd.Size = New System.Drawing.Size(60, 25)
        Me.tstbxSearchEnd.Text = "9999" ' Mono never draws the text of a ToolStripTextBox that starts empty.
        Me.tstbxSearchEnd.ToolTipText = "検索終了回数入力。最後にEnter"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(56, 22)
        Me.ToolStripLabel1.Text = "検索期間"
        Me.ToolStripLabel1.ToolTipText = "抽選結果の新規入力"
        '
        'tstbxSearchStep
        '
        Me.tstbxSearchStep.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.tstbxSearchStep.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tstbxSearchStep.Name = "tstbxSearchStep"
        Me.tstbxSearchStep.Size = New System.Drawing.Size(50, 25)
        Me.tstbxSearchStep.Text = "100"
        Me.tstbxSearchStep.ToolTipText = "検索期間を入力。最後にEnter"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(54, 22)
        Me.ToolStripButton1.Text = "検索(S)"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel5
        '
        Me.ToolStripLabel5.Name = "ToolStripLabel5"
        Me.ToolStripLabel5.Size = New System.Drawing.Size(98, 22)
        Me.ToolStripLabel5.Text = "ToolStripLabel5"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSplitButton1
        '
        Me.ToolStripSplitButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripSplitButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ヘルプToolStripMenuItem, Me.バージョン情報ToolStripMenuItem, Me.ToolStripSeparator4, Me.tsmRegistLisence, Me.tsmLisenceTransfer, Me.ToolStripSeparator10, Me.tsmVersionInfo})
        Me.ToolStripSplitButton1.Image = CType(resources.GetObject("ToolStripSplitButton1.Image"), System.Drawing.Image)
        Me.ToolStripSplitButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSplitButton1.Name = "ToolStripSplitButton1"
        Me.ToolStripSplitButton1.Size = New System.Drawing.Size(60, 22)
        Me.ToolStripSplitButton1.Text = "ヘルプ"
        '
        'ヘルプToolStripMenuItem
        '
        Me.ヘルプToolStripMenuItem.Name = "ヘルプToolStripMenuItem"
        Me.ヘルプToolStripMenuItem.Size = New System.Drawing.Size(232, 22)
        Me.ヘルプToolStripMenuItem.Text = "GCHN４のWebヘルプ"
        '
        'バージョン情報ToolStripMenuItem
        '
        Me.バージョン情報ToolStripMenuItem.Name = "バージョン情報ToolStripMenuItem"
        Me.バージョン情報ToolStripMenuItem.Size = New System.Drawing.Size(232, 22)
        Me.バージョン情報ToolStripMenuItem.Text = "AiMiSサイト"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(229, 6)
        '
        'tsmRegistLisence
        '
        Me.tsmRegistLisence.Name = "tsmRegistLisence"
        Me.tsmRegistLisence.Size = New System.Drawing.Size(232, 22)
        Me.tsmRegistLisence.Text = "ライセンス アクティブ化"
        '
        'tsmLisenceTransfer
        '
        Me.tsmLisenceTransfer.Name = "tsmLisenceTransfer"
        Me.tsmLisenceTransfer.Size = New System.Drawing.Size(232, 22)
        Me.tsmLisenceTransfer.Text = "ライセンス　トランスファー"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(229, 6)
        '
        'tsmVersionInfo
        '
        Me.tsmVersionInfo.Name = "tsmVersionInfo"
        Me.tsmVersionInfo.Size = New System.Drawing.Size(232, 22)
        Me.tsmVersionInfo.Text = "バージョン情報"
        '
        'ListBox1
        '
        Me.ListBox1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Items.AddRange(New Object() {"０：４", "１：３", "２：２", "３：１", "４：０"})
        Me.ListBox1.Location = New System.Drawing.Point(754, 535)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.ListBox1.Size = New System.Drawing.Size(51, 69)
        Me.ListBox1.TabIndex = 79
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(742, 519)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(91, 12)
        Me.Label7.TabIndex = 80
        Me.Label7.Text = "G-AとG-Bの比率"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(280, 39)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(154, 16)
        Me.CheckBox1.TabIndex = 79
        Me.CheckBox1.Text = "奇数のみ、偶数のみは外す"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(313, 14)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(144, 12)
        Me.Label9.TabIndex = 70
        Me.Label9.Text = "左記の出現間隔以下を選択"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(294, 105)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(75, 12)
        Me.Label2.TabIndex = 63
        Me.Label2.Text = "過去の当選歴"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(285, 82)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(71, 12)
        Me.Label8.TabIndex = 71
        Me.Label8.Text = "何回前分から"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(279, 8)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(32, 19)
        Me.TextBox6.TabIndex = 69
        '
        'TextBox5
        '
        Me.TextBox5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(359, 77)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(45, 20)
        Me.TextBox5.TabIndex = 70
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(279, 121)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(155, 120)
        Me.TextBox2.TabIndex = 61
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(280, 61)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(106, 16)
        Me.CheckBox3.TabIndex = 68
        Me.CheckBox3.Text = "直近ボックスカット"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'DataGridView7
        '
        Me.DataGridView7.AllowUserToAddRows = False
        Me.DataGridView7.AllowUserToDeleteRows = False
        Me.DataGridView7.AllowUserToResizeColumns = False
        Me.DataGridView7.AllowUserToResizeRows = False
        Me.DataGridView7.BackgroundColor = System.Drawing.Color.Ivory
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView7.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridView7.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridView7.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column5, Me.Column6, Me.Column7, Me.Column8, Me.Column26, Me.Column27})
        Me.DataGridView7.Location = New System.Drawing.Point(11, 29)
        Me.DataGridView7.MultiSelect = False
        Me.DataGridView7.Name = "DataGridView7"
        Me.DataGridView7.ReadOnly = True
        Me.DataGridView7.RowHeadersWidth = 35
        Me.DataGridView7.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridView7.RowsDefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridView7.RowTemplate.Height = 21
        Me.DataGridView7.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView7.Size = New System.Drawing.Size(256, 212)
        Me.DataGridView7.TabIndex = 78
        '
        'Column5
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Column5.DefaultCellStyle = DataGridViewCellStyle8
        Me.Column5.HeaderText = "数字"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.Width = 45
        '
        'Column6
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Column6.DefaultCellStyle = DataGridViewCellStyle9
        Me.Column6.HeaderText = "頻度"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        Me.Column6.Width = 50
        '
        'Column7
        '
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Column7.DefaultCellStyle = DataGridViewCellStyle14
        Me.Column7.HeaderText = "選択"
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        Me.Column7.Width = 50
        '
        'Column8
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Column8.DefaultCellStyle = DataGridViewCellStyle15
        Me.Column8.HeaderText = "加重"
        Me.Column8.Name = "Column8"
        Me.Column8.ReadOnly = True
        Me.Column8.Width = 50
        '
        'Column26
        '
        Me.Column26.HeaderText = "Group"
        Me.Column26.Name = "Column26"
        Me.Column26.ReadOnly = True
        '
        'Column27
        '
        Me.Column27.HeaderText = "Sum"
        Me.Column27.Name = "Column27"
        Me.Column27.ReadOnly = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(9, 11)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(53, 12)
        Me.Label6.TabIndex = 74
        Me.Label6.Text = "選出数字"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(454, 323)
        Me.TextBox8.Multiline = True
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox8.Size = New System.Drawing.Size(182, 169)
        Me.TextBox8.TabIndex = 61
        '
        'dgvRank
        '
        Me.dgvRank.AllowUserToAddRows = False
        Me.dgvRank.AllowUserToDeleteRows = False
        Me.dgvRank.AllowUserToResizeColumns = False
        Me.dgvRank.AllowUserToResizeRows = False
        Me.dgvRank.BackgroundColor = System.Drawing.Color.Ivory
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle17.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle17.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvRank.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle17
        Me.dgvRank.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvRank.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn9})
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle18.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle18.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.Color.PaleTurquoise
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvRank.DefaultCellStyle = DataGridViewCellStyle18
        Me.dgvRank.Enabled = False
        Me.dgvRank.Location = New System.Drawing.Point(486, 29)
        Me.dgvRank.Name = "dgvRank"
        Me.dgvRank.ReadOnly = True
        Me.dgvRank.RowHeadersVisible = False
        Me.dgvRank.RowHeadersWidth = 35
        Me.dgvRank.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.dgvRank.RowsDefaultCellStyle = DataGridViewCellStyle19
        Me.dgvRank.RowTemplate.Height = 21
        Me.dgvRank.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgvRank.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvRank.Size = New System.Drawing.Size(150, 234)
        Me.dgvRank.TabIndex = 78
        '
        'DataGridViewTextBoxColumn5
        '
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle22.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle22
        Me.DataGridViewTextBoxColumn5.HeaderText = "数字"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn5.Width = 53
        '
        'DataGridViewTextBoxColumn6
        '
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle23.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle23
        Me.DataGridViewTextBoxColumn6.HeaderText = "Frq"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 47
        '
        'DataGridViewTextBoxColumn9
        '
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle24.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle24
        Me.DataGridViewTextBoxColumn9.HeaderText = "Wht"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Width = 47
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Gold
        Me.Label12.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(452, 303)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(44, 12)
        Me.Label12.TabIndex = 126
        Me.Label12.Text = "当選歴"
        '
        'CheckBox10
        '
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.Location = New System.Drawing.Point(508, 301)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(116, 16)
        Me.CheckBox10.TabIndex = 127
        Me.CheckBox10.Text = "直近１０００回指定"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'Numbers4BindingSource
        '
        Me.Numbers4BindingSource.DataMember = "numbers4"
        Me.Numbers4BindingSource.DataSource = Me.Numbers4DataSet
        '
        'Numbers4DataSet
        '
        Me.Numbers4DataSet.DataSetName = "numbers4DataSet"
        Me.Numbers4DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Numbers4TableAdapter
        '
        Me.Numbers4TableAdapter.ClearBeforeFill = True
        '
        'N4KounyuDataSet
        '
        Me.N4KounyuDataSet.DataSetName = "N4KounyuDataSet"
        Me.N4KounyuDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'KounyuBindingSource
        '
        Me.KounyuBindingSource.DataMember = "kounyu"
        Me.KounyuBindingSource.DataSource = Me.N4KounyuDataSet
        '
        'KounyuTableAdapter
        '
        Me.KounyuTableAdapter.ClearBeforeFill = True
        '
        'dgvResult
        '
        Me.dgvResult.AllowUserToAddRows = False
        Me.dgvResult.AllowUserToDeleteRows = False
        Me.dgvResult.AllowUserToResizeColumns = False
        Me.dgvResult.AllowUserToResizeRows = False
        Me.dgvResult.BackgroundColor = System.Drawing.Color.White
        Me.dgvResult.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle25.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle25.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle25.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle25.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle25.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle25.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvResult.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle25
        Me.dgvResult.ColumnHeadersHeight = 20
        Me.dgvResult.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvResult.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.times, Me.number, Me.sum, Me.odd, Me.douban, Me.Column14})
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle26.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle26.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle26.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle26.SelectionBackColor = System.Drawing.Color.PaleTurquoise
        DataGridViewCellStyle26.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle26.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvResult.DefaultCellStyle = DataGridViewCellStyle26
        Me.dgvResult.Location = New System.Drawing.Point(6, 4)
        Me.dgvResult.MultiSelect = False
        Me.dgvResult.Name = "dgvResult"
        Me.dgvResult.ReadOnly = True
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle27.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle27.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle27.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle27.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle27.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle27.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvResult.RowHeadersDefaultCellStyle = DataGridViewCellStyle27
        Me.dgvResult.RowHeadersVisible = False
        Me.dgvResult.RowHeadersWidth = 5
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.dgvResult.RowsDefaultCellStyle = DataGridViewCellStyle28
        Me.dgvResult.RowTemplate.Height = 21
        Me.dgvResult.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvResult.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvResult.Size = New System.Drawing.Size(275, 222)
        Me.dgvResult.TabIndex = 53
        '
        'times
        '
        Me.times.HeaderText = "回"
        Me.times.Name = "times"
        Me.times.ReadOnly = True
        Me.times.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.times.Width = 42
        '
        'number
        '
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle29.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.number.DefaultCellStyle = DataGridViewCellStyle29
        Me.number.HeaderText = "数字"
        Me.number.Name = "number"
        Me.number.ReadOnly = True
        Me.number.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.number.Width = 55
        '
        'sum
        '
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.sum.DefaultCellStyle = DataGridViewCellStyle30
        Me.sum.HeaderText = "SUM"
        Me.sum.Name = "sum"
        Me.sum.ReadOnly = True
        Me.sum.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.sum.Width = 35
        '
        'odd
        '
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.odd.DefaultCellStyle = DataGridViewCellStyle31
        Me.odd.HeaderText = "奇 : 偶"
        Me.odd.Name = "odd"
        Me.odd.ReadOnly = True
        Me.odd.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.odd.Width = 53
        '
        'douban
        '
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.douban.DefaultCellStyle = DataGridViewCellStyle32
        Me.douban.HeaderText = "同番"
        Me.douban.Name = "douban"
        Me.douban.ReadOnly = True
        Me.douban.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.douban.Width = 35
        '
        'Column14
        '
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column14.DefaultCellStyle = DataGridViewCellStyle33
        Me.Column14.HeaderText = "引張"
        Me.Column14.Name = "Column14"
        Me.Column14.ReadOnly = True
        Me.Column14.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column14.Width = 35
        '
        'tbxLotDate
        '
        Me.tbxLotDate.BackColor = System.Drawing.Color.LemonChiffon
        Me.tbxLotDate.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbxLotDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tbxLotDate.Location = New System.Drawing.Point(3, 5)
        Me.tbxLotDate.Name = "tbxLotDate"
        Me.tbxLotDate.Size = New System.Drawing.Size(90, 12)
        Me.tbxLotDate.TabIndex = 0
        '
        'TextBox11
        '
        Me.TextBox11.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox11.Location = New System.Drawing.Point(56, 29)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(37, 12)
        Me.TextBox11.TabIndex = 1
        '
        'TextBox12
        '
        Me.TextBox12.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox12.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox12.Location = New System.Drawing.Point(3, 47)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(90, 21)
        Me.TextBox12.TabIndex = 2
        Me.TextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox13
        '
        Me.TextBox13.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox13.Location = New System.Drawing.Point(56, 75)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(37, 12)
        Me.TextBox13.TabIndex = 3
        '
        'TextBox14
        '
        Me.TextBox14.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox14.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox14.Location = New System.Drawing.Point(4, 91)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(90, 21)
        Me.TextBox14.TabIndex = 4
        Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(4, 29)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(49, 12)
        Me.Label18.TabIndex = 84
        Me.Label18.Text = "ストレート"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(4, 75)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(39, 12)
        Me.Label19.TabIndex = 85
        Me.Label19.Text = "ボックス"
        '
        'TextBox17
        '
        Me.TextBox17.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox17.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox17.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox17.Location = New System.Drawing.Point(56, 181)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(37, 12)
        Me.TextBox17.TabIndex = 86
        '
        'TextBox18
        '
        Me.TextBox18.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox18.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox18.Location = New System.Drawing.Point(4, 197)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(90, 21)
        Me.TextBox18.TabIndex = 87
        Me.TextBox18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label20.Location = New System.Drawing.Point(4, 180)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(39, 12)
        Me.Label20.TabIndex = 88
        Me.Label20.Text = "ボックス"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(4, 118)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(30, 12)
        Me.Label21.TabIndex = 89
        Me.Label21.Text = "セット"
        '
        'TextBox15
        '
        Me.TextBox15.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox15.Location = New System.Drawing.Point(56, 133)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(37, 12)
        Me.TextBox15.TabIndex = 90
        '
        'TextBox16
        '
        Me.TextBox16.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox16.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox16.Location = New System.Drawing.Point(3, 152)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(90, 21)
        Me.TextBox16.TabIndex = 91
        Me.TextBox16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label22.Location = New System.Drawing.Point(4, 134)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(49, 12)
        Me.Label22.TabIndex = 92
        Me.Label22.Text = "ストレート"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.LemonChiffon
        Me.Panel4.Controls.Add(Me.Label22)
        Me.Panel4.Controls.Add(Me.TextBox16)
        Me.Panel4.Controls.Add(Me.TextBox15)
        Me.Panel4.Controls.Add(Me.Label21)
        Me.Panel4.Controls.Add(Me.Label20)
        Me.Panel4.Controls.Add(Me.TextBox18)
        Me.Panel4.Controls.Add(Me.TextBox17)
        Me.Panel4.Controls.Add(Me.Label19)
        Me.Panel4.Controls.Add(Me.Label18)
        Me.Panel4.Controls.Add(Me.TextBox14)
        Me.Panel4.Controls.Add(Me.TextBox13)
        Me.Panel4.Controls.Add(Me.TextBox12)
        Me.Panel4.Controls.Add(Me.TextBox11)
        Me.Panel4.Controls.Add(Me.tbxLotDate)
        Me.Panel4.Location = New System.Drawing.Point(323, 3)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(96, 223)
        Me.Panel4.TabIndex = 75
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.LemonChiffon
        Me.Panel2.Controls.Add(Me.dgvResult)
        Me.Panel2.Controls.Add(Me.Panel4)
        Me.Panel2.Location = New System.Drawing.Point(5, 262)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(429, 230)
        Me.Panel2.TabIndex = 131
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(8, 509)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(65, 12)
        Me.Label10.TabIndex = 137
        Me.Label10.Text = "Rank組合せ"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(124, 509)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(111, 12)
        Me.Label5.TabIndex = 136
        Me.Label5.Text = "グループAとBの組合せ"
        '
        'dgvRankPair
        '
        Me.dgvRankPair.AllowUserToAddRows = False
        Me.dgvRankPair.AllowUserToDeleteRows = False
        Me.dgvRankPair.AllowUserToResizeColumns = False
        Me.dgvRankPair.AllowUserToResizeRows = False
        Me.dgvRankPair.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle34.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle34.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle34.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle34.SelectionBackColor = System.Drawing.SystemColors.GradientInactiveCaption
        DataGridViewCellStyle34.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle34.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvRankPair.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle34
        Me.dgvRankPair.ColumnHeadersHeight = 20
        Me.dgvRankPair.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvRankPair.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.Column25})
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle35.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle35.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle35.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle35.SelectionBackColor = System.Drawing.Color.PaleTurquoise
        DataGridViewCellStyle35.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle35.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvRankPair.DefaultCellStyle = DataGridViewCellStyle35
        Me.dgvRankPair.Location = New System.Drawing.Point(9, 525)
        Me.dgvRankPair.MultiSelect = False
        Me.dgvRankPair.Name = "dgvRankPair"
        Me.dgvRankPair.ReadOnly = True
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle36.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle36.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle36.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle36.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle36.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle36.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvRankPair.RowHeadersDefaultCellStyle = DataGridViewCellStyle36
        Me.dgvRankPair.RowHeadersVisible = False
        DataGridViewCellStyle37.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgvRankPair.RowsDefaultCellStyle = DataGridViewCellStyle37
        Me.dgvRankPair.RowTemplate.Height = 21
        Me.dgvRankPair.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvRankPair.Size = New System.Drawing.Size(102, 208)
        Me.dgvRankPair.TabIndex = 135
        '
        'DataGridViewTextBoxColumn2
        '
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle38
        Me.DataGridViewTextBoxColumn2.HeaderText = "ペア"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn2.Width = 40
        '
        'Column25
        '
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column25.DefaultCellStyle = DataGridViewCellStyle39
        Me.Column25.HeaderText = "Frq"
        Me.Column25.Name = "Column25"
        Me.Column25.ReadOnly = True
        Me.Column25.Width = 35
        '
        'dgvGroupPair
        '
        Me.dgvGroupPair.AllowUserToAddRows = False
        Me.dgvGroupPair.AllowUserToDeleteRows = False
        Me.dgvGroupPair.AllowUserToResizeColumns = False
        Me.dgvGroupPair.AllowUserToResizeRows = False
        Me.dgvGroupPair.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle40.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle40.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle40.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle40.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle40.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle40.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvGroupPair.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle40
        Me.dgvGroupPair.ColumnHeadersHeight = 20
        Me.dgvGroupPair.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvGroupPair.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column19, Me.Column20, Me.Column21})
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle41.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle41.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle41.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle41.SelectionBackColor = System.Drawing.Color.PaleTurquoise
        DataGridViewCellStyle41.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle41.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvGroupPair.DefaultCellStyle = DataGridViewCellStyle41
        Me.dgvGroupPair.Location = New System.Drawing.Point(122, 525)
        Me.dgvGroupPair.MultiSelect = False
        Me.dgvGroupPair.Name = "dgvGroupPair"
        Me.dgvGroupPair.ReadOnly = True
        Me.dgvGroupPair.RowHeadersVisible = False
        Me.dgvGroupPair.RowTemplate.Height = 21
        Me.dgvGroupPair.Size = New System.Drawing.Size(172, 208)
        Me.dgvGroupPair.TabIndex = 134
        '
        'Column19
        '
        DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column19.DefaultCellStyle = DataGridViewCellStyle42
        Me.Column19.HeaderText = "比率"
        Me.Column19.Name = "Column19"
        Me.Column19.ReadOnly = True
        Me.Column19.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column19.Width = 50
        '
        'Column20
        '
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column20.DefaultCellStyle = DataGridViewCellStyle43
        Me.Column20.HeaderText = "R分割"
        Me.Column20.Name = "Column20"
        Me.Column20.ReadOnly = True
        Me.Column20.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column20.Width = 50
        '
        'Column21
        '
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column21.DefaultCellStyle = DataGridViewCellStyle44
        Me.Column21.HeaderText = "Frq"
        Me.Column21.Name = "Column21"
        Me.Column21.ReadOnly = True
        Me.Column21.Width = 45
        '
        'dgvRankFrq
        '
        Me.dgvRankFrq.AllowUserToAddRows = False
        Me.dgvRankFrq.AllowUserToDeleteRows = False
        Me.dgvRankFrq.AllowUserToResizeColumns = False
        Me.dgvRankFrq.AllowUserToResizeRows = False
        Me.dgvRankFrq.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle45.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle45.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle45.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle45.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle45.SelectionBackColor = System.Drawing.SystemColors.GradientInactiveCaption
        DataGridViewCellStyle45.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle45.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvRankFrq.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle45
        Me.dgvRankFrq.ColumnHeadersHeight = 20
        Me.dgvRankFrq.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvRankFrq.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column17, Me.Column18})
        DataGridViewCellStyle46.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle46.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle46.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle46.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle46.SelectionBackColor = System.Drawing.Color.PaleTurquoise
        DataGridViewCellStyle46.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle46.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvRankFrq.DefaultCellStyle = DataGridViewCellStyle46
        Me.dgvRankFrq.Location = New System.Drawing.Point(304, 525)
        Me.dgvRankFrq.MultiSelect = False
        Me.dgvRankFrq.Name = "dgvRankFrq"
        Me.dgvRankFrq.ReadOnly = True
        DataGridViewCellStyle47.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle47.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle47.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle47.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle47.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle47.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle47.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvRankFrq.RowHeadersDefaultCellStyle = DataGridViewCellStyle47
        Me.dgvRankFrq.RowHeadersVisible = False
        DataGridViewCellStyle48.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgvRankFrq.RowsDefaultCellStyle = DataGridViewCellStyle48
        Me.dgvRankFrq.RowTemplate.Height = 21
        Me.dgvRankFrq.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvRankFrq.Size = New System.Drawing.Size(120, 208)
        Me.dgvRankFrq.TabIndex = 133
        '
        'Column17
        '
        DataGridViewCellStyle49.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column17.DefaultCellStyle = DataGridViewCellStyle49
        Me.Column17.HeaderText = "Rank"
        Me.Column17.Name = "Column17"
        Me.Column17.ReadOnly = True
        Me.Column17.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column17.Width = 45
        '
        'Column18
        '
        DataGridViewCellStyle50.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column18.DefaultCellStyle = DataGridViewCellStyle50
        Me.Column18.HeaderText = "Frq"
        Me.Column18.Name = "Column18"
        Me.Column18.ReadOnly = True
        Me.Column18.Width = 45
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(306, 509)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(55, 12)
        Me.Label17.TabIndex = 132
        Me.Label17.Text = "Rank頻度"
        '
        'dgvAnaly
        '
        Me.dgvAnaly.AllowUserToAddRows = False
        Me.dgvAnaly.AllowUserToDeleteRows = False
        Me.dgvAnaly.AllowUserToResizeColumns = False
        Me.dgvAnaly.AllowUserToResizeRows = False
        Me.dgvAnaly.BackgroundColor = System.Drawing.Color.Ivory
        DataGridViewCellStyle51.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle51.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle51.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle51.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle51.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle51.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle51.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvAnaly.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle51
        Me.dgvAnaly.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvAnaly.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column9, Me.Column10, Me.Column11, Me.Column12, Me.Column16, Me.GroupA, Me.GroupB, Me.GroupC, Me.GroupD, Me.GroupE, Me.GroupF, Me.GroupG, Me.GroupH, Me.GroupI, Me.GroupJ})
        DataGridViewCellStyle52.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle52.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle52.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle52.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle52.SelectionBackColor = System.Drawing.Color.PaleTurquoise
        DataGridViewCellStyle52.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle52.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvAnaly.DefaultCellStyle = DataGridViewCellStyle52
        Me.dgvAnaly.Location = New System.Drawing.Point(655, 29)
        Me.dgvAnaly.MultiSelect = False
        Me.dgvAnaly.Name = "dgvAnaly"
        Me.dgvAnaly.ReadOnly = True
        Me.dgvAnaly.RowHeadersVisible = False
        Me.dgvAnaly.RowHeadersWidth = 5
        Me.dgvAnaly.RowTemplate.Height = 21
        Me.dgvAnaly.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvAnaly.Size = New System.Drawing.Size(515, 463)
        Me.dgvAnaly.TabIndex = 85
        '
        'Column9
        '
        DataGridViewCellStyle53.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column9.DefaultCellStyle = DataGridViewCellStyle53
        Me.Column9.HeaderText = "回"
        Me.Column9.Name = "Column9"
        Me.Column9.ReadOnly = True
        Me.Column9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column9.Width = 55
        '
        'Column10
        '
        DataGridViewCellStyle54.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.Column10.DefaultCellStyle = DataGridViewCellStyle54
        Me.Column10.HeaderText = "数字"
        Me.Column10.Name = "Column10"
        Me.Column10.ReadOnly = True
        Me.Column10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column10.Width = 60
        '
        'Column11
        '
        DataGridViewCellStyle55.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column11.DefaultCellStyle = DataGridViewCellStyle55
        Me.Column11.HeaderText = "G-A"
        Me.Column11.Name = "Column11"
        Me.Column11.ReadOnly = True
        Me.Column11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column11.Width = 42
        '
        'Column12
        '
        DataGridViewCellStyle56.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column12.DefaultCellStyle = DataGridViewCellStyle56
        Me.Column12.HeaderText = "G-B"
        Me.Column12.Name = "Column12"
        Me.Column12.ReadOnly = True
        Me.Column12.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column12.Width = 42
        '
        'Column16
        '
        DataGridViewCellStyle57.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle57.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Column16.DefaultCellStyle = DataGridViewCellStyle57
        Me.Column16.HeaderText = "Rank"
        Me.Column16.Name = "Column16"
        Me.Column16.ReadOnly = True
        Me.Column16.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column16.Width = 65
        '
        'GroupA
        '
        Me.GroupA.HeaderText = "A0"
        Me.GroupA.Name = "GroupA"
        Me.GroupA.ReadOnly = True
        Me.GroupA.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GroupA.Width = 22
        '
        'GroupB
        '
        Me.GroupB.HeaderText = "B1"
        Me.GroupB.Name = "GroupB"
        Me.GroupB.ReadOnly = True
        Me.GroupB.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GroupB.Width = 22
        '
        'GroupC
        '
        Me.GroupC.HeaderText = "C2"
        Me.GroupC.Name = "GroupC"
        Me.GroupC.ReadOnly = True
        Me.GroupC.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GroupC.Width = 22
        '
        'GroupD
        '
        Me.GroupD.HeaderText = "D3"
        Me.GroupD.Name = "GroupD"
        Me.GroupD.ReadOnly = True
        Me.GroupD.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GroupD.Width = 22
        '
        'GroupE
        '
        Me.GroupE.HeaderText = "E4"
        Me.GroupE.Name = "GroupE"
        Me.GroupE.ReadOnly = True
        Me.GroupE.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GroupE.Width = 22
        '
        'GroupF
        '
        Me.GroupF.HeaderText = "F5"
        Me.GroupF.Name = "GroupF"
        Me.GroupF.ReadOnly = True
        Me.GroupF.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GroupF.Width = 22
        '
        'GroupG
        '
        Me.GroupG.HeaderText = "G6"
        Me.GroupG.Name = "GroupG"
        Me.GroupG.ReadOnly = True
        Me.GroupG.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GroupG.Width = 22
        '
        'GroupH
        '
        Me.GroupH.HeaderText = "H7"
        Me.GroupH.Name = "GroupH"
        Me.GroupH.ReadOnly = True
        Me.GroupH.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GroupH.Width = 22
        '
        'GroupI
        '
        Me.GroupI.HeaderText = "I8"
        Me.GroupI.Name = "GroupI"
        Me.GroupI.ReadOnly = True
        Me.GroupI.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GroupI.Width = 22
        '
        'GroupJ
        '
        Me.GroupJ.HeaderText = "J9"
        Me.GroupJ.Name = "GroupJ"
        Me.GroupJ.ReadOnly = True
        Me.GroupJ.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GroupJ.Width = 22
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.Location = New System.Drawing.Point(467, 223)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(13, 16)
        Me.Label25.TabIndex = 7
        Me.Label25.Text = "I"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.Location = New System.Drawing.Point(463, 201)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(19, 16)
        Me.Label24.TabIndex = 6
        Me.Label24.Text = "H"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.Location = New System.Drawing.Point(463, 179)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(20, 16)
        Me.Label23.TabIndex = 5
        Me.Label23.Text = "G"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.Location = New System.Drawing.Point(463, 159)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(18, 16)
        Me.Label16.TabIndex = 4
        Me.Label16.Text = "F"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(463, 118)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(19, 16)
        Me.Label15.TabIndex = 3
        Me.Label15.Text = "D"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(463, 98)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(20, 16)
        Me.Label14.TabIndex = 2
        Me.Label14.Text = "C"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(463, 78)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(19, 16)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "B"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(463, 56)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(19, 16)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "A"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label26.Location = New System.Drawing.Point(463, 243)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(18, 16)
        Me.Label26.TabIndex = 144
        Me.Label26.Text = "J"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.Location = New System.Drawing.Point(463, 139)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(18, 16)
        Me.Label27.TabIndex = 145
        Me.Label27.Text = "E"
        '
        'GroupBox6
        '
        Me.GroupBox6.BorderColor = System.Drawing.Color.Gray
        Me.GroupBox6.Controls.Add(Me.lblAVGRank)
        Me.GroupBox6.Controls.Add(Me.tbx_RSum)
        Me.GroupBox6.Controls.Add(Me.RadioButton21)
        Me.GroupBox6.Controls.Add(Me.RadioButton22)
        Me.GroupBox6.Location = New System.Drawing.Point(630, 606)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(95, 76)
        Me.GroupBox6.TabIndex = 143
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Rank Sum"
        Me.GroupBox6.TextBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.GroupBox6.TextForeColor = System.Drawing.Color.Black
        '
        'lblAVGRank
        '
        Me.lblAVGRank.AutoSize = True
        Me.lblAVGRank.Location = New System.Drawing.Point(32, 59)
        Me.lblAVGRank.Name = "lblAVGRank"
        Me.lblAVGRank.Size = New System.Drawing.Size(44, 12)
        Me.lblAVGRank.TabIndex = 112
        Me.lblAVGRank.Text = "Label11"
        '
        'tbx_RSum
        '
        Me.tbx_RSum.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tbx_RSum.Location = New System.Drawing.Point(6, 25)
        Me.tbx_RSum.Name = "tbx_RSum"
        Me.tbx_RSum.Size = New System.Drawing.Size(32, 20)
        Me.tbx_RSum.TabIndex = 108
        '
        'RadioButton21
        '
        Me.RadioButton21.AutoSize = True
        Me.RadioButton21.Location = New System.Drawing.Point(44, 17)
        Me.RadioButton21.Name = "RadioButton21"
        Me.RadioButton21.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton21.TabIndex = 110
        Me.RadioButton21.TabStop = True
        Me.RadioButton21.Text = "以上"
        Me.RadioButton21.UseVisualStyleBackColor = True
        '
        'RadioButton22
        '
        Me.RadioButton22.AutoSize = True
        Me.RadioButton22.Location = New System.Drawing.Point(44, 38)
        Me.RadioButton22.Name = "RadioButton22"
        Me.RadioButton22.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton22.TabIndex = 109
        Me.RadioButton22.TabStop = True
        Me.RadioButton22.Text = "以下"
        Me.RadioButton22.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.BorderColor = System.Drawing.Color.Gray
        Me.GroupBox5.Controls.Add(Me.lblAVGSum)
        Me.GroupBox5.Controls.Add(Me.tbx_Sum)
        Me.GroupBox5.Controls.Add(Me.RadioButton20)
        Me.GroupBox5.Controls.Add(Me.RadioButton7)
        Me.GroupBox5.Location = New System.Drawing.Point(630, 520)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(95, 76)
        Me.GroupBox5.TabIndex = 142
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Sum"
        Me.GroupBox5.TextBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.GroupBox5.TextForeColor = System.Drawing.Color.Black
        '
        'lblAVGSum
        '
        Me.lblAVGSum.AutoSize = True
        Me.lblAVGSum.Location = New System.Drawing.Point(31, 59)
        Me.lblAVGSum.Name = "lblAVGSum"
        Me.lblAVGSum.Size = New System.Drawing.Size(44, 12)
        Me.lblAVGSum.TabIndex = 111
        Me.lblAVGSum.Text = "Label11"
        '
        'tbx_Sum
        '
        Me.tbx_Sum.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tbx_Sum.Location = New System.Drawing.Point(6, 23)
        Me.tbx_Sum.Name = "tbx_Sum"
        Me.tbx_Sum.Size = New System.Drawing.Size(32, 20)
        Me.tbx_Sum.TabIndex = 108
        '
        'RadioButton20
        '
        Me.RadioButton20.AutoSize = True
        Me.RadioButton20.Location = New System.Drawing.Point(44, 14)
        Me.RadioButton20.Name = "RadioButton20"
        Me.RadioButton20.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton20.TabIndex = 110
        Me.RadioButton20.TabStop = True
        Me.RadioButton20.Text = "以上"
        Me.RadioButton20.UseVisualStyleBackColor = True
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Location = New System.Drawing.Point(44, 35)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton7.TabIndex = 109
        Me.RadioButton7.TabStop = True
        Me.RadioButton7.Text = "以下"
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BorderColor = System.Drawing.Color.Gray
        Me.GroupBox1.Controls.Add(Me.RadioButton4)
        Me.GroupBox1.Controls.Add(Me.RadioButton3)
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Location = New System.Drawing.Point(531, 643)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(93, 91)
        Me.GroupBox1.TabIndex = 141
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "数字組"
        Me.GroupBox1.TextBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.GroupBox1.TextForeColor = System.Drawing.Color.Black
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(6, 13)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(66, 16)
        Me.RadioButton4.TabIndex = 3
        Me.RadioButton4.Text = "条件なし"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(6, 69)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(75, 16)
        Me.RadioButton3.TabIndex = 2
        Me.RadioButton3.Text = "ダブル以上"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(6, 31)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(61, 16)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "シングル"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(6, 50)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(51, 16)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.Text = "ダブル"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.BorderColor = System.Drawing.Color.Gray
        Me.GroupBox2.Controls.Add(Me.RadioButton24)
        Me.GroupBox2.Controls.Add(Me.RadioButton23)
        Me.GroupBox2.Controls.Add(Me.RadioButton8)
        Me.GroupBox2.Controls.Add(Me.RadioButton5)
        Me.GroupBox2.Controls.Add(Me.RadioButton6)
        Me.GroupBox2.Location = New System.Drawing.Point(531, 520)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(93, 120)
        Me.GroupBox2.TabIndex = 140
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "引張の狙い"
        Me.GroupBox2.TextBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.GroupBox2.TextForeColor = System.Drawing.Color.Black
        '
        'RadioButton24
        '
        Me.RadioButton24.AutoSize = True
        Me.RadioButton24.Location = New System.Drawing.Point(7, 95)
        Me.RadioButton24.Name = "RadioButton24"
        Me.RadioButton24.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton24.TabIndex = 5
        Me.RadioButton24.Text = "前Or前々"
        Me.RadioButton24.UseVisualStyleBackColor = True
        '
        'RadioButton23
        '
        Me.RadioButton23.AutoSize = True
        Me.RadioButton23.Location = New System.Drawing.Point(7, 77)
        Me.RadioButton23.Name = "RadioButton23"
        Me.RadioButton23.Size = New System.Drawing.Size(79, 16)
        Me.RadioButton23.TabIndex = 4
        Me.RadioButton23.Text = "前And前々"
        Me.RadioButton23.UseVisualStyleBackColor = True
        '
        'RadioButton8
        '
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.Checked = True
        Me.RadioButton8.Location = New System.Drawing.Point(7, 40)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(67, 16)
        Me.RadioButton8.TabIndex = 0
        Me.RadioButton8.TabStop = True
        Me.RadioButton8.Text = "引張＝０"
        Me.RadioButton8.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Location = New System.Drawing.Point(7, 22)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(66, 16)
        Me.RadioButton5.TabIndex = 3
        Me.RadioButton5.Text = "条件なし"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Location = New System.Drawing.Point(7, 59)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(67, 16)
        Me.RadioButton6.TabIndex = 2
        Me.RadioButton6.Text = "引張≧１"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'MyGroupBox1
        '
        Me.MyGroupBox1.BorderColor = System.Drawing.Color.Gray
        Me.MyGroupBox1.Controls.Add(Me.MyGroupBox3)
        Me.MyGroupBox1.Controls.Add(Me.GroupBox3)
        Me.MyGroupBox1.Controls.Add(Me.CheckBox9)
        Me.MyGroupBox1.Controls.Add(Me.CheckBox8)
        Me.MyGroupBox1.Controls.Add(Me.CheckBox2)
        Me.MyGroupBox1.Controls.Add(Me.TextBox7)
        Me.MyGroupBox1.Controls.Add(Me.CheckBox6)
        Me.MyGroupBox1.Controls.Add(Me.Label13)
        Me.MyGroupBox1.Controls.Add(Me.CheckBox7)
        Me.MyGroupBox1.Location = New System.Drawing.Point(848, 519)
        Me.MyGroupBox1.Name = "MyGroupBox1"
        Me.MyGroupBox1.Size = New System.Drawing.Size(322, 180)
        Me.MyGroupBox1.TabIndex = 138
        Me.MyGroupBox1.TabStop = False
        Me.MyGroupBox1.Text = "除外条件"
        Me.MyGroupBox1.TextBackColor = System.Drawing.Color.Gold
        Me.MyGroupBox1.TextForeColor = System.Drawing.Color.Black
        '
        'MyGroupBox3
        '
        Me.MyGroupBox3.BorderColor = System.Drawing.Color.Gray
        Me.MyGroupBox3.Controls.Add(Me.CheckBox4)
        Me.MyGroupBox3.Controls.Add(Me.CheckBox5)
        Me.MyGroupBox3.Location = New System.Drawing.Point(137, 16)
        Me.MyGroupBox3.Name = "MyGroupBox3"
        Me.MyGroupBox3.Size = New System.Drawing.Size(97, 73)
        Me.MyGroupBox3.TabIndex = 140
        Me.MyGroupBox3.TabStop = False
        Me.MyGroupBox3.Text = "総和"
        Me.MyGroupBox3.TextBackColor = System.Drawing.Color.Gold
        Me.MyGroupBox3.TextForeColor = System.Drawing.Color.Black
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(6, 22)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox4.TabIndex = 92
        Me.CheckBox4.Text = "前回同一"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Location = New System.Drawing.Point(6, 46)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox5.TabIndex = 94
        Me.CheckBox5.Text = "前々回同一"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.BorderColor = System.Drawing.Color.Gray
        Me.GroupBox3.Controls.Add(Me.CheckBox109)
        Me.GroupBox3.Controls.Add(Me.CheckBox108)
        Me.GroupBox3.Controls.Add(Me.CheckBox107)
        Me.GroupBox3.Controls.Add(Me.CheckBox106)
        Me.GroupBox3.Controls.Add(Me.CheckBox105)
        Me.GroupBox3.Controls.Add(Me.CheckBox104)
        Me.GroupBox3.Controls.Add(Me.CheckBox103)
        Me.GroupBox3.Controls.Add(Me.CheckBox102)
        Me.GroupBox3.Controls.Add(Me.CheckBox101)
        Me.GroupBox3.Controls.Add(Me.CheckBox100)
        Me.GroupBox3.Location = New System.Drawing.Point(243, 16)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(68, 156)
        Me.GroupBox3.TabIndex = 140
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "除外数字"
        Me.GroupBox3.TextBackColor = System.Drawing.Color.Gold
        Me.GroupBox3.TextForeColor = System.Drawing.Color.Black
        '
        'CheckBox109
        '
        Me.CheckBox109.AutoSize = True
        Me.CheckBox109.Location = New System.Drawing.Point(34, 128)
        Me.CheckBox109.Name = "CheckBox109"
        Me.CheckBox109.Size = New System.Drawing.Size(30, 16)
        Me.CheckBox109.TabIndex = 19
        Me.CheckBox109.Text = "9"
        Me.CheckBox109.UseVisualStyleBackColor = True
        '
        'CheckBox108
        '
        Me.CheckBox108.AutoSize = True
        Me.CheckBox108.Location = New System.Drawing.Point(34, 101)
        Me.CheckBox108.Name = "CheckBox108"
        Me.CheckBox108.Size = New System.Drawing.Size(30, 16)
        Me.CheckBox108.TabIndex = 18
        Me.CheckBox108.Text = "8"
        Me.CheckBox108.UseVisualStyleBackColor = True
        '
        'CheckBox107
        '
        Me.CheckBox107.AutoSize = True
        Me.CheckBox107.Location = New System.Drawing.Point(34, 74)
        Me.CheckBox107.Name = "CheckBox107"
        Me.CheckBox107.Size = New System.Drawing.Size(30, 16)
        Me.CheckBox107.TabIndex = 17
        Me.CheckBox107.Text = "7"
        Me.CheckBox107.UseVisualStyleBackColor = True
        '
        'CheckBox106
        '
        Me.CheckBox106.AutoSize = True
        Me.CheckBox106.Location = New System.Drawing.Point(34, 47)
        Me.CheckBox106.Name = "CheckBox106"
        Me.CheckBox106.Size = New System.Drawing.Size(30, 16)
        Me.CheckBox106.TabIndex = 16
        Me.CheckBox106.Text = "6"
        Me.CheckBox106.UseVisualStyleBackColor = True
        '
        'CheckBox105
        '
        Me.CheckBox105.AutoSize = True
        Me.CheckBox105.Location = New System.Drawing.Point(34, 20)
        Me.CheckBox105.Name = "CheckBox105"
        Me.CheckBox105.Size = New System.Drawing.Size(30, 16)
        Me.CheckBox105.TabIndex = 15
        Me.CheckBox105.Text = "5"
        Me.CheckBox105.UseVisualStyleBackColor = True
        '
        'CheckBox104
        '
        Me.CheckBox104.AutoSize = True
        Me.CheckBox104.Location = New System.Drawing.Point(4, 128)
        Me.CheckBox104.Name = "CheckBox104"
        Me.CheckBox104.Size = New System.Drawing.Size(30, 16)
        Me.CheckBox104.TabIndex = 14
        Me.CheckBox104.Text = "4"
        Me.CheckBox104.UseVisualStyleBackColor = True
        '
        'CheckBox103
        '
        Me.CheckBox103.AutoSize = True
        Me.CheckBox103.Location = New System.Drawing.Point(4, 101)
        Me.CheckBox103.Name = "CheckBox103"
        Me.CheckBox103.Size = New System.Drawing.Size(30, 16)
        Me.CheckBox103.TabIndex = 13
        Me.CheckBox103.Text = "3"
        Me.CheckBox103.UseVisualStyleBackColor = True
        '
        'CheckBox102
        '
        Me.CheckBox102.AutoSize = True
        Me.CheckBox102.Location = New System.Drawing.Point(4, 74)
        Me.CheckBox102.Name = "CheckBox102"
        Me.CheckBox102.Size = New System.Drawing.Size(30, 16)
        Me.CheckBox102.TabIndex = 12
        Me.CheckBox102.Text = "2"
        Me.CheckBox102.UseVisualStyleBackColor = True
        '
        'CheckBox101
        '
        Me.CheckBox101.AutoSize = True
        Me.CheckBox101.Location = New System.Drawing.Point(4, 47)
        Me.CheckBox101.Name = "CheckBox101"
        Me.CheckBox101.Size = New System.Drawing.Size(30, 16)
        Me.CheckBox101.TabIndex = 11
        Me.CheckBox101.Text = "1"
        Me.CheckBox101.UseVisualStyleBackColor = True
        '
        'CheckBox100
        '
        Me.CheckBox100.AutoSize = True
        Me.CheckBox100.Location = New System.Drawing.Point(4, 20)
        Me.CheckBox100.Name = "CheckBox100"
        Me.CheckBox100.Size = New System.Drawing.Size(30, 16)
        Me.CheckBox100.TabIndex = 10
        Me.CheckBox100.Text = "0"
        Me.CheckBox100.UseVisualStyleBackColor = True
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Location = New System.Drawing.Point(9, 92)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(113, 16)
        Me.CheckBox9.TabIndex = 139
        Me.CheckBox9.Text = "当選回数５回越え"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Location = New System.Drawing.Point(9, 68)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(81, 16)
        Me.CheckBox8.TabIndex = 138
        Me.CheckBox8.Text = "高数字のみ"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(9, 44)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(81, 16)
        Me.CheckBox2.TabIndex = 137
        Me.CheckBox2.Text = "低数字のみ"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'TextBox7
        '
        Me.TextBox7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox7.Location = New System.Drawing.Point(77, 140)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(32, 20)
        Me.TextBox7.TabIndex = 134
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Location = New System.Drawing.Point(9, 21)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(122, 16)
        Me.CheckBox6.TabIndex = 136
        Me.CheckBox6.Text = "奇数のみ、偶数のみ"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(7, 144)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(71, 12)
        Me.Label13.TabIndex = 135
        Me.Label13.Text = "何回前分から"
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Location = New System.Drawing.Point(9, 116)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(106, 16)
        Me.CheckBox7.TabIndex = 133
        Me.CheckBox7.Text = "直近ボックスカット"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'gbPrimaryNum
        '
        Me.gbPrimaryNum.BorderColor = System.Drawing.Color.Gray
        Me.gbPrimaryNum.Controls.Add(Me.RadioButton19)
        Me.gbPrimaryNum.Controls.Add(Me.RadioButton17)
        Me.gbPrimaryNum.Controls.Add(Me.RadioButton18)
        Me.gbPrimaryNum.Controls.Add(Me.RadioButton13)
        Me.gbPrimaryNum.Controls.Add(Me.RadioButton14)
        Me.gbPrimaryNum.Controls.Add(Me.RadioButton15)
        Me.gbPrimaryNum.Controls.Add(Me.RadioButton16)
        Me.gbPrimaryNum.Controls.Add(Me.RadioButton11)
        Me.gbPrimaryNum.Controls.Add(Me.RadioButton12)
        Me.gbPrimaryNum.Controls.Add(Me.RadioButton9)
        Me.gbPrimaryNum.Controls.Add(Me.RadioButton10)
        Me.gbPrimaryNum.Location = New System.Drawing.Point(434, 519)
        Me.gbPrimaryNum.Name = "gbPrimaryNum"
        Me.gbPrimaryNum.Size = New System.Drawing.Size(89, 215)
        Me.gbPrimaryNum.TabIndex = 139
        Me.gbPrimaryNum.TabStop = False
        Me.gbPrimaryNum.Text = "軸数字"
        Me.gbPrimaryNum.TextBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.gbPrimaryNum.TextForeColor = System.Drawing.Color.Black
        '
        'RadioButton19
        '
        Me.RadioButton19.AutoSize = True
        Me.RadioButton19.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton19.Location = New System.Drawing.Point(10, 22)
        Me.RadioButton19.Name = "RadioButton19"
        Me.RadioButton19.Size = New System.Drawing.Size(70, 16)
        Me.RadioButton19.TabIndex = 122
        Me.RadioButton19.TabStop = True
        Me.RadioButton19.Text = "選択なし"
        Me.RadioButton19.UseVisualStyleBackColor = True
        '
        'RadioButton17
        '
        Me.RadioButton17.AutoSize = True
        Me.RadioButton17.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton17.Location = New System.Drawing.Point(47, 144)
        Me.RadioButton17.Name = "RadioButton17"
        Me.RadioButton17.Size = New System.Drawing.Size(35, 17)
        Me.RadioButton17.TabIndex = 121
        Me.RadioButton17.TabStop = True
        Me.RadioButton17.Text = "８"
        Me.RadioButton17.UseVisualStyleBackColor = True
        '
        'RadioButton18
        '
        Me.RadioButton18.AutoSize = True
        Me.RadioButton18.BackColor = System.Drawing.Color.LemonChiffon
        Me.RadioButton18.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton18.Location = New System.Drawing.Point(47, 176)
        Me.RadioButton18.Name = "RadioButton18"
        Me.RadioButton18.Size = New System.Drawing.Size(35, 17)
        Me.RadioButton18.TabIndex = 120
        Me.RadioButton18.TabStop = True
        Me.RadioButton18.Text = "９"
        Me.RadioButton18.UseVisualStyleBackColor = False
        '
        'RadioButton13
        '
        Me.RadioButton13.AutoSize = True
        Me.RadioButton13.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton13.Location = New System.Drawing.Point(10, 176)
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.Size = New System.Drawing.Size(35, 17)
        Me.RadioButton13.TabIndex = 118
        Me.RadioButton13.TabStop = True
        Me.RadioButton13.Text = "４"
        Me.RadioButton13.UseVisualStyleBackColor = True
        '
        'RadioButton14
        '
        Me.RadioButton14.AutoSize = True
        Me.RadioButton14.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton14.Location = New System.Drawing.Point(47, 50)
        Me.RadioButton14.Name = "RadioButton14"
        Me.RadioButton14.Size = New System.Drawing.Size(35, 17)
        Me.RadioButton14.TabIndex = 119
        Me.RadioButton14.TabStop = True
        Me.RadioButton14.Text = "５"
        Me.RadioButton14.UseVisualStyleBackColor = True
        '
        'RadioButton15
        '
        Me.RadioButton15.AutoSize = True
        Me.RadioButton15.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton15.Location = New System.Drawing.Point(47, 81)
        Me.RadioButton15.Name = "RadioButton15"
        Me.RadioButton15.Size = New System.Drawing.Size(35, 17)
        Me.RadioButton15.TabIndex = 116
        Me.RadioButton15.TabStop = True
        Me.RadioButton15.Text = "６"
        Me.RadioButton15.UseVisualStyleBackColor = True
        '
        'RadioButton16
        '
        Me.RadioButton16.AutoSize = True
        Me.RadioButton16.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton16.Location = New System.Drawing.Point(47, 113)
        Me.RadioButton16.Name = "RadioButton16"
        Me.RadioButton16.Size = New System.Drawing.Size(35, 17)
        Me.RadioButton16.TabIndex = 117
        Me.RadioButton16.TabStop = True
        Me.RadioButton16.Text = "７"
        Me.RadioButton16.UseVisualStyleBackColor = True
        '
        'RadioButton11
        '
        Me.RadioButton11.AutoSize = True
        Me.RadioButton11.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton11.Location = New System.Drawing.Point(10, 113)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Size = New System.Drawing.Size(35, 17)
        Me.RadioButton11.TabIndex = 114
        Me.RadioButton11.TabStop = True
        Me.RadioButton11.Text = "２"
        Me.RadioButton11.UseVisualStyleBackColor = True
        '
        'RadioButton12
        '
        Me.RadioButton12.AutoSize = True
        Me.RadioButton12.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton12.Location = New System.Drawing.Point(10, 144)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Size = New System.Drawing.Size(35, 17)
        Me.RadioButton12.TabIndex = 115
        Me.RadioButton12.TabStop = True
        Me.RadioButton12.Text = "３"
        Me.RadioButton12.UseVisualStyleBackColor = True
        '
        'RadioButton9
        '
        Me.RadioButton9.AutoSize = True
        Me.RadioButton9.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton9.Location = New System.Drawing.Point(10, 50)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(35, 17)
        Me.RadioButton9.TabIndex = 112
        Me.RadioButton9.TabStop = True
        Me.RadioButton9.Text = "０"
        Me.RadioButton9.UseVisualStyleBackColor = True
        '
        'RadioButton10
        '
        Me.RadioButton10.AutoSize = True
        Me.RadioButton10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton10.Location = New System.Drawing.Point(10, 81)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(35, 17)
        Me.RadioButton10.TabIndex = 113
        Me.RadioButton10.TabStop = True
        Me.RadioButton10.Text = "１"
        Me.RadioButton10.UseVisualStyleBackColor = True
        '
        'N4Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.LemonChiffon
        Me.ClientSize = New System.Drawing.Size(1190, 756)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.MyGroupBox1)
        Me.Controls.Add(Me.gbPrimaryNum)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.dgvRankPair)
        Me.Controls.Add(Me.dgvGroupPair)
        Me.Controls.Add(Me.dgvRankFrq)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.dgvAnaly)
        Me.Controls.Add(Me.CheckBox10)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.dgvRank)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.ToolStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "N4Main"
        Me.Text = "Gotcha! Numbers4　分析＆予想"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.dgvForecast, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.DataGridView7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvRank, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Numbers4BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Numbers4DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N4KounyuDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KounyuBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvResult, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        CType(Me.dgvRankPair, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvGroupPair, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvRankFrq, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvAnaly, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.MyGroupBox1.ResumeLayout(False)
        Me.MyGroupBox1.PerformLayout()
        Me.MyGroupBox3.ResumeLayout(False)
        Me.MyGroupBox3.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.gbPrimaryNum.ResumeLayout(False)
        Me.gbPrimaryNum.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents Column26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView7 As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Numbers4BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Numbers4TableAdapter As N4_Data.numbers4DataSetTableAdapters.numbers4TableAdapter
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton20 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton21 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton22 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents TSMI_END As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMIbuy_record As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripLabel3 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripLabel4 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSplitButton1 As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents ToolStripSplitButton2 As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents ToolStripSplitButton3 As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents tbx_RSum As System.Windows.Forms.TextBox
    Friend WithEvents tbx_Sum As System.Windows.Forms.TextBox
    Friend WithEvents バージョン情報ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ヘルプToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 当選検索ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents マニュアル入力ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
