<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHire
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

        Dim BHLabel As System.Windows.Forms.Label
        Dim ZuJinLabel As System.Windows.Forms.Label
        Me.BHTextBox = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.HireDataGridView = New System.Windows.Forms.DataGridView()
        Me.BHDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZuJinDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HireNRDataGridView = New System.Windows.Forms.DataGridView()
        Me.SerialNumberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VehicleTypeNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VehicleNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZiZhongDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZWSDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QiSGDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DepositDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZuJin1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.HireBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HireNRBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DrabeDexDataSet2 = New Global.drabeDex.drabeDexDataSet2()
        Me.HireTableAdapter = New Global.drabeDex.drabeDexDataSet2TableAdapters.HireTableAdapter()
        Me.HireNRTableAdapter = New Global.drabeDex.drabeDexDataSet2TableAdapters.HireNRTableAdapter()
        BHLabel = New System.Windows.Forms.Label()
        ZuJinLabel = New System.Windows.Forms.Label()
        CType(Me.HireDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HireNRDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HireBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HireNRBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrabeDexDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BHLabel
        '
        BHLabel.AutoSize = True
        BHLabel.Location = New System.Drawing.Point(20, 23)
        BHLabel.Name = "BHLabel"
        BHLabel.TabIndex = 0
        BHLabel.Text = "合同编号"
        '
        'ZuJinLabel
        '
        ZuJinLabel.AutoSize = True
        ZuJinLabel.Location = New System.Drawing.Point(300, 23)
        ZuJinLabel.Name = "ZuJinLabel"
        ZuJinLabel.TabIndex = 1
        ZuJinLabel.Text = "租金合计"
        '
        'BHTextBox
        '
        Me.BHTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HireBindingSource, "BH", True))
        Me.BHTextBox.Location = New System.Drawing.Point(100, 20)
        Me.BHTextBox.Name = "BHTextBox"
        Me.BHTextBox.ReadOnly = True
        Me.BHTextBox.Size = New System.Drawing.Size(170, 25)
        Me.BHTextBox.TabIndex = 2
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(380, 20)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(120, 25)
        Me.TextBox8.TabIndex = 3
        Me.TextBox8.Text = "0"
        '
        'HireDataGridView
        '
        Me.HireDataGridView.AllowUserToAddRows = False
        Me.HireDataGridView.AllowUserToDeleteRows = False
        Me.HireDataGridView.AutoGenerateColumns = False
        Me.HireDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.HireDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.BHDataGridViewTextBoxColumn, Me.ZuJinDataGridViewTextBoxColumn})
        Me.HireDataGridView.DataSource = Me.HireBindingSource
        Me.HireDataGridView.Location = New System.Drawing.Point(20, 60)
        Me.HireDataGridView.Name = "HireDataGridView"
        Me.HireDataGridView.ReadOnly = True
        Me.HireDataGridView.RowTemplate.Height = 23
        Me.HireDataGridView.Size = New System.Drawing.Size(720, 150)
        Me.HireDataGridView.TabIndex = 4
        '
        'BHDataGridViewTextBoxColumn
        '
        Me.BHDataGridViewTextBoxColumn.DataPropertyName = "BH"
        Me.BHDataGridViewTextBoxColumn.HeaderText = "合同编号"
        Me.BHDataGridViewTextBoxColumn.Name = "BHDataGridViewTextBoxColumn"
        Me.BHDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ZuJinDataGridViewTextBoxColumn
        '
        Me.ZuJinDataGridViewTextBoxColumn.DataPropertyName = "ZuJin"
        Me.ZuJinDataGridViewTextBoxColumn.HeaderText = "租金"
        Me.ZuJinDataGridViewTextBoxColumn.Name = "ZuJinDataGridViewTextBoxColumn"
        Me.ZuJinDataGridViewTextBoxColumn.ReadOnly = True
        '
        'HireNRDataGridView
        '
        Me.HireNRDataGridView.AllowUserToAddRows = False
        Me.HireNRDataGridView.AllowUserToDeleteRows = False
        Me.HireNRDataGridView.AutoGenerateColumns = False
        Me.HireNRDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.HireNRDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SerialNumberDataGridViewTextBoxColumn, Me.VehicleTypeNameDataGridViewTextBoxColumn, Me.VehicleNameDataGridViewTextBoxColumn, Me.ZiZhongDataGridViewTextBoxColumn, Me.ZWSDataGridViewTextBoxColumn, Me.QiSGDDataGridViewTextBoxColumn, Me.DepositDataGridViewTextBoxColumn, Me.ZuJin1DataGridViewTextBoxColumn})
        Me.HireNRDataGridView.DataSource = Me.HireNRBindingSource
        Me.HireNRDataGridView.Location = New System.Drawing.Point(20, 260)
        Me.HireNRDataGridView.Name = "HireNRDataGridView"
        Me.HireNRDataGridView.ReadOnly = True
        Me.HireNRDataGridView.RowTemplate.Height = 23
        Me.HireNRDataGridView.Size = New System.Drawing.Size(720, 240)
        Me.HireNRDataGridView.TabIndex = 5
        '
        'SerialNumberDataGridViewTextBoxColumn
        '
        Me.SerialNumberDataGridViewTextBoxColumn.DataPropertyName = "SerialNumber"
        Me.SerialNumberDataGridViewTextBoxColumn.HeaderText = "自编号"
        Me.SerialNumberDataGridViewTextBoxColumn.Name = "SerialNumberDataGridViewTextBoxColumn"
        Me.SerialNumberDataGridViewTextBoxColumn.ReadOnly = True
        '
        'VehicleTypeNameDataGridViewTextBoxColumn
        '
        Me.VehicleTypeNameDataGridViewTextBoxColumn.DataPropertyName = "VehicleTypeName"
        Me.VehicleTypeNameDataGridViewTextBoxColumn.HeaderText = "叉车厂牌"
        Me.VehicleTypeNameDataGridViewTextBoxColumn.Name = "VehicleTypeNameDataGridViewTextBoxColumn"
        Me.VehicleTypeNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'VehicleNameDataGridViewTextBoxColumn
        '
        Me.VehicleNameDataGridViewTextBoxColumn.DataPropertyName = "VehicleName"
        Me.VehicleNameDataGridViewTextBoxColumn.HeaderText = "叉车型号"
        Me.VehicleNameDataGridViewTextBoxColumn.Name = "VehicleNameDataGridViewTextBoxColumn"
        Me.VehicleNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ZiZhongDataGridViewTextBoxColumn
        '
        Me.ZiZhongDataGridViewTextBoxColumn.DataPropertyName = "ZiZhong"
        Me.ZiZhongDataGridViewTextBoxColumn.HeaderText = "自重"
        Me.ZiZhongDataGridViewTextBoxColumn.Name = "ZiZhongDataGridViewTextBoxColumn"
        Me.ZiZhongDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ZWSDataGridViewTextBoxColumn
        '
        Me.ZWSDataGridViewTextBoxColumn.DataPropertyName = "ZWS"
        Me.ZWSDataGridViewTextBoxColumn.HeaderText = "载荷"
        Me.ZWSDataGridViewTextBoxColumn.Name = "ZWSDataGridViewTextBoxColumn"
        Me.ZWSDataGridViewTextBoxColumn.ReadOnly = True
        '
        'QiSGDDataGridViewTextBoxColumn
        '
        Me.QiSGDDataGridViewTextBoxColumn.DataPropertyName = "QiSGD"
        Me.QiSGDDataGridViewTextBoxColumn.HeaderText = "起升高度"
        Me.QiSGDDataGridViewTextBoxColumn.Name = "QiSGDDataGridViewTextBoxColumn"
        Me.QiSGDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DepositDataGridViewTextBoxColumn
        '
        Me.DepositDataGridViewTextBoxColumn.DataPropertyName = "Deposit"
        Me.DepositDataGridViewTextBoxColumn.HeaderText = "押金"
        Me.DepositDataGridViewTextBoxColumn.Name = "DepositDataGridViewTextBoxColumn"
        Me.DepositDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ZuJin1DataGridViewTextBoxColumn
        '
        Me.ZuJin1DataGridViewTextBoxColumn.DataPropertyName = "ZuJin"
        Me.ZuJin1DataGridViewTextBoxColumn.HeaderText = "租金"
        Me.ZuJin1DataGridViewTextBoxColumn.Name = "ZuJin1DataGridViewTextBoxColumn"
        Me.ZuJin1DataGridViewTextBoxColumn.ReadOnly = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(20, 222)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(100, 26)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "添加"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'HireBindingSource
        '
        Me.HireBindingSource.DataMember = "Hire"
        Me.HireBindingSource.DataSource = Me.DrabeDexDataSet2
        '
        'HireNRBindingSource
        '
        Me.HireNRBindingSource.DataMember = "HireNR"
        Me.HireNRBindingSource.DataSource = Me.DrabeDexDataSet2
        '
        'DrabeDexDataSet2
        '
        Me.DrabeDexDataSet2.DataSetName = "drabeDexDataSet2"
        Me.DrabeDexDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'HireTableAdapter
        '
        Me.HireTableAdapter.ClearBeforeFill = True
        '
        'HireNRTableAdapter
        '
        Me.HireNRTableAdapter.ClearBeforeFill = True
        '
        'frmHire
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 520)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.HireNRDataGridView)
        Me.Controls.Add(Me.HireDataGridView)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.BHTextBox)
        Me.Controls.Add(ZuJinLabel)
        Me.Controls.Add(BHLabel)
        Me.Name = "frmHire"
        Me.Text = "租赁合同"
        CType(Me.HireDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HireNRDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HireBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HireNRBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrabeDexDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BHTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents HireDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents BHDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZuJinDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HireNRDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents SerialNumberDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VehicleTypeNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VehicleNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZiZhongDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZWSDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QiSGDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DepositDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZuJin1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents HireBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HireNRBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DrabeDexDataSet2 As Global.drabeDex.drabeDexDataSet2
    Friend WithEvents HireTableAdapter As Global.drabeDex.drabeDexDataSet2TableAdapters.HireTableAdapter
    Friend WithEvents HireNRTableAdapter As Global.drabeDex.drabeDexDataSet2TableAdapters.HireNRTableAdapter
End Class
