''' <summary>
''' Holds one unit of a vehicle by its serial number. Nothing here enforces that SerialNumber is
''' present or unique, so duplicates and Nothing are stored as given.
''' </summary>
Public Class VehicleItem
    Private mvarID As Object 'local copy
    Private mvarSerialNumber As Object 'local copy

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


Public Property SerialNumber() As Object
    Get
    'used when retrieving value of a property, on the right side of an assignment.
    'Syntax: Debug.Print X.SerialNumber
        If IsReference(mvarSerialNumber) Then
            SerialNumber = mvarSerialNumber
        Else
            SerialNumber = mvarSerialNumber
        End If
    End Get
    Set(ByVal vData As Object)
    'used when assigning a value to the property, on the left side of an assignment.
    'Syntax: X.SerialNumber = 5
        If IsReference(vData) And Not TypeOf vData Is String Then
            ' Both branches keep vData itself, so the serial number reads back in whatever type it
            ' was set with.
            mvarSerialNumber = vData
        Else
            mvarSerialNumber = vData
        End If
    End Set
End Property

End Class
