<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHYJS
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()

        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.YSDataGridView = New System.Windows.Forms.DataGridView()
        Me.DJBHDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.XMDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PriceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SLDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZKLDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RQDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JBRDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZTDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.YSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DrabeDexDataSet6 = New Global.drabeDex.drabeDexDataSet6()
        Me.YSTableAdapter = New Global.drabeDex.drabeDexDataSet6TableAdapters.YSTableAdapter()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        CType(Me.YSDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrabeDexDataSet6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(20, 23)
        Label1.Name = "Label1"
        Label1.TabIndex = 0
        Label1.Text = "结算单号"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(260, 23)
        Label2.Name = "Label2"
        Label2.TabIndex = 1
        Label2.Text = "会员"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(480, 23)
        Label3.Name = "Label3"
        Label3.TabIndex = 2
        Label3.Text = "经办人"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(100, 20)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(140, 25)
        Me.TextBox1.TabIndex = 3
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(310, 20)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(150, 25)
        Me.TextBox2.TabIndex = 4
        '
        'ComboBox1
        '
        Me.ComboBox1.Location = New System.Drawing.Point(540, 20)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(140, 25)
        Me.ComboBox1.TabIndex = 5
        '
        'YSDataGridView
        '
        Me.YSDataGridView.AllowUserToAddRows = False
        Me.YSDataGridView.AllowUserToDeleteRows = False
        Me.YSDataGridView.AutoGenerateColumns = False
        Me.YSDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.YSDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DJBHDataGridViewTextBoxColumn, Me.XMDataGridViewTextBoxColumn, Me.PriceDataGridViewTextBoxColumn, Me.SLDataGridViewTextBoxColumn, Me.ZKLDataGridViewTextBoxColumn, Me.JEDataGridViewTextBoxColumn, Me.RQDataGridViewTextBoxColumn, Me.JBRDataGridViewTextBoxColumn, Me.ZTDataGridViewTextBoxColumn})
        Me.YSDataGridView.DataSource = Me.YSBindingSource
        Me.YSDataGridView.Location = New System.Drawing.Point(20, 100)
        Me.YSDataGridView.Name = "YSDataGridView"
        Me.YSDataGridView.ReadOnly = True
        Me.YSDataGridView.RowTemplate.Height = 23
        Me.YSDataGridView.Size = New System.Drawing.Size(720, 300)
        Me.YSDataGridView.TabIndex = 6
        '
        'DJBHDataGridViewTextBoxColumn
        '
        Me.DJBHDataGridViewTextBoxColumn.DataPropertyName = "DJBH"
        Me.DJBHDataGridViewTextBoxColumn.HeaderText = "单据编号"
        Me.DJBHDataGridViewTextBoxColumn.Name = "DJBHDataGridViewTextBoxColumn"
        Me.DJBHDataGridViewTextBoxColumn.ReadOnly = True
        '
        'XMDataGridViewTextBoxColumn
        '
        Me.XMDataGridViewTextBoxColumn.DataPropertyName = "XM"
        Me.XMDataGridViewTextBoxColumn.HeaderText = "物品名称"
        Me.XMDataGridViewTextBoxColumn.Name = "XMDataGridViewTextBoxColumn"
        Me.XMDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PriceDataGridViewTextBoxColumn
        '
        Me.PriceDataGridViewTextBoxColumn.DataPropertyName = "Price"
        Me.PriceDataGridViewTextBoxColumn.HeaderText = "单价"
        Me.PriceDataGridViewTextBoxColumn.Name = "PriceDataGridViewTextBoxColumn"
        Me.PriceDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SLDataGridViewTextBoxColumn
        '
        Me.SLDataGridViewTextBoxColumn.DataPropertyName = "SL"
        Me.SLDataGridViewTextBoxColumn.HeaderText = "数量"
        Me.SLDataGridViewTextBoxColumn.Name = "SLDataGridViewTextBoxColumn"
        Me.SLDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ZKLDataGridViewTextBoxColumn
        '
        Me.ZKLDataGridViewTextBoxColumn.DataPropertyName = "ZKL"
        Me.ZKLDataGridViewTextBoxColumn.HeaderText = "折扣率"
        Me.ZKLDataGridViewTextBoxColumn.Name = "ZKLDataGridViewTextBoxColumn"
        Me.ZKLDataGridViewTextBoxColumn.ReadOnly = True
        '
        'JEDataGridViewTextBoxColumn
        '
        Me.JEDataGridViewTextBoxColumn.DataPropertyName = "JE"
        Me.JEDataGridViewTextBoxColumn.HeaderText = "金额"
        Me.JEDataGridViewTextBoxColumn.Name = "JEDataGridViewTextBoxColumn"
        Me.JEDataGridViewTextBoxColumn.ReadOnly = True
        '
        'RQDataGridViewTextBoxColumn
        '
        Me.RQDataGridViewTextBoxColumn.DataPropertyName = "RQ"
        Me.RQDataGridViewTextBoxColumn.HeaderText = "日期"
        Me.RQDataGridViewTextBoxColumn.Name = "RQDataGridViewTextBoxColumn"
        Me.RQDataGridViewTextBoxColumn.ReadOnly = True
        '
        'JBRDataGridViewTextBoxColumn
        '
        Me.JBRDataGridViewTextBoxColumn.DataPropertyName = "JBR"
        Me.JBRDataGridViewTextBoxColumn.HeaderText = "经办人"
        Me.JBRDataGridViewTextBoxColumn.Name = "JBRDataGridViewTextBoxColumn"
        Me.JBRDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ZTDataGridViewTextBoxColumn
        '
        Me.ZTDataGridViewTextBoxColumn.DataPropertyName = "ZT"
        Me.ZTDataGridViewTextBoxColumn.HeaderText = "状态"
        Me.ZTDataGridViewTextBoxColumn.Name = "ZTDataGridViewTextBoxColumn"
        Me.ZTDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(20, 60)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(100, 26)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "新增"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'YSBindingSource
        '
        Me.YSBindingSource.DataMember = "YS"
        Me.YSBindingSource.DataSource = Me.DrabeDexDataSet6
        '
        'DrabeDexDataSet6
        '
        Me.DrabeDexDataSet6.DataSetName = "drabeDexDataSet6"
        Me.DrabeDexDataSet6.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'YSTableAdapter
        '
        Me.YSTableAdapter.ClearBeforeFill = True
        '
        'frmHYJS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 420)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.YSDataGridView)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Label1)
        Me.Name = "frmHYJS"
        Me.Text = "会员结算"
        CType(Me.YSDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrabeDexDataSet6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents YSDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DJBHDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents XMDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PriceDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SLDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZKLDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents JEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RQDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents JBRDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZTDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents YSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DrabeDexDataSet6 As Global.drabeDex.drabeDexDataSet6
    Friend WithEvents YSTableAdapter As Global.drabeDex.drabeDexDataSet6TableAdapters.YSTableAdapter
End Class
