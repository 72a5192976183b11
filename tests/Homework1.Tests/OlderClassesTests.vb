Public Class OlderClassesTests

    <Fact>
    Public Sub SortArrayOrdersByTitleAndByVotesMostFirst()
        Dim articles = {New Global.Homework1.objSortArray("Beta", 5, "", "", ""),
                        New Global.Homework1.objSortArray("Gamma", 9, "", "", ""),
                        New Global.Homework1.objSortArray("Alpha", 1, "", "", "")}

        Array.Sort(articles)
        Assert.Equal({"Alpha", "Beta", "Gamma"}, articles.Select(Function(a) a.Title))

        Array.Sort(articles, Global.Homework1.objSortArray.sortYearDescending())
        Assert.Equal({9, 5, 1}, articles.Select(Function(a) a.TotalVotes))
    End Sub

    <Fact>
    Public Sub LoginMD5AcceptsOnlyItsOwnUserAndPassword()
        Dim login As New Global.Homework1.classLoginMD5

        Assert.True(login.Verify("user", "pass"))
        Assert.False(login.Verify("user", "Pass"))
        Assert.False(login.Verify("admin", "pass"))
    End Sub
End Class
