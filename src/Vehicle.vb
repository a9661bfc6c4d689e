Imports System.ComponentModel

''' <summary>
''' Holds one vehicle's record: its type link, name, description, deposit, hire charges, picture
''' file name and further values under short names. Every field is Object, so no charge or measure
''' is checked here for range, sign or type. Callers doing arithmetic must convert first, and
''' Nothing passes through unchanged.
''' </summary>
Public Class Vehicle
    Private mvarID As Object 'local copy
    Private mvarVehicleTypeID As Object 'local copy
    Private mvarVehicleName As Object 'local copy
    Private mvarDescription As Object 'local copy
    Private mvarDeposit As Object 'local copy
    Private mvarDailyHireCharge As Object 'local copy
    ''' <summary>
    ''' Backs EHoursHireCharge. A field name may hold a digit after its first letter, but a property
    ''' name cannot start with one, so the two names differ.
    ''' </summary>
    Private mvar8HoursHireCharge As Object 'local copy
    Private mvarMonthHireCharge As Object 'local copy
    Private mvarPictureFileName As Object 'local copy
    ''' <summary>
    ''' The fields from here down have no comment. Each one is exposed through the property of the
    ''' same name without the mvar prefix.
    ''' </summary>
    Private mvarCCLX As Object
    Private mvarMoID As Object
    Private mvarQDFS As Object
    Private mvarZiZhong As Object
    Private mvarZWS As Object
    Private mvarZWBJ As Object
    Private mvarCSZG As Object
    Private mvarQiSGD As Object
    Private mvarZongKuan As Object
    Private mvarQL As Object
    Private mvarHL As Object


Public Property ID() As Object
    Get
    'used when retrieving value of a property, on the right side of an assignment.
    'Syntax: Debug.Print X.ID
        If IsReference(mvarID) Then
            ' Either branch returns the stored field itself, so a reference value comes back as
            ' the same instance that was set.
            ID = mvarID
        Else
            ID = mvarID
        End If
    End Get
    Set(ByVal vData As Object)
    'used when assigning a value to the property, on the left side of an assignment.
    'Syntax: X.ID = 5
        If IsReference(vData) And Not TypeOf vData Is String Then
            mvarID = vData
        Else
            mvarID = vData
        End If
    End Set
End Property


''' <summary>
''' Holds the ID of a VehicleType record as given. Nothing in this class checks that such a record
''' exists.
''' </summary>
Public Property VehicleTypeID() As Object
    Get
    'used when retrieving value of a property, on the right side of an assignment.
    'Syntax: Debug.Print X.VehicleTypeID
        If IsReference(mvarVehicleTypeID) Then
            VehicleTypeID = mvarVehicleTypeID
        Else
            VehicleTypeID = mvarVehicleTypeID
        End If
    End Get
    Set(ByVal vData As Object)
    'used when assigning a value to the property, on the left side of an assignment.
    'Syntax: X.VehicleTypeID = 5
        If IsReference(vData) And Not TypeOf vData Is String Then
            ' Both branches store vData unchanged. The property reads back exactly what was
            ' written, including Nothing.
            mvarVehicleTypeID = vData
        Else
            mvarVehicleTypeID = vData
        End If
    End Set
End Property


Public Property VehicleName() As Object
    Get
    'used when retrieving value of a property, on the right side of an assignment.
    'Syntax: Debug.Print X.VehicleName
        If IsReference(mvarVehicleName) Then
            VehicleName = mvarVehicleName
        Else
            VehicleName = mvarVehicleName
        End If
    End Get
    Set(ByVal vData As Object)
    'used when assigning a value to the property, on the left side of an assignment.
    'Syntax: X.VehicleName = 5
        If IsReference(vData) And Not TypeOf vData Is String Then
            mvarVehicleName = vData
        Else
            mvarVehicleName = vData
        End If
    End Set
End Property

''' <summary>
''' The properties from HL through QiSGD repeat the same get and set pattern as those above. Their
''' values are kept as given, without conversion or range checks.
''' </summary>
Public Property HL() As Object
    Get
'used when retrieving value of a property, on the right side of an assignment
'Syntax: Debug.Print X.HL
If IsReference(mvarHL) Then
    HL = mvarHL
Else
    HL = mvarHL
    End If
    End Get
    Set(ByVal vData As Object)
'used when assigning a value to the propertyn, on the left side of an assignment
'Syntax: X.HL = 5
    If IsReference(vData) And Not TypeOf vData Is String Then
        mvarHL = vData
    Else
        mvarHL = vData
        End If
    End Set
End Property

Public Property QL() As Object
    Get
'used when retrieving value of a property, on the right side of an assignment
'Syntax: Debug.Print X.QL
If IsReference(mvarQL) Then
    QL = mvarQL
Else
    QL = mvarQL
    End If
    End Get
    Set(ByVal vData As Object)
'used when assigning a value to the propertyn, on the left side of an assignment
'Syntax: X.QL = 5
    If IsReference(vData) And Not TypeOf vData Is String Then
        mvarQL = vData
    Else
        mvarQL = vData
        End If
    End Set
End Property

Public Property ZongKuan() As Object
    Get
'used when retrieving value of a property, on the right side of an assignment
'Syntax: Debug.Print X.ZongKuan
If IsReference(mvarZongKuan) Then
    ZongKuan = mvarZongKuan
Else
    ZongKuan = mvarZongKuan
    End If
    End Get
    Set(ByVal vData As Object)
'used when assigning a value to the propertyn, on the left side of an assignment
'Syntax: X.ZongKuan = 5
    If IsReference(vData) And Not TypeOf vData Is String Then
        mvarZongKuan = vData
    Else
        mvarZongKuan = vData
        End If
    End Set
End Property

Public Property ZiZhong() As Object
    Get
'used when retrieving value of a property, on the right side of an assignment
'Syntax: Debug.Print X.ZiZhong
If IsReference(mvarZiZhong) Then
    ZiZhong = mvarZiZhong
Else
    ZiZhong = mvarZiZhong
    End If
    End Get
    Set(ByVal vData As Object)
'used when assigning a value to the propertyn, on the left side of an assignment
'Syntax: X.ZiZhong = 5
    If IsReference(vData) And Not TypeOf vData Is String Then
        mvarZiZhong = vData
    Else
        mvarZiZhong = vData
        End If
    End Set
End Property

Public Property QDFS() As Object
    Get
'used when retrieving value of a property, on the right side of an assignment
'Syntax: Debug.Print X.QDFS
If IsReference(mvarQDFS) Then
    QDFS = mvarQDFS
Else
    QDFS = mvarQDFS
    End If
    End Get
    Set(ByVal vData As Object)
'used when assigning a value to the propertyn, on the left side of an assignment
'Syntax: X.QDFS = 5
    If IsReference(vData) And Not TypeOf vData Is String Then
        mvarQDFS = vData
    Else
        mvarQDFS = vData
        End If
    End Set
End Property

Public Property MoID() As Object
    Get
'used when retrieving value of a property, on the right side of an assignment
'Syntax: Debug.Print X.MoID
If IsReference(mvarMoID) Then
    MoID = mvarMoID
Else
    MoID = mvarMoID
    End If
    End Get
    Set(ByVal vData As Object)
'used when assigning a value to the propertyn, on the left side of an assignment
'Syntax: X.MoID = 5
    If IsReference(vData) And Not TypeOf vData Is String Then
        mvarMoID = vData
    Else
        mvarMoID = vData
        End If
    End Set
End Property

Public Property ZWS() As Object
    Get
'used when retrieving value of a property, on the right side of an assignment
'Syntax: Debug.Print X.ZWS
If IsReference(mvarZWS) Then
    ZWS = mvarZWS
Else
    ZWS = mvarZWS
    End If
    End Get
    Set(ByVal vData As Object)
'used when assigning a value to the propertyn, on the left side of an assignment
'Syntax: X.ZWS = 5
    If IsReference(vData) And Not TypeOf vData Is String Then
        mvarZWS = vData
    Else
        mvarZWS = vData
        End If
    End Set
End Property

Public Property ZWBJ() As Object
    Get
'used when retrieving value of a property, on the right side of an assignment
'Syntax: Debug.Print X.ZWBJ
If IsReference(mvarZWBJ) Then
    ZWBJ = mvarZWBJ
Else
    ZWBJ = mvarZWBJ
End If
    End Get
    Set(ByVal vData As Object)
'used when assigning a value to the propertyn, on the left side of an assignment
'Syntax: X.ZWBJ = 5
If IsReference(vData) And Not TypeOf vData Is String Then
    mvarZWBJ = vData
Else
    mvarZWBJ = vData
    End If
    End Set
End Property

Public Property CSZG() As Object
    Get
'used when retrieving value of a property, on the right side of an assignment
'Syntax: Debug.Print X.CSZG
If IsReference(mvarCSZG) Then
    CSZG = mvarCSZG
Else
    CSZG = mvarCSZG
    End If
    End Get
    Set(ByVal vData As Object)
'used when assigning a value to the propertyn, on the left side of an assignment
'Syntax: X.CSZG = 5
    If IsReference(vData) And Not TypeOf vData Is String Then
        mvarCSZG = vData
    Else
        mvarCSZG = vData
        End If
    End Set
End Property

Public Property QiSGD() As Object
    Get
'used when retrieving value of a property, on the right side of an assignment
'Syntax: Debug.Print X.QiSGD
If IsReference(mvarQiSGD) Then
    QiSGD = mvarQiSGD
Else
    QiSGD = mvarQiSGD
    End If
    End Get
    Set(ByVal vData As Object)
'used when assigning a value to the propertyn, on the left side of an assignment
'Syntax: X.QiSGD = 5
    If IsReference(vData) And Not TypeOf vData Is String Then
        mvarQiSGD = vData
    Else
        mvarQiSGD = vData
        End If
    End Set
End Property

''' <summary>
''' Stores only the name as given. No file is opened, resolved or checked for existence here, so a
''' missing picture is not detected at this point.
''' </summary>
Public Property PictureFileName() As Object
    Get
    'used when retrieving value of a property, on the right side of an assignment.
    'Syntax: Debug.Print X.PictureFileName
        If IsReference(mvarPictureFileName) Then
            PictureFileName = mvarPictureFileName
        Else
            PictureFileName = mvarPictureFileName
        End If
    End Get
    Set(ByVal vData As Object)
    'used when assigning a value to the property, on the left side of an assignment.
    'Syntax: X.PictureFileName = 5
        If IsReference(vData) And Not TypeOf vData Is String Then
            mvarPictureFileName = vData
        Else
            mvarPictureFileName = vData
        End If
    End Set
End Property

''' <summary>
''' The monthly, eight-hour and daily charges are independent values. None of them is derived from
''' another here, so changing the daily charge leaves the monthly one as it was.
''' </summary>
Public Property MonthHireCharge() As Object
    Get
    'used when retrieving value of a property, on the right side of an assignment.
    'Syntax: Debug.Print X.MonthHireCharge
        If IsReference(mvarMonthHireCharge) Then
            MonthHireCharge = mvarMonthHireCharge
        Else
            MonthHireCharge = mvarMonthHireCharge
        End If
    End Get
    Set(ByVal vData As Object)
    'used when assigning a value to the property, on the left side of an assignment.
    'Syntax: X.MonthHireCharge = 5
        If IsReference(vData) And Not TypeOf vData Is String Then
            mvarMonthHireCharge = vData
        Else
            mvarMonthHireCharge = vData
        End If
    End Set
End Property


''' <summary>
''' Reads and writes mvar8HoursHireCharge. Nothing else links the two names, so renaming one must
''' keep the other in step.
''' </summary>
Public Property EHoursHireCharge() As Object
    Get
    'used when retrieving value of a property, on the right side of an assignment.
    'Syntax: Debug.Print X.EHoursHireCharge
        If IsReference(mvar8HoursHireCharge) Then
            EHoursHireCharge = mvar8HoursHireCharge
        Else
            EHoursHireCharge = mvar8HoursHireCharge
        End If
    End Get
    Set(ByVal vData As Object)
    'used when assigning a value to the property, on the left side of an assignment.
    'Syntax: X.EHoursHireCharge = 5
        If IsReference(vData) And Not TypeOf vData Is String Then
            ' Stores vData as passed. A string such as "100" stays a string and is not turned into
            ' a number.
            mvar8HoursHireCharge = vData
        Else
            mvar8HoursHireCharge = vData
        End If
    End Set
End Property


Public Property DailyHireCharge() As Object
    Get
    'used when retrieving value of a property, on the right side of an assignment.
    'Syntax: Debug.Print X.DailyHireCharge
        If IsReference(mvarDailyHireCharge) Then
            DailyHireCharge = mvarDailyHireCharge
        Else
            DailyHireCharge = mvarDailyHireCharge
        End If
    End Get
    Set(ByVal vData As Object)
    'used when assigning a value to the property, on the left side of an assignment.
    'Syntax: X.DailyHireCharge = 5
        If IsReference(vData) And Not TypeOf vData Is String Then
            mvarDailyHireCharge = vData
        Else
            mvarDailyHireCharge = vData
        End If
    End Set
End Property


''' <summary>
''' Stored as given and not compared with any hire charge. A deposit lower than a charge, or
''' negative, is accepted.
''' </summary>
Public Property Deposit() As Object
    Get
    'used when retrieving value of a property, on the right side of an assignment.
    'Syntax: Debug.Print X.Deposit
        If IsReference(mvarDeposit) Then
            Deposit = mvarDeposit
        Else
            Deposit = mvarDeposit
        End If
    End Get
    Set(ByVal vData As Object)
    'used when assigning a value to the property, on the left side of an assignment.
    'Syntax: X.Deposit = 5
        If IsReference(vData) And Not TypeOf vData Is String Then
            mvarDeposit = vData
        Else
            mvarDeposit = vData
        End If
    End Set
End Property


Public Property Description() As Object
    Get
    'used when retrieving value of a property, on the right side of an assignment.
    'Syntax: Debug.Print X.Description
        If IsReference(mvarDescription) Then
            Description = mvarDescription
        Else
            Description = mvarDescription
        End If
    End Get
    Set(ByVal vData As Object)
    'used when assigning a value to the property, on the left side of an assignment.
    'Syntax: X.Description = 5
        If IsReference(vData) And Not TypeOf vData Is String Then
            mvarDescription = vData
        Else
            mvarDescription = vData
        End If
    End Set
End Property

Public Property CCLX() As Object
    Get
    'used when retrieving value of a property, on the right side of an assignment.
    'Syntax: Debug.Print X.CCLX
        If IsReference(mvarCCLX) Then
            CCLX = mvarCCLX
        Else
            CCLX = mvarCCLX
        End If
    End Get
    Set(ByVal vData As Object)
    'used when assigning a value to the property, on the left side of an assignment.
    'Syntax: X.CCLX = 5
        If IsReference(vData) And Not TypeOf vData Is String Then
            mvarCCLX = vData
        Else
            mvarCCLX = vData
        End If
    End Set
End Property
End Class
