''' <summary>
''' Checks objSortArray's two orderings and classLoginMD5's settings-based check, without opening
''' any window or touching the database.
''' </summary>
Public Class OlderClassesTests

    <Fact>
    Public Sub SortArrayOrdersByTitleAndByVotesMostFirst()
        Dim articles = {New Global.Homework1.objSortArray("Beta", 5, "", "", ""),
                        New Global.Homework1.objSortArray("Gamma", 9, "", "", ""),
                        New Global.Homework1.objSortArray("Alpha", 1, "", "", "")}

        ' With no comparer given, Array.Sort uses objSortArray's own comparison, which orders by
        ' title.
        Array.Sort(articles)
        Assert.Equal({"Alpha", "Beta", "Gamma"}, articles.Select(Function(a) a.Title))

        ' The comparer from sortVotesDescending orders by TotalVotes, highest first.
        Array.Sort(articles, Global.Homework1.objSortArray.sortVotesDescending())
        Assert.Equal({9, 5, 1}, articles.Select(Function(a) a.TotalVotes))
    End Sub

    <Fact>
    Public Sub LoginMD5AcceptsOnlyTheAccountOfItsSettings()
        'No account is built in: the settings are empty until Homework1.exe.config sets them.
        Assert.False(New Global.Homework1.classLoginMD5().Verify("user", "pass"))
        Assert.False(New Global.Homework1.classLoginMD5().Verify("", ""))

        ' These writes change the shared settings object, so later tests in the same run see them
        ' too.
        Global.Homework1.My.MySettings.Default("LoginName") = "admin"
        Global.Homework1.My.MySettings.Default("LoginPasswordHash") = "e61869aed948a32379c0918b849dfa74" 'opensesame
        Dim login As New Global.Homework1.classLoginMD5

        Assert.True(login.Verify("admin", "opensesame"))
        ' Changing the case of one letter in the password is enough to make the check fail.
        Assert.False(login.Verify("admin", "Opensesame"))
        Assert.False(login.Verify("user", "opensesame"))
    End Sub
End Class
