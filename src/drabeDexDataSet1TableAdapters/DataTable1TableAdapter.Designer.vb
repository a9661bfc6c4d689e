Namespace drabeDexDataSet1TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class DataTable1TableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "DataTable1"
            tableMapping.ColumnMappings.Add("VehicleTypeName", "VehicleTypeName")
            tableMapping.ColumnMappings.Add("VehicleName", "VehicleName")
            tableMapping.ColumnMappings.Add("SerialNumber", "SerialNumber")
            tableMapping.ColumnMappings.Add("DatePurchased", "DatePurchased")
            tableMapping.ColumnMappings.Add("Color", "Color")
            tableMapping.ColumnMappings.Add("Status", "Status")
            tableMapping.ColumnMappings.Add("MoID", "MoID")
            tableMapping.ColumnMappings.Add("BodyID", "BodyID")
            tableMapping.ColumnMappings.Add("Descri", "Descri")
            tableMapping.ColumnMappings.Add("RShopName", "RShopName")
            tableMapping.ColumnMappings.Add("EmployeeName", "EmployeeName")
            tableMapping.ColumnMappings.Add("BeiJian", "BeiJian")
            tableMapping.ColumnMappings.Add("BS", "BS")
            tableMapping.ColumnMappings.Add("XBYS", "XBYS")
            tableMapping.ColumnMappings.Add("NSSJ", "NSSJ")
            tableMapping.ColumnMappings.Add("ZWS", "ZWS")
            tableMapping.ColumnMappings.Add("VehicleItemID", "VehicleItemID")
            tableMapping.ColumnMappings.Add("CDJ", "CDJ")
            tableMapping.ColumnMappings.Add("TSGN", "TSGN")
            tableMapping.ColumnMappings.Add("MJXS", "MJXS")
            tableMapping.ColumnMappings.Add("HL", "HL")
            tableMapping.ColumnMappings.Add("QL", "QL")
            tableMapping.ColumnMappings.Add("DCXH", "DCXH")
            tableMapping.ColumnMappings.Add("SHUJU", "SHUJU")
            tableMapping.ColumnMappings.Add("QDFS", "QDFS")
            tableMapping.ColumnMappings.Add("CS", "CS")
            tableMapping.ColumnMappings.Add("Status1", "Status1")
            tableMapping.ColumnMappings.Add("ZongKuan", "ZongKuan")
            tableMapping.ColumnMappings.Add("CSZG", "CSZG")
            tableMapping.ColumnMappings.Add("ZWBJ", "ZWBJ")
            tableMapping.ColumnMappings.Add("QiSGD", "QiSGD")
            tableMapping.ColumnMappings.Add("ZiZhong", "ZiZhong")
            tableMapping.ColumnMappings.Add("PurchasePrice", "PurchasePrice")
            tableMapping.ColumnMappings.Add("ZQC", "ZQC1")
            tableMapping.ColumnMappings.Add("CCLX", "CCLX")
            tableMapping.ColumnMappings.Add("Deposit", "Deposit")
            tableMapping.ColumnMappings.Add("DailyHireCharge", "DailyHireCharge")
            tableMapping.ColumnMappings.Add("8HoursHireCharge", "8HoursHireCharge")
            tableMapping.ColumnMappings.Add("MonthHireCharge", "MonthHireCharge")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.drabeDexConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(7) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT  VehicleType.VehicleTypeName, Vehicle.VehicleName, VehicleItem.SerialNumbe"& _ 
                "r, VehicleItem.DatePurchased, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                   VehicleItem.Color, VehicleItem.Status, VehicleI"& _ 
                "tem.MoID, VehicleItem.BodyID, VehicleItem.Descri, VehicleItem.RShopName, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                   Ve"& _ 
                "hicleItem.EmployeeName, VehicleItem.BeiJian, VehicleItem.BS, VehicleItem.XBYS, "& _ 
                "VehicleItem.NSSJ, VehicleItem.ZWS, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                   VehicleItem.VehicleItemID, VehicleItem.CD"& _ 
                "J, VehicleItem.TSGN, VehicleItem.MJXS, VehicleItem.HL, VehicleItem.QL, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                  "& _ 
                " VehicleItem.DCXH, VehicleItem.SHUJU, VehicleItem.QDFS, VehicleItem.CS, VehicleIt"& _ 
                "em.Status1, VehicleItem.ZQC, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                   VehicleItem.ZongKuan, VehicleItem.CSZG, Vehi"& _ 
                "cleItem.ZWBJ, VehicleItem.QiSGD, VehicleItem.ZiZhong, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                   VehicleItem.Purchase"& _ 
                "Price, VehicleItem.CCLX, Vehicle.Deposit, Vehicle.DailyHireCharge, Vehicle.[8Hour"& _ 
                "sHireCharge], " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                   Vehicle.MonthHireCharge" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM      Vehicle INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  "& _ 
                "                 VehicleType ON Vehicle.VehicleTypeID = VehicleType.VehicleTyp"& _ 
                "eID INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                   VehicleItem ON Vehicle.VehicleID = VehicleItem.Veh" & _ 
                "icleID"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT   VehicleType.VehicleTypeName, Vehicle.VehicleName, VehicleItem.SerialNumbe"& _ 
                "r, VehicleItem.DatePurchased, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                VehicleItem.Color, VehicleItem.Status, Vehicle"& _ 
                "Item.MoID, VehicleItem.BodyID, VehicleItem.Descri, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                VehicleItem.RShopName, V"& _ 
                "ehicleItem.EmployeeName, VehicleItem.BeiJian, VehicleItem.BS, VehicleItem.XBYS, "& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                VehicleItem.NSSJ, VehicleItem.ZWS, VehicleItem.VehicleIte"& _ 
                "mID, VehicleItem.CDJ, VehicleItem.TSGN, VehicleItem.MJXS, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                VehicleItem.HL, Vehicle"& _ 
                "Item.QL, VehicleItem.DCXH, VehicleItem.SHUJU, VehicleItem.QDFS, Ve"& _ 
                "hicleItem.CS, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                VehicleItem.Status1, VehicleItem.ZQC, VehicleItem.ZongKuan,"& _ 
                " VehicleItem.CSZG, VehicleItem.ZWBJ, VehicleItem.QiSGD, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                VehicleItem.ZiZhong, Vehic"& _ 
                "leItem.PurchasePrice, VehicleItem.CCLX, Vehicle.Deposit, Vehicle.DailyHireCharge"& _ 
                ", " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Vehicle.[8HoursHireCharge], Vehicle.MonthHireCharge" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM      Vehicle INN"& _ 
                "ER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                VehicleType ON Vehicle.VehicleTypeID = VehicleType.Veh"& _ 
                "icleTypeID INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                VehicleItem ON Vehicle.VehicleID = VehicleIt"& _ 
                "em.VehicleID" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE   (Vehicle.VehicleName = @vn)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vn", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "VehicleName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT  VehicleType.VehicleTypeName, Vehicle.VehicleName, VehicleItem.SerialNumbe"& _ 
                "r, VehicleItem.DatePurchased, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                   VehicleItem.Color, VehicleItem.Status, VehicleI"& _ 
                "tem.MoID, VehicleItem.BodyID, VehicleItem.Descri, VehicleItem.RShopName, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                   Ve"& _ 
                "hicleItem.EmployeeName, VehicleItem.BeiJian, VehicleItem.BS, VehicleItem.XBYS, V"& _ 
                "ehicleItem.NSSJ, VehicleItem.ZWS, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                   VehicleItem.VehicleItemID, VehicleItem.CDJ, "& _ 
                "VehicleItem.TSGN, VehicleItem.MJXS, VehicleItem.HL, VehicleItem.QL, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                  "& _ 
                " VehicleItem.DCXH, VehicleItem.SHUJU, VehicleItem.QDFS, VehicleItem.CS, VehicleIt"& _ 
                "em.Status1, VehicleItem.ZQC, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                   VehicleItem.ZongKuan, VehicleItem.CSZG, Vehi"& _ 
                "cleItem.ZWBJ, VehicleItem.QiSGD, VehicleItem.ZiZhong, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                   VehicleItem.Purchase"& _ 
                "Price, VehicleItem.CCLX, Vehicle.Deposit, Vehicle.DailyHireCharge, Vehicle.[8Hour"& _ 
                "sHireCharge], " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                   Vehicle.MonthHireCharge" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM      Vehicle INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  "& _ 
                "                 VehicleType ON Vehicle.VehicleTypeID = VehicleType.VehicleTyp"& _ 
                "eID INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                   VehicleItem ON Vehicle.VehicleID = VehicleItem.Veh" & _ 
                "icleID" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE   (VehicleType.VehicleTypeName = @vt)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vt", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "VehicleTypeName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT  VehicleType.VehicleTypeName, Vehicle.VehicleName, VehicleItem.SerialNumbe"& _ 
                "r, VehicleItem.DatePurchased, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                   VehicleItem.Color, VehicleItem.Status, VehicleI"& _ 
                "tem.MoID, VehicleItem.BodyID, VehicleItem.Descri, VehicleItem.RShopName, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                   Ve"& _ 
                "hicleItem.EmployeeName, VehicleItem.BeiJian, VehicleItem.BS, VehicleItem.XBYS, V"& _ 
                "ehicleItem.NSSJ, VehicleItem.ZWS, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                   VehicleItem.VehicleItemID, VehicleItem.CDJ, "& _ 
                "VehicleItem.TSGN, VehicleItem.MJXS, VehicleItem.HL, VehicleItem.QL, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                  "& _ 
                " VehicleItem.DCXH, VehicleItem.SHUJU, VehicleItem.QDFS, VehicleItem.CS, VehicleIt"& _ 
                "em.Status1, VehicleItem.ZQC, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                   VehicleItem.ZongKuan, VehicleItem.CSZG, Vehi"& _ 
                "cleItem.ZWBJ, VehicleItem.QiSGD, VehicleItem.ZiZhong, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                   VehicleItem.Purchase"& _ 
                "Price, VehicleItem.CCLX, Vehicle.Deposit, Vehicle.DailyHireCharge, Vehicle.[8Hour"& _ 
                "sHireCharge], " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                   Vehicle.MonthHireCharge" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM      Vehicle INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  "& _ 
                "                 VehicleType ON Vehicle.VehicleTypeID = VehicleType.VehicleTyp"& _ 
                "eID INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                   VehicleItem ON Vehicle.VehicleID = VehicleItem.Veh" & _ 
                "icleID" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE   (VehicleItem.RShopName = @RShopName)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RShopName", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "RShopName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT  VehicleType.VehicleTypeName, Vehicle.VehicleName, VehicleItem.SerialNumbe"& _ 
                "r, VehicleItem.DatePurchased, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                   VehicleItem.Color, VehicleItem.Status, VehicleI"& _ 
                "tem.MoID, VehicleItem.BodyID, VehicleItem.Descri, VehicleItem.RShopName, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                   Ve"& _ 
                "hicleItem.EmployeeName, VehicleItem.BeiJian, VehicleItem.BS, VehicleItem.XBYS, V"& _ 
                "ehicleItem.NSSJ, VehicleItem.ZWS, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                   VehicleItem.VehicleItemID, VehicleItem.CDJ, "& _ 
                "VehicleItem.TSGN, VehicleItem.MJXS, VehicleItem.HL, VehicleItem.QL, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                  "& _ 
                " VehicleItem.DCXH, VehicleItem.SHUJU, VehicleItem.QDFS, VehicleItem.CS, VehicleIt"& _ 
                "em.Status1, VehicleItem.ZQC, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                   VehicleItem.ZongKuan, VehicleItem.CSZG, Vehi"& _ 
                "cleItem.ZWBJ, VehicleItem.QiSGD, VehicleItem.ZiZhong, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                   VehicleItem.Purchase"& _ 
                "Price, VehicleItem.CCLX, Vehicle.Deposit, Vehicle.DailyHireCharge, Vehicle.[8Hour"& _ 
                "sHireCharge], " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                   Vehicle.MonthHireCharge" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM      Vehicle INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  "& _ 
                "                 VehicleType ON Vehicle.VehicleTypeID = VehicleType.VehicleTyp"& _ 
                "eID INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                   VehicleItem ON Vehicle.VehicleID = VehicleItem.Veh" & _ 
                "icleID" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE   (VehicleItem.SerialNumber = @SerialNumber)"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SerialNumber", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "SerialNumber", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT  VehicleType.VehicleTypeName, Vehicle.VehicleName, VehicleItem.SerialNumbe"& _ 
                "r, VehicleItem.DatePurchased, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                   VehicleItem.Color, VehicleItem.Status, VehicleI"& _ 
                "tem.MoID, VehicleItem.BodyID, VehicleItem.Descri, VehicleItem.RShopName, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                   Ve"& _ 
                "hicleItem.EmployeeName, VehicleItem.BeiJian, VehicleItem.BS, VehicleItem.XBYS, V"& _ 
                "ehicleItem.NSSJ, VehicleItem.ZWS, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                   VehicleItem.VehicleItemID, VehicleItem.CDJ, "& _ 
                "VehicleItem.TSGN, VehicleItem.MJXS, VehicleItem.HL, VehicleItem.QL, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                  "& _ 
                " VehicleItem.DCXH, VehicleItem.SHUJU, VehicleItem.QDFS, VehicleItem.CS, VehicleIt"& _ 
                "em.Status1, VehicleItem.ZQC, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                   VehicleItem.ZongKuan, VehicleItem.CSZG, Vehi"& _ 
                "cleItem.ZWBJ, VehicleItem.QiSGD, VehicleItem.ZiZhong, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                   VehicleItem.Purchase"& _ 
                "Price, VehicleItem.CCLX, Vehicle.Deposit, Vehicle.DailyHireCharge, Vehicle.[8Hour"& _ 
                "sHireCharge], " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                   Vehicle.MonthHireCharge" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM      Vehicle INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  "& _ 
                "                 VehicleType ON Vehicle.VehicleTypeID = VehicleType.VehicleTyp"& _ 
                "eID INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                   VehicleItem ON Vehicle.VehicleID = VehicleItem.Veh" & _ 
                "icleID" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE   (VehicleItem.Status = @Status)"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Status", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "Status", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "SELECT  VehicleType.VehicleTypeName, Vehicle.VehicleName, VehicleItem.SerialNumbe"& _ 
                "r, VehicleItem.DatePurchased, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                   VehicleItem.Color, VehicleItem.Status, VehicleI"& _ 
                "tem.MoID, VehicleItem.BodyID, VehicleItem.Descri, VehicleItem.RShopName, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                   Ve"& _ 
                "hicleItem.EmployeeName, VehicleItem.BeiJian, VehicleItem.BS, VehicleItem.XBYS, V"& _ 
                "ehicleItem.NSSJ, VehicleItem.ZWS, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                   VehicleItem.VehicleItemID, VehicleItem.CDJ, "& _ 
                "VehicleItem.TSGN, VehicleItem.MJXS, VehicleItem.HL, VehicleItem.QL, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                  "& _ 
                " VehicleItem.DCXH, VehicleItem.SHUJU, VehicleItem.QDFS, VehicleItem.CS, VehicleIt"& _ 
                "em.Status1, VehicleItem.ZQC, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                   VehicleItem.ZongKuan, VehicleItem.CSZG, Vehi"& _ 
                "cleItem.ZWBJ, VehicleItem.QiSGD, VehicleItem.ZiZhong, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                   VehicleItem.Purchase"& _ 
                "Price, VehicleItem.CCLX, Vehicle.Deposit, Vehicle.DailyHireCharge, Vehicle.[8Hour"& _ 
                "sHireCharge], " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                   Vehicle.MonthHireCharge" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM      Vehicle INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  "& _ 
                "                 VehicleType ON Vehicle.VehicleTypeID = VehicleType.VehicleTyp"& _ 
                "eID INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                   VehicleItem ON Vehicle.VehicleID = VehicleItem.Veh" & _ 
                "icleID" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE   (VehicleItem.CCLX = @NM)"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NM", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "CCLX", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(7).Connection = Me.Connection
            Me._commandCollection(7).CommandText = "UPDATE  VehicleItem"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET         Status = @Status, RShopName = @RShopName, XBYS = @XBYS, NSSJ = @"& _ 
                "NSSJ, BS = @BS"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE   (VehicleItemID = @VehicleItemID)"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Status", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "Status", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RShopName", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "RShopName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@XBYS", Global.System.Data.SqlDbType.Float, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "XBYS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NSSJ", Global.System.Data.SqlDbType.SmallDateTime, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "NSSJ", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BS", Global.System.Data.SqlDbType.Float, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "BS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VehicleItemID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "VehicleItemID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As drabeDexDataSet1.DataTable1DataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As drabeDexDataSet1.DataTable1DataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As drabeDexDataSet1.DataTable1DataTable = New drabeDexDataSet1.DataTable1DataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBy(ByVal dataTable As drabeDexDataSet1.DataTable1DataTable, ByVal vn As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (vn Is Nothing) Then
                Throw New Global.System.ArgumentNullException("vn")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(vn,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy6(ByVal vn As String) As drabeDexDataSet1.DataTable1DataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (vn Is Nothing) Then
                Throw New Global.System.ArgumentNullException("vn")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(vn,String)
            End If
            Dim dataTable As drabeDexDataSet1.DataTable1DataTable = New drabeDexDataSet1.DataTable1DataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByCP(ByVal dataTable As drabeDexDataSet1.DataTable1DataTable, ByVal vt As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (vt Is Nothing) Then
                Throw New Global.System.ArgumentNullException("vt")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(vt,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy3(ByVal vt As String) As drabeDexDataSet1.DataTable1DataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (vt Is Nothing) Then
                Throw New Global.System.ArgumentNullException("vt")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(vt,String)
            End If
            Dim dataTable As drabeDexDataSet1.DataTable1DataTable = New drabeDexDataSet1.DataTable1DataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByRshop(ByVal dataTable As drabeDexDataSet1.DataTable1DataTable, ByVal RShopName As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (RShopName Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(RShopName,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy5(ByVal RShopName As String) As drabeDexDataSet1.DataTable1DataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (RShopName Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(RShopName,String)
            End If
            Dim dataTable As drabeDexDataSet1.DataTable1DataTable = New drabeDexDataSet1.DataTable1DataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBySN(ByVal dataTable As drabeDexDataSet1.DataTable1DataTable, ByVal SerialNumber As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            If (SerialNumber Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SerialNumber")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(SerialNumber,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy(ByVal SerialNumber As String) As drabeDexDataSet1.DataTable1DataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            If (SerialNumber Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SerialNumber")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(SerialNumber,String)
            End If
            Dim dataTable As drabeDexDataSet1.DataTable1DataTable = New drabeDexDataSet1.DataTable1DataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByStatus(ByVal dataTable As drabeDexDataSet1.DataTable1DataTable, ByVal Status As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            If (Status Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Status,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy2(ByVal Status As String) As drabeDexDataSet1.DataTable1DataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            If (Status Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Status,String)
            End If
            Dim dataTable As drabeDexDataSet1.DataTable1DataTable = New drabeDexDataSet1.DataTable1DataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByXH(ByVal dataTable As drabeDexDataSet1.DataTable1DataTable, ByVal NM As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
            If (NM Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(NM,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy4(ByVal NM As String) As drabeDexDataSet1.DataTable1DataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
            If (NM Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(NM,String)
            End If
            Dim dataTable As drabeDexDataSet1.DataTable1DataTable = New drabeDexDataSet1.DataTable1DataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateQuerySTATUS(ByVal Status As String, ByVal RShopName As String, ByVal XBYS As Global.System.Nullable(Of Double), ByVal NSSJ As Global.System.Nullable(Of Date), ByVal BS As Global.System.Nullable(Of Double), ByVal VehicleItemID As Integer) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(7)
            If (Status Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(Status,String)
            End If
            If (RShopName Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(RShopName,String)
            End If
            If (XBYS.HasValue = true) Then
                command.Parameters(2).Value = CType(XBYS.Value,Double)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (NSSJ.HasValue = true) Then
                command.Parameters(3).Value = CType(NSSJ.Value,Date)
            Else
                command.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (BS.HasValue = true) Then
                command.Parameters(4).Value = CType(BS.Value,Double)
            Else
                command.Parameters(4).Value = Global.System.DBNull.Value
            End If
            command.Parameters(5).Value = CType(VehicleItemID,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
    End Class
    
End Namespace
