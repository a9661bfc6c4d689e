''' <summary>
''' Data calls shared by the screens. Each Show function runs one query and returns its rows as a
''' Collection of record objects; a DBNull value becomes Nothing in the record.
''' </summary>
Public Class eCommDBCall

    Private Function GetTable(ByVal sSQL As String, ByVal ParamArray args() As Object) As DataTable
        Dim dt As New DataTable
        Using conn As New SqlClient.SqlConnection(My.Settings.drabeDexConnectionString)
            Dim cmd As New SqlClient.SqlCommand(sSQL, conn)
            For i As Integer = 0 To args.Length - 1 Step 2
                cmd.Parameters.AddWithValue(args(i), args(i + 1))
            Next
            Dim da As New SqlClient.SqlDataAdapter(cmd)
            da.Fill(dt)
        End Using
        Return dt
    End Function

    Private Function Value(ByVal row As DataRow, ByVal sColumn As String) As Object
        If Not row.Table.Columns.Contains(sColumn) OrElse IsDBNull(row(sColumn)) Then
            Return Nothing
        End If
        Return row(sColumn)
    End Function

    Public Function ShowEmployee() As Collection
        Dim col As New Collection
        For Each row As DataRow In GetTable("SELECT EmployeeID, EmployeeName FROM Employee ORDER BY EmployeeID").Rows
            Dim em As New Employee
            em.ID = Value(row, "EmployeeID")
            em.EmployeeName = Value(row, "EmployeeName")
            col.Add(em)
        Next
        Return col
    End Function

    Public Function ShowCCLX() As Collection
        Dim col As New Collection
        For Each row As DataRow In GetTable("SELECT ID, MC FROM CCLX ORDER BY ID").Rows
            Dim lx As New CCLX
            lx.ID = Value(row, "ID")
            lx.MC = Value(row, "MC")
            col.Add(lx)
        Next
        Return col
    End Function

    Public Function ShowVeType() As Collection
        Return VeTypes(GetTable("SELECT VehicleTypeID, VehicleTypeName FROM VehicleType ORDER BY VehicleTypeID"))
    End Function

    Public Function ShowCLLXByMC(ByVal sMC As String) As Collection
        Return VeTypes(GetTable("SELECT VehicleTypeID, VehicleTypeName FROM VehicleType WHERE VehicleTypeName = @MC", "@MC", sMC))
    End Function

    Private Function VeTypes(ByVal dt As DataTable) As Collection
        Dim col As New Collection
        For Each row As DataRow In dt.Rows
            Dim vt As New VehicleType
            vt.ID = Value(row, "VehicleTypeID")
            vt.VehicleTypeName = Value(row, "VehicleTypeName")
            col.Add(vt)
        Next
        Return col
    End Function

    ''' <summary>
    ''' The models of one vehicle type.
    ''' </summary>
    Public Function ShowCLMCByLX(ByVal sCPLXID As Integer) As Collection
        Dim ta As New drabeDexDataSet11TableAdapters.VehicleTableAdapter
        Return Vehicles(ta.GetDataBy(sCPLXID))
    End Function

    Public Function ShowIDByMC(ByVal sMC As String) As Collection
        Return ShowVeByVeName(sMC)
    End Function

    ''' <summary>
    ''' The models with this name, with their specs and charges.
    ''' </summary>
    Public Function ShowVeByVeName(ByVal sName As String) As Collection
        Dim ta As New drabeDexDataSet11TableAdapters.VehicleTableAdapter
        Return Vehicles(ta.GetDataBy4(sName))
    End Function

    Private Function Vehicles(ByVal dt As DataTable) As Collection
        Dim col As New Collection
        For Each row As DataRow In dt.Rows
            Dim ve As New Vehicle
            ve.ID = Value(row, "VehicleID")
            ve.VehicleTypeID = Value(row, "VehicleTypeID")
            ve.VehicleName = Value(row, "VehicleName")
            ve.Description = Value(row, "Description")
            ve.Deposit = Value(row, "Deposit")
            ve.DailyHireCharge = Value(row, "DailyHireCharge")
            ve.EHoursHireCharge = Value(row, "8HoursHireCharge")
            ve.MonthHireCharge = Value(row, "MonthHireCharge")
            ve.PictureFileName = Value(row, "PictureFileName")
            ve.CCLX = Value(row, "CCLX")
            ve.MoID = Value(row, "MoID")
            ve.QDFS = Value(row, "QDFS")
            ve.ZiZhong = Value(row, "ZiZhong")
            ve.ZWS = Value(row, "ZWS")
            ve.ZWBJ = Value(row, "ZWBJ")
            ve.CSZG = Value(row, "CSZG")
            ve.QiSGD = Value(row, "QiSGD")
            ve.ZongKuan = Value(row, "ZongKuan")
            ve.QL = Value(row, "QL")
            ve.HL = Value(row, "HL")
            col.Add(ve)
        Next
        Return col
    End Function

    Public Function ShowSN() As Collection
        Dim col As New Collection
        For Each row As DataRow In GetTable("SELECT VehicleItemID, SerialNumber FROM VehicleItem ORDER BY VehicleItemID").Rows
            Dim vi As New VehicleItem
            vi.ID = Value(row, "VehicleItemID")
            vi.SerialNumber = Value(row, "SerialNumber")
            col.Add(vi)
        Next
        Return col
    End Function
End Class
