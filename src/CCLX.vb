''' <summary>
''' Holds one forklift type: an ID and its name MC, both typed Object and stored without
''' validation, so callers must convert them to the type they expect when reading.
''' </summary>
Public Class CCLX
    Private mvarID As Object 'local copy
    Private mvarMC As Object 'local copy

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
            ' Both branches assign vData unchanged; the IsReference test does not alter what is
            ' stored.
            mvarID = vData
        Else
            mvarID = vData
        End If
    End Set
End Property


Public Property MC() As Object
    Get
    'used when retrieving value of a property, on the right side of an assignment.
    'Syntax: Debug.Print X.MC
        If IsReference(mvarMC) Then
            MC = mvarMC
        Else
            MC = mvarMC
        End If
    End Get
    Set(ByVal vData As Object)
    'used when assigning a value to the property, on the left side of an assignment.
    'Syntax: X.MC = 5
        If IsReference(vData) And Not TypeOf vData Is String Then
            mvarMC = vData
        Else
            mvarMC = vData
        End If
    End Set
End Property


End Class
