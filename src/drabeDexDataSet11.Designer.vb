'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("drabeDexDataSet11"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class drabeDexDataSet11
    Inherits Global.System.Data.DataSet
    
    Private tableVehicle As VehicleDataTable
    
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
    Public ReadOnly Property Vehicle() As VehicleDataTable
        Get
            Return Me.tableVehicle
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "drabeDexDataSet11"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/drabeDexDataSet11.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableVehicle = New VehicleDataTable()
        MyBase.Tables.Add(Me.tableVehicle)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class VehicleDataTable
        Inherits Global.System.Data.DataTable
        
        Private columnVehicleID As Global.System.Data.DataColumn
        
        Private columnManufactureID As Global.System.Data.DataColumn
        
        Private columnVehicleTypeID As Global.System.Data.DataColumn
        
        Private columnVehicleName As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnDeposit As Global.System.Data.DataColumn
        
        Private columnDailyHireCharge As Global.System.Data.DataColumn
        
        Private column_8HoursHireCharge As Global.System.Data.DataColumn
        
        Private columnMonthHireCharge As Global.System.Data.DataColumn
        
        Private columnPictureFileName As Global.System.Data.DataColumn
        
        Private columnCCLX As Global.System.Data.DataColumn
        
        Private columnMoID As Global.System.Data.DataColumn
        
        Private columnQDFS As Global.System.Data.DataColumn
        
        Private columnZiZhong As Global.System.Data.DataColumn
        
        Private columnZWS As Global.System.Data.DataColumn
        
        Private columnZWBJ As Global.System.Data.DataColumn
        
        Private columnCSZG As Global.System.Data.DataColumn
        
        Private columnQiSGD As Global.System.Data.DataColumn
        
        Private columnZongKuan As Global.System.Data.DataColumn
        
        Private columnQL As Global.System.Data.DataColumn
        
        Private columnHL As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Vehicle"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnVehicleID = New Global.System.Data.DataColumn("VehicleID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVehicleID)
            Me.columnManufactureID = New Global.System.Data.DataColumn("ManufactureID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnManufactureID)
            Me.columnVehicleTypeID = New Global.System.Data.DataColumn("VehicleTypeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVehicleTypeID)
            Me.columnVehicleName = New Global.System.Data.DataColumn("VehicleName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVehicleName)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnDeposit = New Global.System.Data.DataColumn("Deposit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeposit)
            Me.columnDailyHireCharge = New Global.System.Data.DataColumn("DailyHireCharge", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDailyHireCharge)
            Me.column_8HoursHireCharge = New Global.System.Data.DataColumn("8HoursHireCharge", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column_8HoursHireCharge)
            Me.columnMonthHireCharge = New Global.System.Data.DataColumn("MonthHireCharge", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMonthHireCharge)
            Me.columnPictureFileName = New Global.System.Data.DataColumn("PictureFileName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPictureFileName)
            Me.columnCCLX = New Global.System.Data.DataColumn("CCLX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCCLX)
            Me.columnMoID = New Global.System.Data.DataColumn("MoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoID)
            Me.columnQDFS = New Global.System.Data.DataColumn("QDFS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQDFS)
            Me.columnZiZhong = New Global.System.Data.DataColumn("ZiZhong", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZiZhong)
            Me.columnZWS = New Global.System.Data.DataColumn("ZWS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZWS)
            Me.columnZWBJ = New Global.System.Data.DataColumn("ZWBJ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZWBJ)
            Me.columnCSZG = New Global.System.Data.DataColumn("CSZG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCSZG)
            Me.columnQiSGD = New Global.System.Data.DataColumn("QiSGD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQiSGD)
            Me.columnZongKuan = New Global.System.Data.DataColumn("ZongKuan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZongKuan)
            Me.columnQL = New Global.System.Data.DataColumn("QL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQL)
            Me.columnHL = New Global.System.Data.DataColumn("HL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHL)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnVehicleID}, true))
            Me.columnVehicleID.AutoIncrement = true
            Me.columnVehicleID.AutoIncrementSeed = -1
            Me.columnVehicleID.AutoIncrementStep = -1
            Me.columnVehicleID.AllowDBNull = false
            Me.columnVehicleID.ReadOnly = true
            Me.columnVehicleID.Unique = true
            Me.columnVehicleName.MaxLength = 50
            Me.columnDescription.MaxLength = 2147483647
            Me.columnPictureFileName.MaxLength = 50
            Me.columnCCLX.MaxLength = 50
            Me.columnMoID.MaxLength = 50
            Me.columnQDFS.MaxLength = 50
            Me.columnZiZhong.MaxLength = 50
            Me.columnZWS.MaxLength = 50
            Me.columnZWBJ.MaxLength = 50
            Me.columnCSZG.MaxLength = 50
            Me.columnQiSGD.MaxLength = 50
            Me.columnZongKuan.MaxLength = 50
            Me.columnQL.MaxLength = 50
            Me.columnHL.MaxLength = 50
        End Sub
    End Class
End Class
