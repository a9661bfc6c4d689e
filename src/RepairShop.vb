''' <summary>
''' Holds one repair shop record. Both fields are typed Object, so any value, including Nothing, is
''' kept as given with no type check or conversion.
''' </summary>
Public Class RepairShop
    Private mvarID As Object 'local copy
    Private mvarRepairShopName As Object 'local copy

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
            ' Whichever branch runs, the field ends up holding vData itself, so a reference value
            ' stays the same instance the caller passed.
            mvarID = vData
        Else
            mvarID = vData
        End If
    End Set
End Property


Public Property RepairShopName() As Object
    Get
    'used when retrieving value of a property, on the right side of an assignment.
    'Syntax: Debug.Print X.RepairShopName
        If IsReference(mvarRepairShopName) Then
            RepairShopName = mvarRepairShopName
        Else
            RepairShopName = mvarRepairShopName
        End If
    End Get
    Set(ByVal vData As Object)
    'used when assigning a value to the property, on the left side of an assignment.
    'Syntax: X.RepairShopName = 5
        If IsReference(vData) And Not TypeOf vData Is String Then
            mvarRepairShopName = vData
        Else
            mvarRepairShopName = vData
        End If
    End Set
End Property

End Class
