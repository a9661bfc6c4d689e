''' <summary>
''' Holds one vehicle type. Vehicle.VehicleTypeID holds a value meant to match ID, but neither class
''' checks that the two agree.
''' </summary>
Public Class VehicleType
    Private mvarID As Object 'local copy
    Private mvarVehicleTypeName As Object 'local copy

Public Property ID() As Object
    Get
    'used when retrieving value of a property, on the right side of an assignment.
    'Syntax: Debug.Print X.ID
        If IsReference(mvarID) Then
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


Public Property VehicleTypeName() As Object
    Get
    'used when retrieving value of a property, on the right side of an assignment.
    'Syntax: Debug.Print X.VehicleTypeName
        If IsReference(mvarVehicleTypeName) Then
            VehicleTypeName = mvarVehicleTypeName
        Else
            VehicleTypeName = mvarVehicleTypeName
        End If
    End Get
    Set(ByVal vData As Object)
    'used when assigning a value to the property, on the left side of an assignment.
    'Syntax: X.VehicleTypeName = 5
        If IsReference(vData) And Not TypeOf vData Is String Then
            ' Both branches store vData unchanged. An empty or duplicate type name is kept exactly
            ' as it was given.
            mvarVehicleTypeName = vData
        Else
            mvarVehicleTypeName = vData
        End If
    End Set
End Property

End Class
