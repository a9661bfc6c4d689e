''' <summary>
''' Holds one employee record. Both fields are typed Object, so any value, including Nothing, is
''' kept as given with no type check or conversion.
''' </summary>
Public Class Employee
    Private mvarID As Object 'local copy
    Private mvarEmployeeName As Object 'local copy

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


Public Property EmployeeName() As Object
    Get
    'used when retrieving value of a property, on the right side of an assignment.
    'Syntax: Debug.Print X.EmployeeName
        If IsReference(mvarEmployeeName) Then
            EmployeeName = mvarEmployeeName
        Else
            EmployeeName = mvarEmployeeName
        End If
    End Get
    Set(ByVal vData As Object)
    'used when assigning a value to the property, on the left side of an assignment.
    'Syntax: X.EmployeeName = 5
        If IsReference(vData) And Not TypeOf vData Is String Then
            mvarEmployeeName = vData
        Else
            mvarEmployeeName = vData
        End If
    End Set
End Property

End Class
