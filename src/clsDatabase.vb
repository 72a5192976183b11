Imports MySql.Data.MySqlClient

''' <summary>
''' Wraps every MySQL stored-procedure call the program makes: creating accounts, checking logins,
''' submitting articles, updating votes, loading the newest and top articles, and filling a category
''' list. Each database method builds a MySqlCommand whose text is a CALL statement with named
''' parameters, opens a connection, runs the command and closes the connection again. Query results
''' are not returned to the caller. Instead they are written into the shared properties of clsUser
''' and clsArticles, or straight into a ComboBox, so callers read those after the call. Most methods
''' catch their own errors, show a message box and then return Nothing.
''' </summary>
Public Class clsDatabase

    Private myReader As MySqlDataReader
    Private article As MySqlDataReader
    Private objArticles As clsArticles
    Private strFirstName As String
    Private strLastName As String
    Private strUsername As String
    Private strPassword As String
    ''' <summary>
    ''' This helper is used only by fcnEncrypt, because the login methods create their own local
    ''' instance.
    ''' </summary>
    Dim MD5 As New IST.DataHash.MD5
    ''' <summary>
    ''' Read from My.Settings once, when the class is first used, so a later change to the setting
    ''' at run time does not reach this field or the shared connection. Methods that read
    ''' My.Settings.DBConnection directly do see the change.
    ''' </summary>
    Private Shared MyConnection As String = My.Settings.DBConnection
    ''' <summary>
    ''' One connection object shared by every instance of the class. Only fcnCreateNewUser uses it;
    ''' every other database method declares a local connection of the same name that hides this
    ''' one.
    ''' </summary>
    Dim Shared connection As New MySqlConnection(MyConnection)

    ''' <summary>
    ''' Returns whatever the MD5 helper's Encrypt gives for the value. If Encrypt throws, the user
    ''' sees a message and the caller gets Nothing, so callers must handle Nothing instead of a
    ''' string.
    ''' </summary>
    Function fcnEncrypt(value As String)
        Try
            Return MD5.Encrypt(value)
        Catch ex As Exception
            MessageBox.Show("There was an error while encrypting the password, try again.", "Error")

        End Try
        Return Nothing
    End Function

    Function fcnCreateNewUser(ByRef strUsername, ByRef strPassword, ByRef strFirstName, ByRef strLastName)
        Dim commandCheckUsername As MySqlCommand
        Dim commandAddUser As MySqlCommand
        Dim myReader As MySqlDataReader
        Try
            commandAddUser = New MySqlCommand
            commandCheckUsername = New MySqlCommand
            'Check for username first before going into creating the user. It will tell the user value that the username has already been taken if not do the rest.
            commandCheckUsername.CommandText = "CALL StoredProcedureCreateNewUserGetUsernames()"
            commandCheckUsername.CommandType = CommandType.Text
            commandCheckUsername.Connection = connection

            ' The insert command is fully built before the connection opens, but it runs only if
            ' the username scan below finds no match.
            With commandAddUser
                .CommandText = "CALL StoredProcedureCreateNewUser(@username, @password, @firstName, @lastName);"
                .Parameters.AddWithValue("@username", strUsername)
                .Parameters.AddWithValue("@password", strPassword)
                .Parameters.AddWithValue("@firstName", strFirstName)
                .Parameters.AddWithValue("@lastName", strLastName)
                .CommandType = CommandType.Text
                .Connection = connection
            End With

            connection.Open()
            myReader = commandCheckUsername.ExecuteReader
            'Looks for a username match in the table just like a search function. If it has it will inform the user and return 2 (Username taken). Basically acts like a query search while it reads the table.
            Do While myReader.Read
                ' StrComp with CompareMethod.Text ignores case, so an existing "Alice" blocks a
                ' new "alice" and the method returns 2 before anything is inserted.
                If StrComp(myReader.GetValue(myReader.GetOrdinal("userUsername")), strUsername, CompareMethod.Text) = 0 Then
                    connection.Close()
                    Return 2
                End If
            Loop
            connection.Close()
            With commandAddUser
                connection.Open()
                ' None of the reader's rows are read; running the CALL is what inserts the user.
                ' The method reports success as soon as the call returns without throwing.
                myReader = commandAddUser.ExecuteReader
                connection.Close()
                MessageBox.Show("You have successfully created a new user", "Success!")
                Return True
            End With

            'The actual end of it all. If everything else has passed it will talk to database and insert the new user.

        Catch ex As Exception
            MessageBox.Show("There was an error while connecting to the database please try again later.", "Error")

        End Try
        ' Reached only after an exception, since every path through the Try block returns.
        connection.Close()
        Return Nothing
    End Function


    ''' <summary>
    ''' Returns True only when the first row the procedure gives for the username passes the MD5
    ''' helper's Verify. A failed check, no rows or an error all return Nothing. Both branches
    ''' inside the loop return, so rows after the first are never examined.
    ''' </summary>
    Public Function fcnVerifyCredentials(ByVal strUsername, ByVal strPassword)
        ' A new connection on each call, hiding the shared field, so this method does not depend
        ' on the state of the shared connection.
        Dim connection As New MySqlConnection
        Try
            Dim MD5 As New IST.DataHash.MD5
            connection.ConnectionString = My.Settings.DBConnection
            Dim command As New MySqlCommand
            Dim myReader As MySqlDataReader
            command.Connection = connection
            command.CommandText = "CALL StoredProcedureVerifyCredentials(@username)"
            command.Parameters.AddWithValue("@username", strUsername)
            command.Connection = connection
            If connection.State = ConnectionState.Closed Then
                connection.Open()
            End If
            myReader = command.ExecuteReader
            While myReader.Read
                ' The plain password argument goes first and the stored userPassword value second.
                If MD5.Verify(strPassword, myReader.GetValue(myReader.GetOrdinal("userPassword"))) = True Then
                    myReader.Close()
                    connection.Close()
                    Return True
                End If
                myReader.Close()
                connection.Close()
                Return Nothing
            End While
            myReader.Close()
            connection.Close()
        Catch ex As Exception
            MessageBox.Show("There was an error while connecting to the database please try again later.", "Error")
        End Try
        connection.Close()
        Return Nothing
    End Function

    ''' <summary>
    ''' Does the same lookup and check as fcnVerifyCredentials. On success it also copies userID,
    ''' userUsername, userFirstName and userLastName into clsUser's shared properties before
    ''' returning True, which makes them the current user for the whole program. On a failed check,
    ''' no rows or an error, those properties keep whatever they held before.
    ''' </summary>
    Public Function fcnGetUserInfo(ByVal strUsername, ByVal strPassword)
        Dim connection As New MySqlConnection
        Try
            Dim MD5 As New IST.DataHash.MD5
            connection.ConnectionString = My.Settings.DBConnection
            Dim command As New MySqlCommand
            Dim myReader As MySqlDataReader
            command.Connection = connection
            command.CommandText = "CALL StoredProcedureGetUserInfo(@username)"
            command.Parameters.AddWithValue("@username", strUsername)
            command.Connection = connection
            If connection.State = ConnectionState.Closed Then
                connection.Open()
            End If

            myReader = command.ExecuteReader
            While myReader.Read
                If MD5.Verify(strPassword, myReader.GetValue(myReader.GetOrdinal("userPassword"))) = True Then
                    ' GetValue returns Object, and assigning it to these String properties
                    ' converts it at run time. A NULL column arrives as DBNull, which VB cannot
                    ' convert to String, so it throws and ends in the catch block.
                    clsUser.propertyUserID = myReader.GetValue(myReader.GetOrdinal("userID"))
                    clsUser.propertyUsername = myReader.GetValue(myReader.GetOrdinal("userUsername"))
                    clsUser.propertyLoginFirstName = myReader.GetValue(myReader.GetOrdinal("userFirstName"))
                    clsUser.propertyLoginLastName = myReader.GetValue(myReader.GetOrdinal("userLastName"))
                    myReader.Close()
                    connection.Close()
                    Return True
                End If
                myReader.Close()
                connection.Close()
                Return Nothing
            End While
            myReader.Close()
            connection.Close()
        Catch ex As Exception
            MessageBox.Show("There was an error while connecting to the database please try again later.", "Error")
        End Try
        connection.Close()
        Return Nothing
    End Function

    ''' <summary>
    ''' Inserts an article through a newly opened connection built from the shared MyConnection
    ''' string. On success it returns the DialogResult of the thank-you message. On a MySqlException
    ''' it returns 0 without telling the user, and any other exception type is not caught here and
    ''' reaches the caller.
    ''' </summary>
    Function fcnSubmitArticles(ByRef strNewArticleTitleName As String, ByRef strURL As String, ByRef strDescriptionForNewArticle As String, ByRef strCategory As String)

        Dim connection As New MySqlConnection(MyConnection)
        Try
            Dim command As New MySqlCommand
            connection.Open()
            command.Connection = connection
            command.CommandText = "CALL StoredProcedureSubmitArticles(@title, @url, @description, @category)"
            command.Parameters.AddWithValue("@title", strNewArticleTitleName)
            command.Parameters.AddWithValue("@url", strURL)
            command.Parameters.AddWithValue("@description", strDescriptionForNewArticle)
            command.Parameters.AddWithValue("@category", strCategory)
            ' Prepare needs an open connection, so the Open call above must stay ahead of it.
            command.Prepare()
            command.ExecuteNonQuery()
            connection.Close()
            Return MessageBox.Show("Congrats, Thank you for the new article.")
        Catch ex As MySqlException
            connection.Close()
            Return 0
        End Try

    End Function

    ''' <summary>
    ''' Runs the update procedure once with the given vote value and article name, and always
    ''' returns Nothing. Whether the value is added to the count or stored as it is gets decided
    ''' inside the procedure, not here.
    ''' </summary>
    Function fcnUpdateNewArticleCount(ByVal intVotes As Integer, ByVal strArticleName As String)
        Dim connection As New MySqlConnection
        Try
            connection.ConnectionString = My.Settings.DBConnection
            Dim command As New MySqlCommand
            'No need for a loop or it will record X amount of votes
            With command
                .CommandText = "CALL StoredProcedureUpdateNewArticleCount(@votes, @articleName)"
                .Parameters.AddWithValue("@votes", intVotes)
                .Parameters.AddWithValue("@articleName", strArticleName)
                .Connection = connection
            End With
            If connection.State = ConnectionState.Closed Then
                connection.Open()
            End If
            command.ExecuteNonQuery()
            connection.Close()

        Catch ex As Exception
            MessageBox.Show("There was an error while connecting to the database please try again later.", "Error")
        End Try
        connection.Close()
        Return Nothing
    End Function

    ''' <summary>
    ''' Works like fcnUpdateNewArticleCount but calls the top-articles procedure; the two methods
    ''' differ only in the CALL text.
    ''' </summary>
    Function fcnUpdateTopArticleCount(ByVal intVotes As Integer, ByVal strArticleName As String)
        Dim connection As New MySqlConnection
        Try
            connection.ConnectionString = My.Settings.DBConnection
            Dim command As New MySqlCommand
            'No need for a loop or it will record X amount of votes
            With command
                .CommandText = "CALL StoredProcedureUpdateTopArticleCount(@votes, @articleName)"
                .Parameters.AddWithValue("@votes", intVotes)
                .Parameters.AddWithValue("@articleName", strArticleName)
                .Connection = connection
            End With
            If connection.State = ConnectionState.Closed Then
                connection.Open()
            End If
            command.ExecuteNonQuery()
            connection.Close()

        Catch ex As Exception
            MessageBox.Show("There was an error while connecting to the database please try again later.", "Error")
        End Try
        connection.Close()
        Return Nothing
    End Function

    ''' <summary>
    ''' Copies the rows of the new-articles procedure into the three numbered slots on clsArticles,
    ''' in the order the procedure returns them. The counter goes from 0 to 1 to 2 and then stops,
    ''' so every row after the second lands in slot 3. With five rows, slots 1 and 2 hold rows one
    ''' and two and slot 3 holds row five. With fewer than three rows, the unfilled slots keep their
    ''' earlier values.
    ''' </summary>
    Function fcnLoadNewArticles()
        Dim connection As New MySqlConnection
        Try
            connection.ConnectionString = My.Settings.DBConnection
            Dim command As New MySqlCommand
            Dim myReader As MySqlDataReader
            Dim newArticleCount As Integer
            command.Connection = connection
            command.CommandText = "CALL StoredProcedureLoadNewArticles()"
            command.Connection = connection
            If connection.State = ConnectionState.Closed Then
                connection.Open()
            End If
            myReader = command.ExecuteReader
            'Set new article counter to 0
            newArticleCount = 0

            While myReader.Read

                'Depending on the counter set the data to the correct article number variables
                If newArticleCount = 0 Then
                    clsArticles.propertyNewArticle1Title = myReader.GetValue(myReader.GetOrdinal("artTitle"))
                    clsArticles.propertyNewArticle1Date = myReader.GetValue(myReader.GetOrdinal("artDate"))
                    clsArticles.propertyNewArticle1Category = myReader.GetValue(myReader.GetOrdinal("artCategory"))
                    clsArticles.propertyNewArticle1Votes = myReader.GetValue(myReader.GetOrdinal("artVotes"))
                    clsArticles.propertyNewArticle1Description = myReader.GetValue(myReader.GetOrdinal("artDescription"))
                    clsArticles.propertyNewArticle1URL = myReader.GetValue(myReader.GetOrdinal("artURL"))
                    newArticleCount = newArticleCount + 1
                ElseIf newArticleCount = 1 Then
                    clsArticles.propertyNewArticle2Title = myReader.GetValue(myReader.GetOrdinal("artTitle"))
                    clsArticles.propertyNewArticle2Date = myReader.GetValue(myReader.GetOrdinal("artDate"))
                    clsArticles.propertyNewArticle2Category = myReader.GetValue(myReader.GetOrdinal("artCategory"))
                    clsArticles.propertyNewArticle2Votes = myReader.GetValue(myReader.GetOrdinal("artVotes"))
                    clsArticles.propertyNewArticle2Description = myReader.GetValue(myReader.GetOrdinal("artDescription"))
                    clsArticles.propertyNewArticle2URL = myReader.GetValue(myReader.GetOrdinal("artURL"))
                    newArticleCount = newArticleCount + 1
                Else
                    clsArticles.propertyNewArticle3Title = myReader.GetValue(myReader.GetOrdinal("artTitle"))
                    clsArticles.propertyNewArticle3Date = myReader.GetValue(myReader.GetOrdinal("artDate"))
                    clsArticles.propertyNewArticle3Category = myReader.GetValue(myReader.GetOrdinal("artCategory"))
                    clsArticles.propertyNewArticle3Votes = myReader.GetValue(myReader.GetOrdinal("artVotes"))
                    clsArticles.propertyNewArticle3Description = myReader.GetValue(myReader.GetOrdinal("artDescription"))
                    clsArticles.propertyNewArticle3URL = myReader.GetValue(myReader.GetOrdinal("artURL"))
                    'Not going to over think this. No need for an extra variable lol.
                End If
            End While
            myReader.Close()
            connection.Close()
        Catch ex As Exception
            MessageBox.Show("There was an error while connecting to the database please try again later.", "Error")
        End Try
        connection.Close()
        Return Nothing
    End Function

    ''' <summary>
    ''' Mirrors fcnLoadNewArticles for the top-articles procedure and the TopArticle slots, with the
    ''' same rule that every row past the second overwrites slot 3.
    ''' </summary>
    Function fcnLoadTopArticles()
        Dim connection As New MySqlConnection
        Try
            connection.ConnectionString = My.Settings.DBConnection
            Dim command As New MySqlCommand
            Dim myReader As MySqlDataReader
            Dim topArticleCount As Integer
            command.Connection = connection
            command.CommandText = "CALL StoredProcedureLoadTopArticles()"
            command.Connection = connection
            If connection.State = ConnectionState.Closed Then
                connection.Open()
            End If
            myReader = command.ExecuteReader
            'Set top article counter to 0
            topArticleCount = 0

            While myReader.Read

                'Depending on the counter set the data to the correct article number variables
                If topArticleCount = 0 Then
                    clsArticles.propertyTopArticle1Title = myReader.GetValue(myReader.GetOrdinal("artTitle"))
                    clsArticles.propertyTopArticle1Date = myReader.GetValue(myReader.GetOrdinal("artDate"))
                    clsArticles.propertyTopArticle1Category = myReader.GetValue(myReader.GetOrdinal("artCategory"))
                    clsArticles.propertyTopArticle1Votes = myReader.GetValue(myReader.GetOrdinal("artVotes"))
                    clsArticles.propertyTopArticle1Description = myReader.GetValue(myReader.GetOrdinal("artDescription"))
                    clsArticles.propertyTopArticle1URL = myReader.GetValue(myReader.GetOrdinal("artURL"))
                    topArticleCount = topArticleCount + 1
                ElseIf topArticleCount = 1 Then
                    clsArticles.propertyTopArticle2Title = myReader.GetValue(myReader.GetOrdinal("artTitle"))
                    clsArticles.propertyTopArticle2Date = myReader.GetValue(myReader.GetOrdinal("artDate"))
                    clsArticles.propertyTopArticle2Category = myReader.GetValue(myReader.GetOrdinal("artCategory"))
                    clsArticles.propertyTopArticle2Votes = myReader.GetValue(myReader.GetOrdinal("artVotes"))
                    clsArticles.propertyTopArticle2Description = myReader.GetValue(myReader.GetOrdinal("artDescription"))
                    clsArticles.propertyTopArticle2URL = myReader.GetValue(myReader.GetOrdinal("artURL"))
                    topArticleCount = topArticleCount + 1
                Else
                    clsArticles.propertyTopArticle3Title = myReader.GetValue(myReader.GetOrdinal("artTitle"))
                    clsArticles.propertyTopArticle3Date = myReader.GetValue(myReader.GetOrdinal("artDate"))
                    clsArticles.propertyTopArticle3Category = myReader.GetValue(myReader.GetOrdinal("artCategory"))
                    clsArticles.propertyTopArticle3Votes = myReader.GetValue(myReader.GetOrdinal("artVotes"))
                    clsArticles.propertyTopArticle3Description = myReader.GetValue(myReader.GetOrdinal("artDescription"))
                    clsArticles.propertyTopArticle3URL = myReader.GetValue(myReader.GetOrdinal("artURL"))
                    'Not going to over think this. No need for an extra variable lol.
                End If
            End While
            myReader.Close()
            connection.Close()
        Catch ex As Exception
            MessageBox.Show("There was an error while connecting to the database please try again later.", "Error")
        End Try
        connection.Close()
        Return Nothing
    End Function

    ''' <summary>
    ''' Appends each catName from the categories procedure to the given ComboBox without clearing it
    ''' first, so calling it twice on the same box lists every category twice. Always returns
    ''' Nothing.
    ''' </summary>
    Function fcnGetCategories(ByVal box As ComboBox)
        Dim connection As New MySqlConnection
        Try
            connection.ConnectionString = My.Settings.DBConnection
            Dim command As New MySqlCommand
            Dim myReader As MySqlDataReader
            command.CommandText = "CALL StoredProcedureGetCategories()"
            command.CommandType = CommandType.Text
            command.Connection = connection
            If connection.State = ConnectionState.Closed Then
                connection.Open()
            End If

            myReader = command.ExecuteReader()
            While myReader.Read
                box.Items.Add(myReader.GetValue(myReader.GetOrdinal("catName")))
            End While
            connection.Close()
        Catch ex As Exception
            MessageBox.Show("There was an error while connecting to the database please try again later.", "Error")
        End Try
        connection.Close()
        Return Nothing
    End Function
End Class
