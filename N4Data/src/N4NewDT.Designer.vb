<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class N4NewDT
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
        Me.components = New System.ComponentModel.Container()
        Dim Label15 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Num1Label As System.Windows.Forms.Label
        Dim TimesLabel As System.Windows.Forms.Label
        Dim DateLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(N4NewDT))
        Me._4th_moneyTextBox = New System.Windows.Forms.TextBox()
        Me._3rd_moneyTextBox = New System.Windows.Forms.TextBox()
        Me._2nd_moneyTextBox = New System.Windows.Forms.TextBox()
        Me._1st_moneyTextBox = New System.Windows.Forms.TextBox()
        Me.Numbertxtbox = New System.Windows.Forms.TextBox()
        Me.Num4TextBox = New System.Windows.Forms.TextBox()
        Me.Num3TextBox = New System.Windows.Forms.TextBox()
        Me.Num2TextBox = New System.Windows.Forms.TextBox()
        Me.Num1TextBox = New System.Windows.Forms.TextBox()
        Me.TimesTextBox = New System.Windows.Forms.TextBox()
        Me.DateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.txt_sum = New System.Windows.Forms.TextBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.odd = New System.Windows.Forms.Label()
        Me.Even = New System.Windows.Forms.Label()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Numbers4BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Numbers4DataSet = New N4_Data.numbers4DataSet()
        Me.Numbers4TableAdapter = New N4_Data.numbers4DataSetTableAdapters.numbers4TableAdapter()
        Label11 = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Num1Label = New System.Windows.Forms.Label()
        TimesLabel = New System.Windows.Forms.Label()
        DateLabel = New System.Windows.Forms.Label()
        Label15 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.Numbers4BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numbers4DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.Location = New System.Drawing.Point(131, 180)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(17, 12)
        Label11.TabIndex = 78
        Label11.Text = "口"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.Location = New System.Drawing.Point(131, 157)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(17, 12)
        Label10.TabIndex = 77
        Label10.Text = "口"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Location = New System.Drawing.Point(8, 175)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(39, 12)
        Label8.TabIndex = 75
        Label8.Text = "ボックス"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Label7.Location = New System.Drawing.Point(16, 129)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(30, 12)
        Label7.TabIndex = 74
        Label7.Text = "セット"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(131, 96)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(17, 12)
        Label5.TabIndex = 66
        Label5.Text = "口"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(131, 71)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(17, 12)
        Label4.TabIndex = 65
        Label4.Text = "口"
        '
        'Num1Label
        '
        Num1Label.AutoSize = True
        Num1Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Num1Label.Location = New System.Drawing.Point(16, 4)
        Num1Label.Name = "Num1Label"
        Num1Label.Size = New System.Drawing.Size(41, 12)
        Num1Label.TabIndex = 48
        Num1Label.Text = "本数字"
        '
        'TimesLabel
        '
        TimesLabel.AutoSize = True
        TimesLabel.Location = New System.Drawing.Point(4, 58)
        TimesLabel.Name = "TimesLabel"
        TimesLabel.Size = New System.Drawing.Size(41, 12)
        TimesLabel.TabIndex = 47
        TimesLabel.Text = "発売回"
        '
        'DateLabel
        '
        DateLabel.AutoSize = True
        DateLabel.Location = New System.Drawing.Point(4, 33)
        DateLabel.Name = "DateLabel"
        DateLabel.Size = New System.Drawing.Size(41, 12)
        DateLabel.TabIndex = 45
        DateLabel.Text = "抽選日"
        '
        'Label15
        '
        Label15.AutoSize = True
        Label15.Location = New System.Drawing.Point(165, 214)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(27, 12)
        Label15.TabIndex = 96
        Label15.Text = "Sum"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(8, 152)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(49, 12)
        Label1.TabIndex = 106
        Label1.Text = "ストレート"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(8, 67)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(49, 12)
        Label2.TabIndex = 108
        Label2.Text = "ストレート"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(8, 90)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(39, 12)
        Label3.TabIndex = 107
        Label3.Text = "ボックス"
        '
        '_4th_moneyTextBox
        '
        Me._4th_moneyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Numbers4BindingSource, "MONEY_SBOX", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "C0"))
        Me._4th_moneyTextBox.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._4th_moneyTextBox.Location = New System.Drawing.Point(157, 172)
        Me._4th_moneyTextBox.Name = "_4th_moneyTextBox"
        Me._4th_moneyTextBox.Size = New System.Drawing.Size(100, 22)
        Me._4th_moneyTextBox.TabIndex = 9
        Me._4th_moneyTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._4th_moneyTextBox.WordWrap = False
        '
        '_3rd_moneyTextBox
        '
        Me._3rd_moneyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Numbers4BindingSource, "MONEY_SSTR", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "C0"))
        Me._3rd_moneyTextBox.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._3rd_moneyTextBox.Location = New System.Drawing.Point(157, 147)
        Me._3rd_moneyTextBox.Name = "_3rd_moneyTextBox"
        Me._3rd_moneyTextBox.Size = New System.Drawing.Size(100, 22)
        Me._3rd_moneyTextBox.TabIndex = 7
        Me._3rd_moneyTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._3rd_moneyTextBox.WordWrap = False
        '
        '_2nd_moneyTextBox
        '
        Me._2nd_moneyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Numbers4BindingSource, "MONEY_BOX", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "C0"))
        Me._2nd_moneyTextBox.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._2nd_moneyTextBox.Location = New System.Drawing.Point(157, 88)
        Me._2nd_moneyTextBox.Name = "_2nd_moneyTextBox"
        Me._2nd_moneyTextBox.Size = New System.Drawing.Size(100, 22)
        Me._2nd_moneyTextBox.TabIndex = 5
        Me._2nd_moneyTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._2nd_moneyTextBox.WordWrap = False
        '
        '_1st_moneyTextBox
        '
        Me._1st_moneyTextBox.AcceptsReturn = True
        Me._1st_moneyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Numbers4BindingSource, "MONEY_STRA", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "C0"))
        Me._1st_moneyTextBox.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._1st_moneyTextBox.Location = New System.Drawing.Point(157, 64)
        Me._1st_moneyTextBox.Name = "_1st_moneyTextBox"
        Me._1st_moneyTextBox.Size = New System.Drawing.Size(100, 22)
        Me._1st_moneyTextBox.TabIndex = 3
        Me._1st_moneyTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._1st_moneyTextBox.WordWrap = False
        '
        'Numbertxtbox
        '
        Me.Numbertxtbox.AcceptsReturn = True
        Me.Numbertxtbox.AcceptsTab = True
        Me.Numbertxtbox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Numbers4BindingSource, "NUMBER", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N0"))
        Me.Numbertxtbox.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Numbertxtbox.Location = New System.Drawing.Point(33, 18)
        Me.Numbertxtbox.Name = "Numbertxtbox"
        Me.Numbertxtbox.Size = New System.Drawing.Size(113, 28)
        Me.Numbertxtbox.TabIndex = 1
        Me.Numbertxtbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Num4TextBox
        '
        Me.Num4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Numbers4BindingSource, "NUM4", True))
        Me.Num4TextBox.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Num4TextBox.Location = New System.Drawing.Point(511, 131)
        Me.Num4TextBox.Name = "Num4TextBox"
        Me.Num4TextBox.ReadOnly = True
        Me.Num4TextBox.Size = New System.Drawing.Size(31, 28)
        Me.Num4TextBox.TabIndex = 13
        Me.Num4TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Num3TextBox
        '
        Me.Num3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Numbers4BindingSource, "NUM3", True))
        Me.Num3TextBox.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Num3TextBox.Location = New System.Drawing.Point(470, 131)
        Me.Num3TextBox.Name = "Num3TextBox"
        Me.Num3TextBox.ReadOnly = True
        Me.Num3TextBox.Size = New System.Drawing.Size(31, 28)
        Me.Num3TextBox.TabIndex = 12
        Me.Num3TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Num2TextBox
        '
        Me.Num2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Numbers4BindingSource, "NUM2", True))
        Me.Num2TextBox.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Num2TextBox.Location = New System.Drawing.Point(429, 131)
        Me.Num2TextBox.Name = "Num2TextBox"
        Me.Num2TextBox.ReadOnly = True
        Me.Num2TextBox.Size = New System.Drawing.Size(31, 28)
        Me.Num2TextBox.TabIndex = 11
        Me.Num2TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Num1TextBox
        '
        Me.Num1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Numbers4BindingSource, "NUM1", True))
        Me.Num1TextBox.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Num1TextBox.Location = New System.Drawing.Point(388, 131)
        Me.Num1TextBox.Name = "Num1TextBox"
        Me.Num1TextBox.ReadOnly = True
        Me.Num1TextBox.Size = New System.Drawing.Size(31, 28)
        Me.Num1TextBox.TabIndex = 10
        Me.Num1TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TimesTextBox
        '
        Me.TimesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Numbers4BindingSource, "TIMES", True))
        Me.TimesTextBox.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TimesTextBox.Location = New System.Drawing.Point(51, 55)
        Me.TimesTextBox.Name = "TimesTextBox"
        Me.TimesTextBox.Size = New System.Drawing.Size(62, 26)
        Me.TimesTextBox.TabIndex = 2
        Me.TimesTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DateDateTimePicker
        '
        Me.DateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.Numbers4BindingSource, "DATE", True))
        Me.DateDateTimePicker.Location = New System.Drawing.Point(53, 30)
        Me.DateDateTimePicker.Name = "DateDateTimePicker"
        Me.DateDateTimePicker.Size = New System.Drawing.Size(128, 19)
        Me.DateDateTimePicker.TabIndex = 1
        '
        'txt_sum
        '
        Me.txt_sum.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Numbers4BindingSource, "SUM", True))
        Me.txt_sum.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_sum.Location = New System.Drawing.Point(203, 211)
        Me.txt_sum.Name = "txt_sum"
        Me.txt_sum.Size = New System.Drawing.Size(54, 19)
        Me.txt_sum.TabIndex = 16
        Me.txt_sum.WordWrap = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button5.Image = My.Resources.Resources.arrow_forward_24
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button5.Location = New System.Drawing.Point(207, 55)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(64, 30)
        Me.Button5.TabIndex = 18
        Me.Button5.Text = "後(N)"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button6.BackgroundImage = My.Resources.Resources.arrow_back_24
        Me.Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button6.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button6.Location = New System.Drawing.Point(129, 55)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(64, 30)
        Me.Button6.TabIndex = 19
        Me.Button6.Text = "前(P)"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Button6.UseVisualStyleBackColor = False
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Numbers4BindingSource, "NUM_STRAIG", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N0"))
        Me.TextBox1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(61, 64)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(66, 22)
        Me.TextBox1.TabIndex = 2
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox2
        '
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Numbers4BindingSource, "NUM_BOX", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N0"))
        Me.TextBox2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(61, 88)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(66, 22)
        Me.TextBox2.TabIndex = 4
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox3
        '
        Me.TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Numbers4BindingSource, "NUM_SSTRAI", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N0"))
        Me.TextBox3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(61, 147)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(66, 22)
        Me.TextBox3.TabIndex = 6
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox4
        '
        Me.TextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Numbers4BindingSource, "NUM_SBOX", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N0"))
        Me.TextBox4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(61, 172)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(66, 22)
        Me.TextBox4.TabIndex = 8
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'odd
        '
        Me.odd.AutoSize = True
        Me.odd.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Numbers4BindingSource, "ODD", True))
        Me.odd.Location = New System.Drawing.Point(180, 34)
        Me.odd.Name = "odd"
        Me.odd.Size = New System.Drawing.Size(25, 12)
        Me.odd.TabIndex = 104
        Me.odd.Text = "Odd"
        '
        'Even
        '
        Me.Even.AutoSize = True
        Me.Even.Location = New System.Drawing.Point(213, 33)
        Me.Even.Name = "Even"
        Me.Even.Size = New System.Drawing.Size(30, 12)
        Me.Even.TabIndex = 105
        Me.Even.Text = "Even"
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button8.Location = New System.Drawing.Point(719, 28)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(46, 28)
        Me.Button8.TabIndex = 109
        Me.Button8.Text = "戻る"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Label2)
        Me.Panel1.Controls.Add(Label3)
        Me.Panel1.Controls.Add(Label1)
        Me.Panel1.Controls.Add(Me.Even)
        Me.Panel1.Controls.Add(Me.odd)
        Me.Panel1.Controls.Add(Me.TextBox4)
        Me.Panel1.Controls.Add(Me.TextBox3)
        Me.Panel1.Controls.Add(Me.TextBox2)
        Me.Panel1.Controls.Add(Me.TextBox1)
        Me.Panel1.Controls.Add(Label15)
        Me.Panel1.Controls.Add(Me.txt_sum)
        Me.Panel1.Controls.Add(Label11)
        Me.Panel1.Controls.Add(Label10)
        Me.Panel1.Controls.Add(Label8)
        Me.Panel1.Controls.Add(Label7)
        Me.Panel1.Controls.Add(Me._4th_moneyTextBox)
        Me.Panel1.Controls.Add(Me._3rd_moneyTextBox)
        Me.Panel1.Controls.Add(Label5)
        Me.Panel1.Controls.Add(Label4)
        Me.Panel1.Controls.Add(Me._2nd_moneyTextBox)
        Me.Panel1.Controls.Add(Me._1st_moneyTextBox)
        Me.Panel1.Controls.Add(Me.Numbertxtbox)
        Me.Panel1.Controls.Add(Num1Label)
        Me.Panel1.Location = New System.Drawing.Point(29, 102)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(273, 239)
        Me.Panel1.TabIndex = 3
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(177, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(69, 12)
        Me.Label6.TabIndex = 109
        Me.Label6.Text = "ODD : EVEN"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton3, Me.ToolStripSeparator1, Me.ToolStripButton5})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(792, 25)
        Me.ToolStrip1.TabIndex = 4
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = My.Resources.Resources.add_24
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(49, 22)
        Me.ToolStripButton1.Text = "新規"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Image = My.Resources.Resources.delete_24
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(49, 22)
        Me.ToolStripButton2.Text = "削除"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.Image = My.Resources.Resources.save_24
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(49, 22)
        Me.ToolStripButton3.Text = "更新"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.Image = My.Resources.Resources.home_24
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(46, 22)
        Me.ToolStripButton5.Text = "戻る"
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(366, 62)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(414, 279)
        Me.WebBrowser1.TabIndex = 110
        Me.WebBrowser1.Url = New System.Uri("http://www.takarakuji.mizuhobank.co.jp/numbers/num4-new.html", System.UriKind.Absolute)
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button1.Location = New System.Drawing.Point(667, 28)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(46, 28)
        Me.Button1.TabIndex = 111
        Me.Button1.Text = "進む"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(366, 34)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(301, 19)
        Me.TextBox5.TabIndex = 112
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
        'N4NewDT
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(792, 361)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(TimesLabel)
        Me.Controls.Add(Me.TimesTextBox)
        Me.Controls.Add(DateLabel)
        Me.Controls.Add(Me.DateDateTimePicker)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.Num4TextBox)
        Me.Controls.Add(Me.Num1TextBox)
        Me.Controls.Add(Me.Num2TextBox)
        Me.Controls.Add(Me.Num3TextBox)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "N4NewDT"
        Me.Text = "Gotcha! Numbers4 抽選結果入力"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.Numbers4BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Numbers4DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents _4th_moneyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _3rd_moneyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _2nd_moneyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _1st_moneyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Numbertxtbox As System.Windows.Forms.TextBox
    Friend WithEvents Num4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Num3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Num2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Num1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents TimesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents txt_sum As System.Windows.Forms.TextBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents odd As System.Windows.Forms.Label
    Friend WithEvents Even As System.Windows.Forms.Label
    Friend WithEvents Numbers4DataSet As N4_Data.numbers4DataSet
    Friend WithEvents Numbers4BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Numbers4TableAdapter As N4_Data.numbers4DataSetTableAdapters.numbers4TableAdapter
    Friend WithEvents HippariBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
End Class
