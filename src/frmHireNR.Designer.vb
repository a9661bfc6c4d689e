<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHireNR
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
        Dim MCLabel As System.Windows.Forms.Label
        Dim PriceLabel As System.Windows.Forms.Label
        Dim JLDWLabel As System.Windows.Forms.Label
        Dim BMLabel As System.Windows.Forms.Label
        Dim SLLabel As System.Windows.Forms.Label
        Dim GuiGLabel As System.Windows.Forms.Label
        Dim DescriLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Me.HWXX1DataGridView = New System.Windows.Forms.DataGridView()
        Me.VehicleItemIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CCLXDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VehicleTypeNameDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VehicleNameDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SerialNumberDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZiZhongDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZWSDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QiSGDDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DepositDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DailyHireChargeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HoursHireChargeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MonthHireChargeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DatePurchasedDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RShopNameDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StatusDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescriDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataTable1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DrabeDexDataSet1 = New drabeDex.drabeDexDataSet1()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripComboBox1 = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripComboBox2 = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.BMTextBox = New System.Windows.Forms.TextBox()
        Me.MCTextBox = New System.Windows.Forms.TextBox()
        Me.SLTextBox = New System.Windows.Forms.TextBox()
        Me.PriceTextBox = New System.Windows.Forms.TextBox()
        Me.GuiGTextBox = New System.Windows.Forms.TextBox()
        Me.JLDWTextBox = New System.Windows.Forms.TextBox()
        Me.DescriTextBox = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.HireNRBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DrabeDexDataSet2 = New drabeDex.drabeDexDataSet2()
        Me.HireNRTableAdapter = New drabeDex.drabeDexDataSet2TableAdapters.HireNRTableAdapter()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.VehicleTypeNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VehicleNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SerialNumberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RShopNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZWS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZongKuanDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZWBJDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QiSGDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZiZhongDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NSSJDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Deposit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DailyHireCharge = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataTable1TableAdapter = New drabeDex.drabeDexDataSet1TableAdapters.DataTable1TableAdapter()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        MCLabel = New System.Windows.Forms.Label()
        PriceLabel = New System.Windows.Forms.Label()
        JLDWLabel = New System.Windows.Forms.Label()
        BMLabel = New System.Windows.Forms.Label()
        SLLabel = New System.Windows.Forms.Label()
        GuiGLabel = New System.Windows.Forms.Label()
        DescriLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        CType(Me.HWXX1DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrabeDexDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.HireNRBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrabeDexDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MCLabel
        '
        MCLabel.AutoSize = True
        MCLabel.Location = New System.Drawing.Point(390, 308)
        MCLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        MCLabel.Name = "MCLabel"
        MCLabel.Size = New System.Drawing.Size(52, 15)
        MCLabel.TabIndex = 164
        MCLabel.Text = "自编号"
        '
        'PriceLabel
        '
        PriceLabel.AutoSize = True
        PriceLabel.Location = New System.Drawing.Point(390, 411)
        PriceLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        PriceLabel.Name = "PriceLabel"
        PriceLabel.Size = New System.Drawing.Size(97, 15)
        PriceLabel.TabIndex = 165
        PriceLabel.Text = "日租金（元）"
        '
        'JLDWLabel
        '
        JLDWLabel.AutoSize = True
        JLDWLabel.Location = New System.Drawing.Point(390, 344)
        JLDWLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        JLDWLabel.Name = "JLDWLabel"
        JLDWLabel.Size = New System.Drawing.Size(69, 15)
        JLDWLabel.TabIndex = 166
        JLDWLabel.Text = "载荷(KG)"
        '
        'BMLabel
        '
        BMLabel.AutoSize = True
        BMLabel.Location = New System.Drawing.Point(4, 274)
        BMLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        BMLabel.Name = "BMLabel"
        BMLabel.Size = New System.Drawing.Size(67, 15)
        BMLabel.TabIndex = 171
        BMLabel.Text = "叉车厂牌"
        '
        'SLLabel
        '
        SLLabel.AutoSize = True
        SLLabel.Location = New System.Drawing.Point(4, 411)
        SLLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        SLLabel.Name = "SLLabel"
        SLLabel.Size = New System.Drawing.Size(82, 15)
        SLLabel.TabIndex = 172
        SLLabel.Text = "押金（元）"
        '
        'GuiGLabel
        '
        GuiGLabel.AutoSize = True
        GuiGLabel.Location = New System.Drawing.Point(390, 274)
        GuiGLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        GuiGLabel.Name = "GuiGLabel"
        GuiGLabel.Size = New System.Drawing.Size(67, 15)
        GuiGLabel.TabIndex = 173
        GuiGLabel.Text = "所属分部"
        '
        'DescriLabel
        '
        DescriLabel.AutoSize = True
        DescriLabel.Location = New System.Drawing.Point(4, 528)
        DescriLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        DescriLabel.Name = "DescriLabel"
        DescriLabel.Size = New System.Drawing.Size(37, 15)
        DescriLabel.TabIndex = 174
        DescriLabel.Text = "备注"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(4, 308)
        Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(67, 15)
        Label1.TabIndex = 176
        Label1.Text = "叉车型号"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(4, 341)
        Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(69, 15)
        Label2.TabIndex = 178
        Label2.Text = "自重(KG)"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(4, 378)
        Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(99, 15)
        Label3.TabIndex = 180
        Label3.Text = "起升高度(MM)"
        '
        'HWXX1DataGridView
        '
        Me.HWXX1DataGridView.AllowUserToAddRows = False
        Me.HWXX1DataGridView.AllowUserToDeleteRows = False
        Me.HWXX1DataGridView.AutoGenerateColumns = False
        Me.HWXX1DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.HWXX1DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.VehicleItemIDDataGridViewTextBoxColumn, Me.CCLXDataGridViewTextBoxColumn, Me.VehicleTypeNameDataGridViewTextBoxColumn1, Me.VehicleNameDataGridViewTextBoxColumn1, Me.SerialNumberDataGridViewTextBoxColumn1, Me.ZiZhongDataGridViewTextBoxColumn1, Me.ZWSDataGridViewTextBoxColumn, Me.QiSGDDataGridViewTextBoxColumn1, Me.DepositDataGridViewTextBoxColumn, Me.DailyHireChargeDataGridViewTextBoxColumn, Me.HoursHireChargeDataGridViewTextBoxColumn, Me.MonthHireChargeDataGridViewTextBoxColumn, Me.DatePurchasedDataGridViewTextBoxColumn, Me.RShopNameDataGridViewTextBoxColumn1, Me.StatusDataGridViewTextBoxColumn, Me.DescriDataGridViewTextBoxColumn})
        Me.HWXX1DataGridView.DataSource = Me.DataTable1BindingSource
        Me.HWXX1DataGridView.Location = New System.Drawing.Point(0, 64)
        Me.HWXX1DataGridView.Margin = New System.Windows.Forms.Padding(4)
        Me.HWXX1DataGridView.Name = "HWXX1DataGridView"
        Me.HWXX1DataGridView.ReadOnly = True
        Me.HWXX1DataGridView.RowHeadersWidth = 51
        Me.HWXX1DataGridView.RowTemplate.Height = 23
        Me.HWXX1DataGridView.Size = New System.Drawing.Size(744, 199)
        Me.HWXX1DataGridView.TabIndex = 169
        '
        'VehicleItemIDDataGridViewTextBoxColumn
        '
        Me.VehicleItemIDDataGridViewTextBoxColumn.DataPropertyName = "VehicleItemID"
        Me.VehicleItemIDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.VehicleItemIDDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.VehicleItemIDDataGridViewTextBoxColumn.Name = "VehicleItemIDDataGridViewTextBoxColumn"
        Me.VehicleItemIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.VehicleItemIDDataGridViewTextBoxColumn.Width = 55
        '
        'CCLXDataGridViewTextBoxColumn
        '
        Me.CCLXDataGridViewTextBoxColumn.DataPropertyName = "CCLX"
        Me.CCLXDataGridViewTextBoxColumn.HeaderText = "叉车类型"
        Me.CCLXDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.CCLXDataGridViewTextBoxColumn.Name = "CCLXDataGridViewTextBoxColumn"
        Me.CCLXDataGridViewTextBoxColumn.ReadOnly = True
        Me.CCLXDataGridViewTextBoxColumn.Width = 125
        '
        'VehicleTypeNameDataGridViewTextBoxColumn1
        '
        Me.VehicleTypeNameDataGridViewTextBoxColumn1.DataPropertyName = "VehicleTypeName"
        Me.VehicleTypeNameDataGridViewTextBoxColumn1.HeaderText = "叉车厂牌"
        Me.VehicleTypeNameDataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.VehicleTypeNameDataGridViewTextBoxColumn1.Name = "VehicleTypeNameDataGridViewTextBoxColumn1"
        Me.VehicleTypeNameDataGridViewTextBoxColumn1.ReadOnly = True
        Me.VehicleTypeNameDataGridViewTextBoxColumn1.Width = 125
        '
        'VehicleNameDataGridViewTextBoxColumn1
        '
        Me.VehicleNameDataGridViewTextBoxColumn1.DataPropertyName = "VehicleName"
        Me.VehicleNameDataGridViewTextBoxColumn1.HeaderText = "叉车型号"
        Me.VehicleNameDataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.VehicleNameDataGridViewTextBoxColumn1.Name = "VehicleNameDataGridViewTextBoxColumn1"
        Me.VehicleNameDataGridViewTextBoxColumn1.ReadOnly = True
        Me.VehicleNameDataGridViewTextBoxColumn1.Width = 125
        '
        'SerialNumberDataGridViewTextBoxColumn1
        '
        Me.SerialNumberDataGridViewTextBoxColumn1.DataPropertyName = "SerialNumber"
        Me.SerialNumberDataGridViewTextBoxColumn1.HeaderText = "自编号"
        Me.SerialNumberDataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.SerialNumberDataGridViewTextBoxColumn1.Name = "SerialNumberDataGridViewTextBoxColumn1"
        Me.SerialNumberDataGridViewTextBoxColumn1.ReadOnly = True
        Me.SerialNumberDataGridViewTextBoxColumn1.Width = 85
        '
        'ZiZhongDataGridViewTextBoxColumn1
        '
        Me.ZiZhongDataGridViewTextBoxColumn1.DataPropertyName = "ZiZhong"
        Me.ZiZhongDataGridViewTextBoxColumn1.HeaderText = "自重"
        Me.ZiZhongDataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.ZiZhongDataGridViewTextBoxColumn1.Name = "ZiZhongDataGridViewTextBoxColumn1"
        Me.ZiZhongDataGridViewTextBoxColumn1.ReadOnly = True
        Me.ZiZhongDataGridViewTextBoxColumn1.Width = 75
        '
        'ZWSDataGridViewTextBoxColumn
        '
        Me.ZWSDataGridViewTextBoxColumn.DataPropertyName = "ZWS"
        Me.ZWSDataGridViewTextBoxColumn.HeaderText = "载荷"
        Me.ZWSDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.ZWSDataGridViewTextBoxColumn.Name = "ZWSDataGridViewTextBoxColumn"
        Me.ZWSDataGridViewTextBoxColumn.ReadOnly = True
        Me.ZWSDataGridViewTextBoxColumn.Width = 75
        '
        'QiSGDDataGridViewTextBoxColumn1
        '
        Me.QiSGDDataGridViewTextBoxColumn1.DataPropertyName = "QiSGD"
        Me.QiSGDDataGridViewTextBoxColumn1.HeaderText = "起升高度"
        Me.QiSGDDataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.QiSGDDataGridViewTextBoxColumn1.Name = "QiSGDDataGridViewTextBoxColumn1"
        Me.QiSGDDataGridViewTextBoxColumn1.ReadOnly = True
        Me.QiSGDDataGridViewTextBoxColumn1.Width = 125
        '
        'DepositDataGridViewTextBoxColumn
        '
        Me.DepositDataGridViewTextBoxColumn.DataPropertyName = "Deposit"
        Me.DepositDataGridViewTextBoxColumn.HeaderText = "押金"
        Me.DepositDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.DepositDataGridViewTextBoxColumn.Name = "DepositDataGridViewTextBoxColumn"
        Me.DepositDataGridViewTextBoxColumn.ReadOnly = True
        Me.DepositDataGridViewTextBoxColumn.Width = 85
        '
        'DailyHireChargeDataGridViewTextBoxColumn
        '
        Me.DailyHireChargeDataGridViewTextBoxColumn.DataPropertyName = "DailyHireCharge"
        Me.DailyHireChargeDataGridViewTextBoxColumn.HeaderText = "日租金"
        Me.DailyHireChargeDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.DailyHireChargeDataGridViewTextBoxColumn.Name = "DailyHireChargeDataGridViewTextBoxColumn"
        Me.DailyHireChargeDataGridViewTextBoxColumn.ReadOnly = True
        Me.DailyHireChargeDataGridViewTextBoxColumn.Width = 125
        '
        'HoursHireChargeDataGridViewTextBoxColumn
        '
        Me.HoursHireChargeDataGridViewTextBoxColumn.DataPropertyName = "8HoursHireCharge"
        Me.HoursHireChargeDataGridViewTextBoxColumn.HeaderText = "台班租金"
        Me.HoursHireChargeDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.HoursHireChargeDataGridViewTextBoxColumn.Name = "HoursHireChargeDataGridViewTextBoxColumn"
        Me.HoursHireChargeDataGridViewTextBoxColumn.ReadOnly = True
        Me.HoursHireChargeDataGridViewTextBoxColumn.Width = 125
        '
        'MonthHireChargeDataGridViewTextBoxColumn
        '
        Me.MonthHireChargeDataGridViewTextBoxColumn.DataPropertyName = "MonthHireCharge"
        Me.MonthHireChargeDataGridViewTextBoxColumn.HeaderText = "月租金"
        Me.MonthHireChargeDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.MonthHireChargeDataGridViewTextBoxColumn.Name = "MonthHireChargeDataGridViewTextBoxColumn"
        Me.MonthHireChargeDataGridViewTextBoxColumn.ReadOnly = True
        Me.MonthHireChargeDataGridViewTextBoxColumn.Width = 125
        '
        'DatePurchasedDataGridViewTextBoxColumn
        '
        Me.DatePurchasedDataGridViewTextBoxColumn.DataPropertyName = "DatePurchased"
        Me.DatePurchasedDataGridViewTextBoxColumn.HeaderText = "购买时间"
        Me.DatePurchasedDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.DatePurchasedDataGridViewTextBoxColumn.Name = "DatePurchasedDataGridViewTextBoxColumn"
        Me.DatePurchasedDataGridViewTextBoxColumn.ReadOnly = True
        Me.DatePurchasedDataGridViewTextBoxColumn.Width = 125
        '
        'RShopNameDataGridViewTextBoxColumn1
        '
        Me.RShopNameDataGridViewTextBoxColumn1.DataPropertyName = "RShopName"
        Me.RShopNameDataGridViewTextBoxColumn1.HeaderText = "所属分部"
        Me.RShopNameDataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.RShopNameDataGridViewTextBoxColumn1.Name = "RShopNameDataGridViewTextBoxColumn1"
        Me.RShopNameDataGridViewTextBoxColumn1.ReadOnly = True
        Me.RShopNameDataGridViewTextBoxColumn1.Width = 125
        '
        'StatusDataGridViewTextBoxColumn
        '
        Me.StatusDataGridViewTextBoxColumn.DataPropertyName = "Status"
        Me.StatusDataGridViewTextBoxColumn.HeaderText = "状态"
        Me.StatusDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.StatusDataGridViewTextBoxColumn.Name = "StatusDataGridViewTextBoxColumn"
        Me.StatusDataGridViewTextBoxColumn.ReadOnly = True
        Me.StatusDataGridViewTextBoxColumn.Width = 75
        '
        'DescriDataGridViewTextBoxColumn
        '
        Me.DescriDataGridViewTextBoxColumn.DataPropertyName = "Descri"
        Me.DescriDataGridViewTextBoxColumn.HeaderText = "备注"
        Me.DescriDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.DescriDataGridViewTextBoxColumn.Name = "DescriDataGridViewTextBoxColumn"
        Me.DescriDataGridViewTextBoxColumn.ReadOnly = True
        Me.DescriDataGridViewTextBoxColumn.Width = 125
        '
        'DataTable1BindingSource
        '
        Me.DataTable1BindingSource.DataMember = "DataTable1"
        Me.DataTable1BindingSource.DataSource = Me.DrabeDexDataSet1
        '
        'DrabeDexDataSet1
        '
        Me.DrabeDexDataSet1.DataSetName = "drabeDexDataSet1"
        Me.DrabeDexDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.ToolStripComboBox1, Me.ToolStripComboBox2, Me.ToolStripTextBox1, Me.ToolStripButton5, Me.ToolStripButton9})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(757, 51)
        Me.ToolStrip1.Stretch = True
        Me.ToolStrip1.TabIndex = 170
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(69, 48)
        Me.ToolStripLabel1.Text = "查询条件"
        '
        'ToolStripComboBox1
        '
        Me.ToolStripComboBox1.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.ToolStripComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolStripComboBox1.Items.AddRange(New Object() {"显示全部", "叉车厂牌", "叉车型号", "所属分部"})
        Me.ToolStripComboBox1.Name = "ToolStripComboBox1"
        Me.ToolStripComboBox1.Size = New System.Drawing.Size(133, 51)
        '
        'ToolStripComboBox2
        '
        Me.ToolStripComboBox2.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.ToolStripComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolStripComboBox2.DropDownWidth = 55
        Me.ToolStripComboBox2.Items.AddRange(New Object() {">", ">=", "=", "<", "<="})
        Me.ToolStripComboBox2.Name = "ToolStripComboBox2"
        Me.ToolStripComboBox2.Size = New System.Drawing.Size(99, 51)
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.ToolStripTextBox1.Font = New System.Drawing.Font("Microsoft YaHei UI", 9.0!)
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(132, 51)
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.Image = My.Resources.Resources.Sherlock
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(43, 48)
        Me.ToolStripButton5.Text = "查询"
        Me.ToolStripButton5.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton5.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.Image = My.Resources.Resources.appico
        Me.ToolStripButton9.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.Size = New System.Drawing.Size(43, 48)
        Me.ToolStripButton9.Text = "关闭"
        Me.ToolStripButton9.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton9.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(493, 561)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(100, 30)
        Me.Button1.TabIndex = 167
        Me.Button1.Text = "保存"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(607, 561)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(100, 30)
        Me.Button2.TabIndex = 168
        Me.Button2.Text = "关闭"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'BMTextBox
        '
        Me.BMTextBox.Enabled = False
        Me.BMTextBox.Location = New System.Drawing.Point(112, 270)
        Me.BMTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.BMTextBox.Name = "BMTextBox"
        Me.BMTextBox.Size = New System.Drawing.Size(270, 25)
        Me.BMTextBox.TabIndex = 157
        '
        'MCTextBox
        '
        Me.MCTextBox.Enabled = False
        Me.MCTextBox.Location = New System.Drawing.Point(493, 304)
        Me.MCTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.MCTextBox.Name = "MCTextBox"
        Me.MCTextBox.Size = New System.Drawing.Size(251, 25)
        Me.MCTextBox.TabIndex = 158
        '
        'SLTextBox
        '
        Me.SLTextBox.Enabled = False
        Me.SLTextBox.Location = New System.Drawing.Point(112, 408)
        Me.SLTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.SLTextBox.Name = "SLTextBox"
        Me.SLTextBox.Size = New System.Drawing.Size(270, 25)
        Me.SLTextBox.TabIndex = 159
        '
        'PriceTextBox
        '
        Me.PriceTextBox.Enabled = False
        Me.PriceTextBox.Location = New System.Drawing.Point(493, 408)
        Me.PriceTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.PriceTextBox.Name = "PriceTextBox"
        Me.PriceTextBox.Size = New System.Drawing.Size(251, 25)
        Me.PriceTextBox.TabIndex = 160
        '
        'GuiGTextBox
        '
        Me.GuiGTextBox.Enabled = False
        Me.GuiGTextBox.Location = New System.Drawing.Point(493, 270)
        Me.GuiGTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.GuiGTextBox.Name = "GuiGTextBox"
        Me.GuiGTextBox.Size = New System.Drawing.Size(251, 25)
        Me.GuiGTextBox.TabIndex = 161
        '
        'JLDWTextBox
        '
        Me.JLDWTextBox.Enabled = False
        Me.JLDWTextBox.Location = New System.Drawing.Point(493, 340)
        Me.JLDWTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.JLDWTextBox.Name = "JLDWTextBox"
        Me.JLDWTextBox.Size = New System.Drawing.Size(251, 25)
        Me.JLDWTextBox.TabIndex = 162
        '
        'DescriTextBox
        '
        Me.DescriTextBox.Location = New System.Drawing.Point(112, 524)
        Me.DescriTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.DescriTextBox.Name = "DescriTextBox"
        Me.DescriTextBox.Size = New System.Drawing.Size(632, 25)
        Me.DescriTextBox.TabIndex = 163
        '
        'TextBox1
        '
        Me.TextBox1.Enabled = False
        Me.TextBox1.Location = New System.Drawing.Point(112, 304)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(270, 25)
        Me.TextBox1.TabIndex = 175
        '
        'TextBox2
        '
        Me.TextBox2.Enabled = False
        Me.TextBox2.Location = New System.Drawing.Point(112, 338)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(268, 25)
        Me.TextBox2.TabIndex = 177
        '
        'TextBox3
        '
        Me.TextBox3.Enabled = False
        Me.TextBox3.Location = New System.Drawing.Point(112, 374)
        Me.TextBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(268, 25)
        Me.TextBox3.TabIndex = 179
        '
        'TextBox4
        '
        Me.TextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HireNRBindingSource, "HireNRID", True))
        Me.TextBox4.Location = New System.Drawing.Point(182, 524)
        Me.TextBox4.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(41, 25)
        Me.TextBox4.TabIndex = 181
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
        'HireNRTableAdapter
        '
        Me.HireNRTableAdapter.ClearBeforeFill = True
        '
        'TextBox5
        '
        Me.TextBox5.Enabled = False
        Me.TextBox5.Location = New System.Drawing.Point(494, 450)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(251, 25)
        Me.TextBox5.TabIndex = 187
        Me.TextBox5.Text = "0"
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(391, 454)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(97, 15)
        Me.Label8.TabIndex = 186
        Me.Label8.Text = "月租金（元）"
        '
        'TextBox6
        '
        Me.TextBox6.Enabled = False
        Me.TextBox6.Location = New System.Drawing.Point(112, 450)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(268, 25)
        Me.TextBox6.TabIndex = 185
        Me.TextBox6.Text = "0"
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(4, 454)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(105, 15)
        Me.Label7.TabIndex = 184
        Me.Label7.Text = "台班租金(元）"
        '
        'VehicleTypeNameDataGridViewTextBoxColumn
        '
        Me.VehicleTypeNameDataGridViewTextBoxColumn.DataPropertyName = "VehicleTypeName"
        Me.VehicleTypeNameDataGridViewTextBoxColumn.HeaderText = "厂牌"
        Me.VehicleTypeNameDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.VehicleTypeNameDataGridViewTextBoxColumn.Name = "VehicleTypeNameDataGridViewTextBoxColumn"
        Me.VehicleTypeNameDataGridViewTextBoxColumn.Width = 125
        '
        'VehicleNameDataGridViewTextBoxColumn
        '
        Me.VehicleNameDataGridViewTextBoxColumn.DataPropertyName = "VehicleName"
        Me.VehicleNameDataGridViewTextBoxColumn.HeaderText = "型号"
        Me.VehicleNameDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.VehicleNameDataGridViewTextBoxColumn.Name = "VehicleNameDataGridViewTextBoxColumn"
        Me.VehicleNameDataGridViewTextBoxColumn.Width = 125
        '
        'SerialNumberDataGridViewTextBoxColumn
        '
        Me.SerialNumberDataGridViewTextBoxColumn.DataPropertyName = "SerialNumber"
        Me.SerialNumberDataGridViewTextBoxColumn.HeaderText = "自编号"
        Me.SerialNumberDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.SerialNumberDataGridViewTextBoxColumn.Name = "SerialNumberDataGridViewTextBoxColumn"
        Me.SerialNumberDataGridViewTextBoxColumn.Width = 125
        '
        'RShopNameDataGridViewTextBoxColumn
        '
        Me.RShopNameDataGridViewTextBoxColumn.DataPropertyName = "RShopName"
        Me.RShopNameDataGridViewTextBoxColumn.HeaderText = "所属分部"
        Me.RShopNameDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.RShopNameDataGridViewTextBoxColumn.Name = "RShopNameDataGridViewTextBoxColumn"
        Me.RShopNameDataGridViewTextBoxColumn.Width = 125
        '
        'ZWS
        '
        Me.ZWS.DataPropertyName = "ZWS"
        Me.ZWS.HeaderText = "载荷"
        Me.ZWS.MinimumWidth = 6
        Me.ZWS.Name = "ZWS"
        Me.ZWS.Width = 125
        '
        'ZongKuanDataGridViewTextBoxColumn
        '
        Me.ZongKuanDataGridViewTextBoxColumn.DataPropertyName = "ZongKuan"
        Me.ZongKuanDataGridViewTextBoxColumn.HeaderText = "总宽"
        Me.ZongKuanDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.ZongKuanDataGridViewTextBoxColumn.Name = "ZongKuanDataGridViewTextBoxColumn"
        Me.ZongKuanDataGridViewTextBoxColumn.Width = 125
        '
        'ZWBJDataGridViewTextBoxColumn
        '
        Me.ZWBJDataGridViewTextBoxColumn.DataPropertyName = "ZWBJ"
        Me.ZWBJDataGridViewTextBoxColumn.HeaderText = "转弯半径"
        Me.ZWBJDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.ZWBJDataGridViewTextBoxColumn.Name = "ZWBJDataGridViewTextBoxColumn"
        Me.ZWBJDataGridViewTextBoxColumn.Width = 125
        '
        'QiSGDDataGridViewTextBoxColumn
        '
        Me.QiSGDDataGridViewTextBoxColumn.DataPropertyName = "QiSGD"
        Me.QiSGDDataGridViewTextBoxColumn.HeaderText = "起升高度"
        Me.QiSGDDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.QiSGDDataGridViewTextBoxColumn.Name = "QiSGDDataGridViewTextBoxColumn"
        Me.QiSGDDataGridViewTextBoxColumn.Width = 125
        '
        'ZiZhongDataGridViewTextBoxColumn
        '
        Me.ZiZhongDataGridViewTextBoxColumn.DataPropertyName = "ZiZhong"
        Me.ZiZhongDataGridViewTextBoxColumn.HeaderText = "自重"
        Me.ZiZhongDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.ZiZhongDataGridViewTextBoxColumn.Name = "ZiZhongDataGridViewTextBoxColumn"
        Me.ZiZhongDataGridViewTextBoxColumn.Width = 125
        '
        'NSSJDataGridViewTextBoxColumn
        '
        Me.NSSJDataGridViewTextBoxColumn.DataPropertyName = "NSSJ"
        Me.NSSJDataGridViewTextBoxColumn.HeaderText = "年审时间"
        Me.NSSJDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.NSSJDataGridViewTextBoxColumn.Name = "NSSJDataGridViewTextBoxColumn"
        Me.NSSJDataGridViewTextBoxColumn.Width = 125
        '
        'Deposit
        '
        Me.Deposit.DataPropertyName = "Deposit"
        Me.Deposit.HeaderText = "押金"
        Me.Deposit.MinimumWidth = 6
        Me.Deposit.Name = "Deposit"
        Me.Deposit.Width = 125
        '
        'DailyHireCharge
        '
        Me.DailyHireCharge.DataPropertyName = "DailyHireCharge"
        Me.DailyHireCharge.HeaderText = "日租金"
        Me.DailyHireCharge.MinimumWidth = 6
        Me.DailyHireCharge.Name = "DailyHireCharge"
        Me.DailyHireCharge.Width = 125
        '
        'DataTable1TableAdapter
        '
        Me.DataTable1TableAdapter.ClearBeforeFill = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(4, 496)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(67, 15)
        Me.Label4.TabIndex = 188
        Me.Label4.Text = "租赁模式"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(494, 492)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(250, 25)
        Me.TextBox8.TabIndex = 191
        Me.TextBox8.Text = "0"
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(386, 496)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(75, 15)
        Me.Label5.TabIndex = 190
        Me.Label5.Text = "租金(元）"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"日租", "台班", "月租"})
        Me.ComboBox1.Location = New System.Drawing.Point(112, 487)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(269, 23)
        Me.ComboBox1.TabIndex = 192
        '
        'frmHireNR
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(757, 603)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.DescriTextBox)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(BMLabel)
        Me.Controls.Add(SLLabel)
        Me.Controls.Add(GuiGLabel)
        Me.Controls.Add(DescriLabel)
        Me.Controls.Add(Me.HWXX1DataGridView)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(MCLabel)
        Me.Controls.Add(PriceLabel)
        Me.Controls.Add(JLDWLabel)
        Me.Controls.Add(Me.BMTextBox)
        Me.Controls.Add(Me.MCTextBox)
        Me.Controls.Add(Me.SLTextBox)
        Me.Controls.Add(Me.PriceTextBox)
        Me.Controls.Add(Me.GuiGTextBox)
        Me.Controls.Add(Me.JLDWTextBox)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmHireNR"
        Me.ShowIcon = False
        Me.Text = "添加"
        CType(Me.HWXX1DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrabeDexDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.HireNRBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrabeDexDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents HWXX1DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripComboBox1 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripComboBox2 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton9 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents BMTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MCTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SLTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PriceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GuiGTextBox As System.Windows.Forms.TextBox
    Friend WithEvents JLDWTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DescriTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents HireNRBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DrabeDexDataSet2 As drabeDex.drabeDexDataSet2
    Friend WithEvents HireNRTableAdapter As drabeDex.drabeDexDataSet2TableAdapters.HireNRTableAdapter
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Public WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Public WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents VehicleTypeNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VehicleNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SerialNumberDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RShopNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZWS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZongKuanDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZWBJDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QiSGDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZiZhongDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NSSJDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Deposit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DailyHireCharge As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DrabeDexDataSet1 As drabeDex.drabeDexDataSet1
    Friend WithEvents DataTable1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataTable1TableAdapter As drabeDex.drabeDexDataSet1TableAdapters.DataTable1TableAdapter
    Friend WithEvents VehicleItemIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CCLXDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VehicleTypeNameDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VehicleNameDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SerialNumberDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZiZhongDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZWSDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QiSGDDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DepositDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DailyHireChargeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HoursHireChargeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MonthHireChargeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DatePurchasedDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RShopNameDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatusDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescriDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Public WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Public WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
End Class
