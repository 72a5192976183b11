''' <summary>
''' Keeps the signed-in user's ID, username and names in shared fields, so every part of the program
''' sees one current user. clsDatabase.fcnGetUserInfo fills them through these shared properties
''' after a successful password check.
''' </summary>
Public Class clsUser

    Public Shared strUserID, strUsername, strLoginFirstName, strLoginLastName As String

    ''' <summary>
    ''' Nothing joins as empty text, so before any login this returns a single space. It is an
    ''' instance method even though it reads only shared fields.
    ''' </summary>
    Function fcnGetFullNameForCurrentUser()
        Return strLoginFirstName & " " & strLoginLastName
    End Function

    Public Shared Property propertyUserID() As String
        Get
            Return strUserID
        End Get
        Set(ByVal value As String)
            strUserID = value
        End Set
    End Property

    Public Shared Property propertyUsername() As String
        Get
            Return strUsername
        End Get
        Set(ByVal value As String)
            strUsername = value
        End Set
    End Property

    Public Shared Property propertyLoginFirstName() As String
        Get
            Return strLoginFirstName
        End Get
        Set(ByVal value As String)
            strLoginFirstName = value
        End Set
    End Property

    Public Shared Property propertyLoginLastName() As String
        Get
            Return strLoginLastName
        End Get
        Set(ByVal value As String)
            strLoginLastName = value
        End Set
    End Property
End Class
