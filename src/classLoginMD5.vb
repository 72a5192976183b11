Imports IST.DataHash

Public Class classLoginMD5
    Dim MD5 As New IST.DataHash.MD5
    Private strLoginName As String = My.Settings.LoginName
    Private strPassword = My.Settings.LoginPasswordHash

    Public Function Encrypt(ByVal value As String)

        Return MD5.Encrypt(value)

    End Function

    ''' <summary>
    ''' Returns True only when MD5.Verify accepts the test password against the stored hash setting
    ''' and the login name equals the stored login setting exactly; otherwise False.
    ''' </summary>
    Public Function Verify(ByVal strTestLoginName As String, ByVal strTestPassword As String) As Boolean

        If MD5.Verify(strTestPassword, strPassword) Then
            If strTestLoginName = strLoginName Then
                Return True
            Else
                Return False
            End If
        Else
            Return False
        End If

    End Function

End Class
