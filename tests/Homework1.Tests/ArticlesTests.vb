''' <summary>
''' Tests drive the articles window against the program's own database. The constructor closes any
''' open windows, empties tblArticles, seeds three articles with known votes and ages, and sets the
''' Shared user names. Each test adds or changes rows before OpenArticles. It then reads controls
''' through Slot and Find, presses buttons through Press, and checks the table with Db. This lets it
''' check that the screen and the stored rows agree.
''' </summary>
Public Class ArticlesTests

    'Three articles: Alpha has the most votes and is the oldest, Gamma the fewest and the newest.
    Public Sub New()
        ' Because the windows are closed here, the default instance that OpenArticles reads is a
        ' new one for each test.
        CloseAll()
        ' Emptying the table makes slot orders and row counts depend only on the seeds. The count
        ' of 3 in the validation test relies on this.
        Db("DELETE FROM tblArticles")
        ' With these seeds, Top lists Alpha (10 votes), Beta (5), Gamma (0). New lists Gamma (10
        ' minutes old), Beta (20), Alpha (30).
        Seed("Alpha", 10, 30, "Sports")
        Seed("Beta", 5, 20, "Politics")
        Seed("Gamma", 0, 10, "Technology")
        ' These tests never log in, so the greeting names are set straight on the Shared
        ' properties.
        Global.Homework1.clsUser.propertyLoginFirstName = "Ada"
        Global.Homework1.clsUser.propertyLoginLastName = "Lovelace"
    End Sub

    Private Sub Seed(title As String, votes As Integer, minutesAgo As Integer, category As String)
        ' MySQL computes artDate from its own clock, so ages are relative to the server. For
        ' example, Alpha's 30 gives NOW() minus 30 minutes. Db binds the values to @p0 to @p5 in
        ' argument order.
        Db("INSERT INTO tblArticles (artTitle, artURL, artDescription, artCategory, artVotes, artDate) VALUES (@p0, @p1, @p2, @p3, @p4, NOW() - INTERVAL @p5 MINUTE)",
           title, "http://example.com/" & title, title & " text", category, votes, minutesAgo)
    End Sub

    Private Function Votes(title As String) As Integer
        ' Votes are read from the table, not the window, so tests can compare stored votes with
        ' what each tab shows.
        Return CInt(Db("SELECT artVotes FROM tblArticles WHERE artTitle = @p0", title))
    End Function

    'Opens the articles window the way frmLogin does: its default instance.
    Private Function OpenArticles() As Global.Homework1.frmArticles
        Dim articles = Global.Homework1.My.MyProject.Forms.frmArticles
        articles.Show()
        Return articles
    End Function

    Private Function Slot(articles As Form, tab As String, field As String, index As Integer) As String
        ' Builds the control name from the tab, field and slot. For example, Title, New, 3 gives
        ' linklblNewArticle3; Description, Top, 1 gives lblTopArticleDescription1; Votes, Top, 2
        ' gives lblVotesTopArticle2. Find requires exactly one control with that name.
        Dim name = If(field = "Title", "linklbl" & tab & "Article", If(field = "Description", "lbl" & tab & "ArticleDescription", "lbl" & field & tab & "Article"))
        Return Find(Of Control)(articles, name & index).Text
    End Function

    <Fact>
    Public Sub OpensWithImagesAndIcon()
        Dim articles = OpenArticles()

        Assert.NotNull(articles.Icon)
        Assert.NotNull(Find(Of PictureBox)(articles, "PictureBox1").Image)
        ' The first Top button and the last New button stand for the two ends of the slot grid.
        Assert.NotNull(Find(Of Button)(articles, "btnLikeTopArticle1").BackgroundImage)
        Assert.NotNull(Find(Of Button)(articles, "btnDislikeNewArticle3").BackgroundImage)
    End Sub

    <Fact>
    Public Sub TopTabShowsMostVotesFirst()
        ' Delta is the newest article but has only 1 vote. It still beats Gamma's 0 for the third
        ' Top slot, which shows that Top ranks by votes and not by age.
        Seed("Delta", 1, 5, "Others")
        Dim articles = OpenArticles()

        Assert.Equal({"Alpha", "Beta", "Delta"}, {1, 2, 3}.Select(Function(i) Slot(articles, "Top", "Title", i)))
        Assert.Equal({"10", "5", "1"}, {1, 2, 3}.Select(Function(i) Slot(articles, "Top", "Votes", i)))
        Assert.Equal("Sports", Slot(articles, "Top", "Category", 1))
        Assert.Equal("Alpha text", Slot(articles, "Top", "Description", 1))
        ' Both sides format the same DateTime in the same process, so the label is expected to
        ' match the stored time exactly.
        Assert.Equal(Db("SELECT artDate FROM tblArticles WHERE artTitle = 'Alpha'").ToString(), Slot(articles, "Top", "Time", 1))
    End Sub

    <Fact>
    Public Sub NewTabShowsNewestFirst()
        ' At 40 minutes old, Delta is the oldest article. It is left out of the three New slots
        ' even though it has more votes than Gamma.
        Seed("Delta", 1, 40, "Others")
        Dim articles = OpenArticles()

        Assert.Equal({"Gamma", "Beta", "Alpha"}, {1, 2, 3}.Select(Function(i) Slot(articles, "New", "Title", i)))
        Assert.Equal({"0", "5", "10"}, {1, 2, 3}.Select(Function(i) Slot(articles, "New", "Votes", i)))
        Assert.Equal("Technology", Slot(articles, "New", "Category", 1))
        Assert.Equal("Gamma text", Slot(articles, "New", "Description", 1))
        Assert.Equal(Db("SELECT artDate FROM tblArticles WHERE artTitle = 'Gamma'").ToString(), Slot(articles, "New", "Time", 1))
    End Sub

    <Fact>
    Public Sub CategoryBoxIsFilledFromTheDatabase()
        Dim articles = OpenArticles()

        Dim categories = Find(Of ComboBox)(articles, "cboCategory").Items.Cast(Of Object)().Select(Function(c) CStr(c))
        ' Religion and Others belong to no seeded article, so the box must list more than the
        ' categories of these rows. Sorting removes any dependence on the box's own order.
        Assert.Equal({"Others", "Politics", "Religion", "Sports", "Technology"}, categories.OrderBy(Function(c) c))
    End Sub

    <Fact>
    Public Sub ValidArticleIsStoredAndShownFirstAmongTheNewest()
        Dim articles = OpenArticles()
        ' A URL with a scheme, subdomain, port and path is expected to pass validation.
        Find(Of TextBox)(articles, "txtURL").Text = "https://www.example.info:8443/news"
        Find(Of TextBox)(articles, "txtTitleForNewArticleSubmission").Text = "Epsilon"
        Find(Of RichTextBox)(articles, "txtDescriptionForNewArticle").Text = "Epsilon text"
        Find(Of ComboBox)(articles, "cboCategory").Text = "Religion"

        Assert.Equal({"Congrats, Thank you for the new article."}, Press(articles, "btnSubmitNewArticle"))

        Assert.Equal(1L, Db("SELECT COUNT(*) FROM tblArticles WHERE artTitle = 'Epsilon' AND artURL = 'https://www.example.info:8443/news' AND artDescription = 'Epsilon text' AND artCategory = 'Religion' AND artVotes = 0 AND artDate > NOW() - INTERVAL 1 MINUTE"))
        ' The new article takes New slot 1, which pushes Gamma down to slot 2.
        Assert.Equal("Epsilon", Slot(articles, "New", "Title", 1))
        Assert.Equal("Religion", Slot(articles, "New", "Category", 1))
        Assert.Equal("", Find(Of TextBox)(articles, "txtURL").Text)
        Assert.Equal("", Find(Of TextBox)(articles, "txtTitleForNewArticleSubmission").Text)
        Assert.Equal("", Find(Of RichTextBox)(articles, "txtDescriptionForNewArticle").Text)
    End Sub

    <Fact>
    Public Sub EmptyFieldsOrBadUrlAreListedInOneMessage()
        Dim articles = OpenArticles()
        ' A URL without a scheme fails validation. Because the category is filled in, the message
        ' must not mention Category.
        Find(Of TextBox)(articles, "txtURL").Text = "www.example.com"
        Find(Of ComboBox)(articles, "cboCategory").Text = "Sports"

        Dim message = Press(articles, "btnSubmitNewArticle").Single()
        Assert.Contains("Valid URL", message)
        Assert.Contains("Article Title", message)
        Assert.Contains("Article Description", message)
        Assert.DoesNotContain("Category", message)

        ' An empty URL produces the "Please type URL" wording, and an empty category is now
        ' listed.
        Find(Of TextBox)(articles, "txtURL").Text = ""
        Find(Of ComboBox)(articles, "cboCategory").Text = ""
        message = Press(articles, "btnSubmitNewArticle").Single()
        Assert.Contains("Please type URL", message)
        Assert.Contains("Category", message)
        Assert.Equal(3L, Db("SELECT COUNT(*) FROM tblArticles"))
    End Sub

    <Fact>
    Public Sub LikeAndDislikeOnEachSlotAreStoredAndShownOnBothTabs()
        Dim articles = OpenArticles()

        ' Each pass presses buttons on the first tab and checks the matching slot on the other, so
        ' both directions are covered.
        For Each tabs In {({"Top", "New"}), ({"New", "Top"})}
            For i = 1 To 3
                Dim title = Slot(articles, tabs(0), "Title", i)
                Dim before = Votes(title)
                For Each change In {("Like", before + 1), ("Dislike", before)}
                    Assert.Empty(Press(articles, "btn" & change.Item1 & tabs(0) & "Article" & i))
                    Assert.Equal(change.Item2, Votes(title))
                    ' With only three rows, every article appears on both tabs, so exactly one
                    ' slot on the other tab matches.
                    Dim other = {1, 2, 3}.Single(Function(j) Slot(articles, tabs(1), "Title", j) = title)
                    Assert.Equal(CStr(change.Item2), Slot(articles, tabs(1), "Votes", other))
                Next
                Assert.Equal(title, Slot(articles, tabs(0), "Title", i))
            Next
        Next

        'Votes cast elsewhere since the window last loaded are kept.
        For Each tabName In {"Top", "New"}
            Dim title = Slot(articles, tabName, "Title", 1)
            ' The extra 20 votes are written behind the window's back. The dislike must then lower
            ' the stored count (stored - 1), not the count the window shows.
            Db("UPDATE tblArticles SET artVotes = artVotes + 20 WHERE artTitle = @p0", title)
            Dim stored = Votes(title)
            Press(articles, "btnDislike" & tabName & "Article1")
            Assert.Equal(stored - 1, Votes(title))
        Next
    End Sub

    <Fact>
    Public Sub TopOrderFollowsTheVotes()
        ' Alpha at 6 leaves Beta one vote behind. After the first like both have 6; the second
        ' like takes whichever is shown second to 7.
        Db("UPDATE tblArticles SET artVotes = 6 WHERE artTitle = 'Alpha'")
        Dim articles = OpenArticles()

        'The first like ties Beta with Alpha; the second lifts whichever then stands second to the top.
        Press(articles, "btnLikeTopArticle2")
        Dim liked = Slot(articles, "Top", "Title", 2)
        Press(articles, "btnLikeTopArticle2")

        Assert.Equal(liked, Slot(articles, "Top", "Title", 1))
        Assert.Equal({"7", "6"}, {1, 2}.Select(Function(i) Slot(articles, "Top", "Votes", i)))
    End Sub

    <Fact>
    Public Sub ClosingTheArticlesClosesTheLogin()
        Dim login = Global.Homework1.My.MyProject.Forms.frmLogin
        login.Show()
        ' The login window is shown and then hidden, matching its state after a successful login.
        login.Hide()
        Dim articles = OpenArticles()

        articles.Close()

        ' Closing the articles window must also dispose the hidden login window and leave no form
        ' open.
        Assert.True(login.IsDisposed)
        Assert.Empty(Application.OpenForms.Cast(Of Form)())
    End Sub
End Class
