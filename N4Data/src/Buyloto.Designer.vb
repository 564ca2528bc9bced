<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Buyloto
    Inherits System.Windows.Forms.Form

    'Form は Dispose をオーバーライドしてコンポーネントの一覧をクリーンアップします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim Label8 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Buyloto))
        Me.購入回数TextBox = New System.Windows.Forms.TextBox()
        Me.KounyuBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.N4KounyuDataSet = New N4_Data.N4KounyuDataSet()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btn_close = New System.Windows.Forms.Button()
        Me.btn_delete = New System.Windows.Forms.Button()
        Me.btn_update = New System.Windows.Forms.Button()
        Me.btn_new = New System.Windows.Forms.Button()
        Me.btn_check = New System.Windows.Forms.Button()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Numbers4DataSet = New N4_Data.numbers4DataSet()
        Me.Numbers4BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Numbers4TableAdapter = New N4_Data.numbers4DataSetTableAdapters.numbers4TableAdapter()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.KounyuTableAdapter = New N4_Data.N4KounyuDataSetTableAdapters.kounyuTableAdapter()
        Label8 = New System.Windows.Forms.Label()
        Label12 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        CType(Me.KounyuBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N4KounyuDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numbers4DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numbers4BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Label8.Location = New System.Drawing.Point(35, 71)
        Label8.Name = "購入回数Label"
        Label8.Size = New System.Drawing.Size(29, 12)
        Label8.TabIndex = 1
        Label8.Text = "回数"
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Label12.Location = New System.Drawing.Point(217, 63)
        Label12.Name = "購入口数Label"
        Label12.Size = New System.Drawing.Size(29, 12)
        Label12.TabIndex = 3
        Label12.Text = "口数"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Label1.Location = New System.Drawing.Point(11, 108)
        Label1.Name = "Label6"
        Label1.Size = New System.Drawing.Size(53, 12)
        Label1.TabIndex = 27
        Label1.Text = "申込数字"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Label2.Location = New System.Drawing.Point(15, 149)
        Label2.Name = "Label1"
        Label2.Size = New System.Drawing.Size(66, 12)
        Label2.TabIndex = 70
        Label2.Text = "購入パターン"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Label4.Location = New System.Drawing.Point(286, 63)
        Label4.Name = "Label2"
        Label4.Size = New System.Drawing.Size(53, 12)
        Label4.TabIndex = 71
        Label4.Text = "購入総額"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Label5.Location = New System.Drawing.Point(457, 63)
        Label5.Name = "Label4"
        Label5.Size = New System.Drawing.Size(53, 12)
        Label5.TabIndex = 73
        Label5.Text = "当選金額"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Label10.Location = New System.Drawing.Point(469, 88)
        Label10.Name = "Label5"
        Label10.Size = New System.Drawing.Size(41, 12)
        Label10.TabIndex = 75
        Label10.Text = "回収率"
        '
        '購入回数TextBox
        '
        Me.購入回数TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KounyuBindingSource, "購入回数", True))
        Me.購入回数TextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.購入回数TextBox.Location = New System.Drawing.Point(92, 64)
        Me.購入回数TextBox.Name = "購入回数TextBox"
        Me.購入回数TextBox.Size = New System.Drawing.Size(62, 23)
        Me.購入回数TextBox.TabIndex = 1
        Me.購入回数TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KounyuBindingSource
        '
        Me.KounyuBindingSource.DataMember = "kounyu"
        Me.KounyuBindingSource.DataSource = Me.N4KounyuDataSet
        '
        'N4KounyuDataSet
        '
        Me.N4KounyuDataSet.DataSetName = "N4KounyuDataSet"
        Me.N4KounyuDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KounyuBindingSource, "NUM", True))
        Me.TextBox1.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(92, 108)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(62, 26)
        Me.TextBox1.TabIndex = 2
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ListBox1
        '
        Me.ListBox1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.KounyuBindingSource, "購入パターン", True))
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 12
        Me.ListBox1.Items.AddRange(New Object() {"ストレート", "ボックス", "セット"})
        Me.ListBox1.Location = New System.Drawing.Point(96, 149)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(51, 40)
        Me.ListBox1.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(11, 207)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(75, 12)
        Me.Label3.TabIndex = 65
        Me.Label3.Text = "過去の当選歴"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(13, 222)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(251, 130)
        Me.TextBox3.TabIndex = 36
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.ColumnHeadersHeight = 20
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6})
        Me.DataGridView1.DataSource = Me.KounyuBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(289, 108)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.ActiveCaption
        DataGridViewCellStyle1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowHeadersWidth = 5
        Me.DataGridView1.RowTemplate.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridView1.RowTemplate.Height = 21
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(316, 244)
        Me.DataGridView1.TabIndex = 66
        '
        'Column1
        '
        Me.Column1.HeaderText = ""
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 35
        '
        'Column2
        '
        Me.Column2.DataPropertyName = "購入回数"
        Me.Column2.HeaderText = "回数"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Width = 45
        '
        'Column3
        '
        Me.Column3.DataPropertyName = "NUM"
        Me.Column3.HeaderText = "数字"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Width = 55
        '
        'Column4
        '
        Me.Column4.DataPropertyName = "口数"
        Me.Column4.HeaderText = "口数"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.Width = 38
        '
        'Column5
        '
        Me.Column5.DataPropertyName = "購入パターン"
        Me.Column5.HeaderText = "パターン"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.Width = 60
        '
        'Column6
        '
        Me.Column6.DataPropertyName = "当選"
        Me.Column6.HeaderText = "当選"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        Me.Column6.Width = 60
        '
        'btn_close
        '
        Me.btn_close.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn_close.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_close.Image = Global.N4_Data.My.Resources.Resources.home_24
        Me.btn_close.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.btn_close.Location = New System.Drawing.Point(289, 11)
        Me.btn_close.Name = "btn_close"
        Me.btn_close.Size = New System.Drawing.Size(77, 32)
        Me.btn_close.TabIndex = 7
        Me.btn_close.Text = "閉じる"
        Me.btn_close.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.btn_close.UseVisualStyleBackColor = False
        '
        'btn_delete
        '
        Me.btn_delete.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn_delete.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btn_delete.Image = Global.N4_Data.My.Resources.Resources.delete_24
        Me.btn_delete.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.btn_delete.Location = New System.Drawing.Point(180, 11)
        Me.btn_delete.Name = "btn_delete"
        Me.btn_delete.Size = New System.Drawing.Size(75, 32)
        Me.btn_delete.TabIndex = 8
        Me.btn_delete.Text = "削除"
        Me.btn_delete.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.btn_delete.UseVisualStyleBackColor = False
        '
        'btn_update
        '
        Me.btn_update.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn_update.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btn_update.Image = Global.N4_Data.My.Resources.Resources.save_24
        Me.btn_update.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.btn_update.Location = New System.Drawing.Point(102, 11)
        Me.btn_update.Name = "btn_update"
        Me.btn_update.Size = New System.Drawing.Size(75, 32)
        Me.btn_update.TabIndex = 5
        Me.btn_update.Text = "保存"
        Me.btn_update.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.btn_update.UseVisualStyleBackColor = False
        '
        'btn_new
        '
        Me.btn_new.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn_new.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btn_new.Image = Global.N4_Data.My.Resources.Resources.add_24
        Me.btn_new.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.btn_new.Location = New System.Drawing.Point(21, 11)
        Me.btn_new.Name = "btn_new"
        Me.btn_new.Size = New System.Drawing.Size(75, 32)
        Me.btn_new.TabIndex = 0
        Me.btn_new.Text = "新規"
        Me.btn_new.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.btn_new.UseVisualStyleBackColor = False
        '
        'btn_check
        '
        Me.btn_check.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn_check.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btn_check.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.btn_check.Location = New System.Drawing.Point(523, 11)
        Me.btn_check.Name = "btn_check"
        Me.btn_check.Size = New System.Drawing.Size(75, 32)
        Me.btn_check.TabIndex = 6
        Me.btn_check.Text = "当選チェック"
        Me.btn_check.UseVisualStyleBackColor = False
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(345, 60)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(85, 19)
        Me.TextBox4.TabIndex = 68
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(516, 60)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(85, 19)
        Me.TextBox5.TabIndex = 72
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(516, 85)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(85, 19)
        Me.TextBox6.TabIndex = 74
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Numbers4DataSet
        '
        Me.Numbers4DataSet.DataSetName = "numbers4DataSet"
        Me.Numbers4DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Numbers4BindingSource
        '
        Me.Numbers4BindingSource.DataMember = "numbers4"
        Me.Numbers4BindingSource.DataSource = Me.Numbers4DataSet
        '
        'Numbers4TableAdapter
        '
        Me.Numbers4TableAdapter.ClearBeforeFill = True
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.KounyuBindingSource, "口数", True))
        Me.NumericUpDown2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown2.Location = New System.Drawing.Point(215, 81)
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(40, 23)
        Me.NumericUpDown2.TabIndex = 3
        Me.NumericUpDown2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'KounyuTableAdapter
        '
        Me.KounyuTableAdapter.ClearBeforeFill = True
        '
        'Buyloto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(617, 362)
        Me.ControlBox = False
        Me.Controls.Add(Me.NumericUpDown2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Label10)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Label5)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Label4)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.btn_check)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.btn_new)
        Me.Controls.Add(Label12)
        Me.Controls.Add(Me.btn_update)
        Me.Controls.Add(Me.btn_delete)
        Me.Controls.Add(Me.購入回数TextBox)
        Me.Controls.Add(Me.btn_close)
        Me.Controls.Add(Label8)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Buyloto"
        Me.Text = "Gotcha!　Numbers4　購入記録"
        CType(Me.KounyuBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N4KounyuDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Numbers4DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Numbers4BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents 購入回数TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Numbers4DataSet As N4_Data.numbers4DataSet
    Friend WithEvents Numbers4BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Numbers4TableAdapter As N4_Data.numbers4DataSetTableAdapters.numbers4TableAdapter
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents btn_close As System.Windows.Forms.Button
    Friend WithEvents btn_delete As System.Windows.Forms.Button
    Friend WithEvents btn_update As System.Windows.Forms.Button
    Friend WithEvents btn_new As System.Windows.Forms.Button
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btn_check As System.Windows.Forms.Button
    Private WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents N4KounyuDataSet As N4_Data.N4KounyuDataSet
    Friend WithEvents KounyuBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KounyuTableAdapter As N4_Data.N4KounyuDataSetTableAdapters.kounyuTableAdapter
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
End Class
