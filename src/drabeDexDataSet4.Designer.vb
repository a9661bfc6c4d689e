'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("drabeDexDataSet4"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class drabeDexDataSet4
    Inherits Global.System.Data.DataSet
    
    Private tableCKD As CKDDataTable
    
    Private tableCKDNR As CKDNRDataTable
    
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
    Public ReadOnly Property CKD() As CKDDataTable
        Get
            Return Me.tableCKD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CKDNR() As CKDNRDataTable
        Get
            Return Me.tableCKDNR
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "drabeDexDataSet4"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/drabeDexDataSet4.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableCKD = New CKDDataTable()
        MyBase.Tables.Add(Me.tableCKD)
        Me.tableCKDNR = New CKDNRDataTable()
        MyBase.Tables.Add(Me.tableCKDNR)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class CKDDataTable
        Inherits Global.System.Data.DataTable
        
        Private columnCKDID As Global.System.Data.DataColumn
        
        Private columnBH As Global.System.Data.DataColumn
        
        Private columnRQ As Global.System.Data.DataColumn
        
        Private columnLX As Global.System.Data.DataColumn
        
        Private columnCK As Global.System.Data.DataColumn
        
        Private columnDW As Global.System.Data.DataColumn
        
        Private columnJBR As Global.System.Data.DataColumn
        
        Private columnBM As Global.System.Data.DataColumn
        
        Private columnZT As Global.System.Data.DataColumn
        
        Private columnDescr As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CKD"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCKDID = New Global.System.Data.DataColumn("CKDID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCKDID)
            Me.columnBH = New Global.System.Data.DataColumn("BH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBH)
            Me.columnRQ = New Global.System.Data.DataColumn("RQ", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRQ)
            Me.columnLX = New Global.System.Data.DataColumn("LX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLX)
            Me.columnCK = New Global.System.Data.DataColumn("CK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCK)
            Me.columnDW = New Global.System.Data.DataColumn("DW", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDW)
            Me.columnJBR = New Global.System.Data.DataColumn("JBR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJBR)
            Me.columnBM = New Global.System.Data.DataColumn("BM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBM)
            Me.columnZT = New Global.System.Data.DataColumn("ZT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZT)
            Me.columnDescr = New Global.System.Data.DataColumn("Descr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescr)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCKDID}, true))
            Me.columnCKDID.AutoIncrement = true
            Me.columnCKDID.AutoIncrementSeed = -1
            Me.columnCKDID.AutoIncrementStep = -1
            Me.columnCKDID.AllowDBNull = false
            Me.columnCKDID.ReadOnly = true
            Me.columnCKDID.Unique = true
            Me.columnBH.MaxLength = 50
            Me.columnLX.MaxLength = 50
            Me.columnCK.MaxLength = 50
            Me.columnDW.MaxLength = 50
            Me.columnJBR.MaxLength = 50
            Me.columnBM.MaxLength = 50
            Me.columnZT.MaxLength = 50
            Me.columnDescr.MaxLength = 2147483647
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class CKDNRDataTable
        Inherits Global.System.Data.DataTable
        
        Private columnCKDNRID As Global.System.Data.DataColumn
        
        Private columnDJBH As Global.System.Data.DataColumn
        
        Private columnBH As Global.System.Data.DataColumn
        
        Private columnCPMC As Global.System.Data.DataColumn
        
        Private columnSL As Global.System.Data.DataColumn
        
        Private columnPrice As Global.System.Data.DataColumn
        
        Private columnGuiG As Global.System.Data.DataColumn
        
        Private columnJLDW As Global.System.Data.DataColumn
        
        Private columnDescr As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CKDNR"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCKDNRID = New Global.System.Data.DataColumn("CKDNRID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCKDNRID)
            Me.columnDJBH = New Global.System.Data.DataColumn("DJBH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDJBH)
            Me.columnBH = New Global.System.Data.DataColumn("BH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBH)
            Me.columnCPMC = New Global.System.Data.DataColumn("CPMC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPMC)
            Me.columnSL = New Global.System.Data.DataColumn("SL", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSL)
            Me.columnPrice = New Global.System.Data.DataColumn("Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice)
            Me.columnGuiG = New Global.System.Data.DataColumn("GuiG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGuiG)
            Me.columnJLDW = New Global.System.Data.DataColumn("JLDW", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJLDW)
            Me.columnDescr = New Global.System.Data.DataColumn("Descr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescr)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCKDNRID}, true))
            Me.columnCKDNRID.AutoIncrement = true
            Me.columnCKDNRID.AutoIncrementSeed = -1
            Me.columnCKDNRID.AutoIncrementStep = -1
            Me.columnCKDNRID.AllowDBNull = false
            Me.columnCKDNRID.ReadOnly = true
            Me.columnCKDNRID.Unique = true
            Me.columnDJBH.MaxLength = 50
            Me.columnBH.MaxLength = 50
            Me.columnCPMC.MaxLength = 50
            Me.columnGuiG.MaxLength = 50
            Me.columnJLDW.MaxLength = 50
            Me.columnDescr.MaxLength = 2147483647
        End Sub
    End Class
End Class
