'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("drabeDexDataSet1"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class drabeDexDataSet1
    Inherits Global.System.Data.DataSet
    
    Private tableDataTable1 As DataTable1DataTable
    
    Private tableSHUJU As SHUJUDataTable
    
    Private tableRShop As RShopDataTable
    
    Private tableVehicleItem As VehicleItemDataTable
    
    Private tableOtherFee As OtherFeeDataTable
    
    Private tableYZHS As YZHSDataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DataTable1() As DataTable1DataTable
        Get
            Return Me.tableDataTable1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SHUJU() As SHUJUDataTable
        Get
            Return Me.tableSHUJU
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RShop() As RShopDataTable
        Get
            Return Me.tableRShop
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VehicleItem() As VehicleItemDataTable
        Get
            Return Me.tableVehicleItem
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OtherFee() As OtherFeeDataTable
        Get
            Return Me.tableOtherFee
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property YZHS() As YZHSDataTable
        Get
            Return Me.tableYZHS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "drabeDexDataSet1"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/drabeDexDataSet1.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableDataTable1 = New DataTable1DataTable()
        MyBase.Tables.Add(Me.tableDataTable1)
        Me.tableSHUJU = New SHUJUDataTable()
        MyBase.Tables.Add(Me.tableSHUJU)
        Me.tableRShop = New RShopDataTable()
        MyBase.Tables.Add(Me.tableRShop)
        Me.tableVehicleItem = New VehicleItemDataTable()
        MyBase.Tables.Add(Me.tableVehicleItem)
        Me.tableOtherFee = New OtherFeeDataTable()
        MyBase.Tables.Add(Me.tableOtherFee)
        Me.tableYZHS = New YZHSDataTable()
        MyBase.Tables.Add(Me.tableYZHS)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class DataTable1DataTable
        Inherits Global.System.Data.DataTable
        
        Private columnVehicleTypeName As Global.System.Data.DataColumn
        
        Private columnVehicleName As Global.System.Data.DataColumn
        
        Private columnSerialNumber As Global.System.Data.DataColumn
        
        Private columnDatePurchased As Global.System.Data.DataColumn
        
        Private columnColor As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnMoID As Global.System.Data.DataColumn
        
        Private columnBodyID As Global.System.Data.DataColumn
        
        Private columnDescri As Global.System.Data.DataColumn
        
        Private columnRShopName As Global.System.Data.DataColumn
        
        Private columnEmployeeName As Global.System.Data.DataColumn
        
        Private columnBeiJian As Global.System.Data.DataColumn
        
        Private columnBS As Global.System.Data.DataColumn
        
        Private columnXBYS As Global.System.Data.DataColumn
        
        Private columnNSSJ As Global.System.Data.DataColumn
        
        Private columnZWS As Global.System.Data.DataColumn
        
        Private columnVehicleItemID As Global.System.Data.DataColumn
        
        Private columnCDJ As Global.System.Data.DataColumn
        
        Private columnTSGN As Global.System.Data.DataColumn
        
        Private columnMJXS As Global.System.Data.DataColumn
        
        Private columnHL As Global.System.Data.DataColumn
        
        Private columnQL As Global.System.Data.DataColumn
        
        Private columnDCXH As Global.System.Data.DataColumn
        
        Private columnSHUJU As Global.System.Data.DataColumn
        
        Private columnQDFS As Global.System.Data.DataColumn
        
        Private columnCS As Global.System.Data.DataColumn
        
        Private columnStatus1 As Global.System.Data.DataColumn
        
        Private columnZongKuan As Global.System.Data.DataColumn
        
        Private columnCSZG As Global.System.Data.DataColumn
        
        Private columnZWBJ As Global.System.Data.DataColumn
        
        Private columnQiSGD As Global.System.Data.DataColumn
        
        Private columnZiZhong As Global.System.Data.DataColumn
        
        Private columnPurchasePrice As Global.System.Data.DataColumn
        
        Private columnZQC1 As Global.System.Data.DataColumn
        
        Private columnCCLX As Global.System.Data.DataColumn
        
        Private columnDeposit As Global.System.Data.DataColumn
        
        Private columnDailyHireCharge As Global.System.Data.DataColumn
        
        Private column_8HoursHireCharge As Global.System.Data.DataColumn
        
        Private columnMonthHireCharge As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DataTable1"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnVehicleTypeName = New Global.System.Data.DataColumn("VehicleTypeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVehicleTypeName)
            Me.columnVehicleName = New Global.System.Data.DataColumn("VehicleName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVehicleName)
            Me.columnSerialNumber = New Global.System.Data.DataColumn("SerialNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerialNumber)
            Me.columnDatePurchased = New Global.System.Data.DataColumn("DatePurchased", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatePurchased)
            Me.columnColor = New Global.System.Data.DataColumn("Color", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnMoID = New Global.System.Data.DataColumn("MoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoID)
            Me.columnBodyID = New Global.System.Data.DataColumn("BodyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBodyID)
            Me.columnDescri = New Global.System.Data.DataColumn("Descri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescri)
            Me.columnRShopName = New Global.System.Data.DataColumn("RShopName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRShopName)
            Me.columnEmployeeName = New Global.System.Data.DataColumn("EmployeeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeName)
            Me.columnBeiJian = New Global.System.Data.DataColumn("BeiJian", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBeiJian)
            Me.columnBS = New Global.System.Data.DataColumn("BS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBS)
            Me.columnXBYS = New Global.System.Data.DataColumn("XBYS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnXBYS)
            Me.columnNSSJ = New Global.System.Data.DataColumn("NSSJ", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNSSJ)
            Me.columnZWS = New Global.System.Data.DataColumn("ZWS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZWS)
            Me.columnVehicleItemID = New Global.System.Data.DataColumn("VehicleItemID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVehicleItemID)
            Me.columnCDJ = New Global.System.Data.DataColumn("CDJ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCDJ)
            Me.columnTSGN = New Global.System.Data.DataColumn("TSGN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTSGN)
            Me.columnMJXS = New Global.System.Data.DataColumn("MJXS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMJXS)
            Me.columnHL = New Global.System.Data.DataColumn("HL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHL)
            Me.columnQL = New Global.System.Data.DataColumn("QL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQL)
            Me.columnDCXH = New Global.System.Data.DataColumn("DCXH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDCXH)
            Me.columnSHUJU = New Global.System.Data.DataColumn("SHUJU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHUJU)
            Me.columnQDFS = New Global.System.Data.DataColumn("QDFS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQDFS)
            Me.columnCS = New Global.System.Data.DataColumn("CS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCS)
            Me.columnStatus1 = New Global.System.Data.DataColumn("Status1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus1)
            Me.columnZongKuan = New Global.System.Data.DataColumn("ZongKuan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZongKuan)
            Me.columnCSZG = New Global.System.Data.DataColumn("CSZG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCSZG)
            Me.columnZWBJ = New Global.System.Data.DataColumn("ZWBJ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZWBJ)
            Me.columnQiSGD = New Global.System.Data.DataColumn("QiSGD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQiSGD)
            Me.columnZiZhong = New Global.System.Data.DataColumn("ZiZhong", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZiZhong)
            Me.columnPurchasePrice = New Global.System.Data.DataColumn("PurchasePrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurchasePrice)
            Me.columnZQC1 = New Global.System.Data.DataColumn("ZQC1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZQC1)
            Me.columnCCLX = New Global.System.Data.DataColumn("CCLX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCCLX)
            Me.columnDeposit = New Global.System.Data.DataColumn("Deposit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeposit)
            Me.columnDailyHireCharge = New Global.System.Data.DataColumn("DailyHireCharge", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDailyHireCharge)
            Me.column_8HoursHireCharge = New Global.System.Data.DataColumn("8HoursHireCharge", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column_8HoursHireCharge)
            Me.columnMonthHireCharge = New Global.System.Data.DataColumn("MonthHireCharge", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMonthHireCharge)
            Me.columnVehicleTypeName.MaxLength = 50
            Me.columnVehicleName.MaxLength = 50
            Me.columnSerialNumber.MaxLength = 50
            Me.columnColor.MaxLength = 50
            Me.columnStatus.MaxLength = 50
            Me.columnMoID.MaxLength = 50
            Me.columnBodyID.MaxLength = 50
            Me.columnDescri.MaxLength = 2147483647
            Me.columnRShopName.MaxLength = 50
            Me.columnEmployeeName.MaxLength = 50
            Me.columnBeiJian.MaxLength = 50
            Me.columnZWS.MaxLength = 50
            Me.columnCDJ.MaxLength = 50
            Me.columnTSGN.MaxLength = 50
            Me.columnMJXS.MaxLength = 50
            Me.columnHL.MaxLength = 50
            Me.columnQL.MaxLength = 50
            Me.columnDCXH.MaxLength = 50
            Me.columnSHUJU.MaxLength = 50
            Me.columnQDFS.MaxLength = 50
            Me.columnCS.MaxLength = 50
            Me.columnStatus1.MaxLength = 50
            Me.columnZongKuan.MaxLength = 50
            Me.columnCSZG.MaxLength = 50
            Me.columnZWBJ.MaxLength = 50
            Me.columnQiSGD.MaxLength = 50
            Me.columnZiZhong.MaxLength = 50
            Me.columnZQC1.MaxLength = 50
            Me.columnCCLX.MaxLength = 50
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SHUJUDataTable
        Inherits Global.System.Data.DataTable
        
        Private columnMC As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SHUJU"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnMC = New Global.System.Data.DataColumn("MC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMC)
            Me.columnMC.MaxLength = 50
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class RShopDataTable
        Inherits Global.System.Data.DataTable
        
        Private columnRShopName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "RShop"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnRShopName = New Global.System.Data.DataColumn("RShopName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRShopName)
            Me.columnRShopName.MaxLength = 50
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class VehicleItemDataTable
        Inherits Global.System.Data.DataTable
        
        Private columnVehicleItemID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "VehicleItem"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnVehicleItemID = New Global.System.Data.DataColumn("VehicleItemID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVehicleItemID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnVehicleItemID}, true))
            Me.columnVehicleItemID.AutoIncrement = true
            Me.columnVehicleItemID.AutoIncrementSeed = -1
            Me.columnVehicleItemID.AutoIncrementStep = -1
            Me.columnVehicleItemID.AllowDBNull = false
            Me.columnVehicleItemID.ReadOnly = true
            Me.columnVehicleItemID.Unique = true
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class OtherFeeDataTable
        Inherits Global.System.Data.DataTable
        
        Private columnOtherFeeID As Global.System.Data.DataColumn
        
        Private columnOtherFeeName As Global.System.Data.DataColumn
        
        Private columnVehicleItemID As Global.System.Data.DataColumn
        
        Private columnEmployeeName As Global.System.Data.DataColumn
        
        Private columnDatePut As Global.System.Data.DataColumn
        
        Private columnFee As Global.System.Data.DataColumn
        
        Private columnDescr As Global.System.Data.DataColumn
        
        Private columnBH As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "OtherFee"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnOtherFeeID = New Global.System.Data.DataColumn("OtherFeeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherFeeID)
            Me.columnOtherFeeName = New Global.System.Data.DataColumn("OtherFeeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherFeeName)
            Me.columnVehicleItemID = New Global.System.Data.DataColumn("VehicleItemID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVehicleItemID)
            Me.columnEmployeeName = New Global.System.Data.DataColumn("EmployeeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeName)
            Me.columnDatePut = New Global.System.Data.DataColumn("DatePut", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatePut)
            Me.columnFee = New Global.System.Data.DataColumn("Fee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFee)
            Me.columnDescr = New Global.System.Data.DataColumn("Descr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescr)
            Me.columnBH = New Global.System.Data.DataColumn("BH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBH)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnOtherFeeID}, true))
            Me.columnOtherFeeID.AutoIncrement = true
            Me.columnOtherFeeID.AutoIncrementSeed = -1
            Me.columnOtherFeeID.AutoIncrementStep = -1
            Me.columnOtherFeeID.AllowDBNull = false
            Me.columnOtherFeeID.ReadOnly = true
            Me.columnOtherFeeID.Unique = true
            Me.columnOtherFeeName.MaxLength = 50
            Me.columnVehicleItemID.MaxLength = 50
            Me.columnEmployeeName.MaxLength = 50
            Me.columnDescr.MaxLength = 2147483647
            Me.columnBH.MaxLength = 50
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class YZHSDataTable
        Inherits Global.System.Data.DataTable
        
        Private columnYZHSID As Global.System.Data.DataColumn
        
        Private columnVehicleItemID As Global.System.Data.DataColumn
        
        Private columnDatePut As Global.System.Data.DataColumn
        
        Private columnWXF As Global.System.Data.DataColumn
        
        Private columnBYF As Global.System.Data.DataColumn
        
        Private columnLTF As Global.System.Data.DataColumn
        
        Private columnYSF As Global.System.Data.DataColumn
        
        Private columnQTF As Global.System.Data.DataColumn
        
        Private columnZJF As Global.System.Data.DataColumn
        
        Private columnBH As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "YZHS"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnYZHSID = New Global.System.Data.DataColumn("YZHSID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYZHSID)
            Me.columnVehicleItemID = New Global.System.Data.DataColumn("VehicleItemID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVehicleItemID)
            Me.columnDatePut = New Global.System.Data.DataColumn("DatePut", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatePut)
            Me.columnWXF = New Global.System.Data.DataColumn("WXF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWXF)
            Me.columnBYF = New Global.System.Data.DataColumn("BYF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBYF)
            Me.columnLTF = New Global.System.Data.DataColumn("LTF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLTF)
            Me.columnYSF = New Global.System.Data.DataColumn("YSF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYSF)
            Me.columnQTF = New Global.System.Data.DataColumn("QTF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQTF)
            Me.columnZJF = New Global.System.Data.DataColumn("ZJF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZJF)
            Me.columnBH = New Global.System.Data.DataColumn("BH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBH)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnYZHSID}, true))
            Me.columnYZHSID.AutoIncrement = true
            Me.columnYZHSID.AutoIncrementSeed = -1
            Me.columnYZHSID.AutoIncrementStep = -1
            Me.columnYZHSID.AllowDBNull = false
            Me.columnYZHSID.ReadOnly = true
            Me.columnYZHSID.Unique = true
            Me.columnVehicleItemID.MaxLength = 50
            Me.columnBH.MaxLength = 50
        End Sub
    End Class
End Class
