' Drives the articles window: two tabs each show three article slots (newest and top), let the
' user open, like or dislike them, and take new submissions. Each reload method first asks
' objDatabase to load a set and then copies objArticles' getter values into that tab's labels.
' Every vote and every accepted submission is followed by both reloads, so both tabs always
' reflect the latest database state. The article a vote applies to is chosen by the title text in
' its link label, not by an id.
Imports MySql.Data.MySqlClient
Imports DataHash

Public Class frmArticles
#Region "Attributes"
    'Create an object for clsUser, clsDatabase and clsArticles classes
    Dim objclsUser As New clsUser
    Dim objDatabase As New clsDatabase
    Dim objArticles As New clsArticles()
#End Region

    ''' <summary>
    ''' Refreshes the three top-article slots; the load call must run first or the getters keep
    ''' returning whatever was loaded before. Returns Nothing and is only called as a statement.
    ''' </summary>
    Public Function fcnReloadTopArticlesLabels()
        'Load Data for Articles
        objDatabase.fcnLoadTopArticles()

        ' Each slot gets five values (title, submission time, category, vote total, description),
        ' and the title doubles as the key the vote buttons send to the database.
        linklblTopArticle1.Text = objArticles.GetValueTopArticleOneTitle
        lblTimeTopArticle1.Text = objArticles.GetValueTopArticleOneSubmissionTime
        lblCategoryTopArticle1.Text = objArticles.GetValueTopArticleOneCategory
        lblVotesTopArticle1.Text = objArticles.GetValueTopArticleOneTotalVoteAmount
        lblTopArticleDescription1.Text = objArticles.GetValueTopArticleOneDescription

        linklblTopArticle2.Text = objArticles.GetValueTopArticleTwoTitle
        lblTimeTopArticle2.Text = objArticles.GetValueTopArticleTwoSubmissionTime
        lblCategoryTopArticle2.Text = objArticles.GetValueTopArticleTwoCategory
        lblVotesTopArticle2.Text = objArticles.GetValueTopArticleTwoTotalVoteAmount
        lblTopArticleDescription2.Text = objArticles.GetValueTopArticleTwoDescription

        linklblTopArticle3.Text = objArticles.GetValueTopArticleThreeTitle
        lblTimeTopArticle3.Text = objArticles.GetValueTopArticleThreeSubmissionTime
        lblCategoryTopArticle3.Text = objArticles.GetValueTopArticleThreeCategory
        lblVotesTopArticle3.Text = objArticles.GetValueTopArticleThreeTotalVoteAmount
        lblTopArticleDescription3.Text = objArticles.GetValueTopArticleThreeDescription


        Return Nothing
    End Function

    ''' <summary>
    ''' Same pattern as the top-article reload, but for the newest-article slots and their labels.
    ''' </summary>
    Public Function fcnReloadNewArticlesLabels()
        'Load Data for Articles
        objDatabase.fcnLoadNewArticles()

        linklblNewArticle1.Text = objArticles.GetValueNewArticleOneTitle
        lblTimeNewArticle1.Text = objArticles.GetValueNewArticleOneSubmissionTime
        lblCategoryNewArticle1.Text = objArticles.GetValueNewArticleOneCategory
        lblVotesNewArticle1.Text = objArticles.GetValueNewArticleOneTotalVoteAmount
        lblNewArticleDescription1.Text = objArticles.GetValueNewArticleOneDescription

        linklblNewArticle2.Text = objArticles.GetValueNewArticleTwoTitle
        lblTimeNewArticle2.Text = objArticles.GetValueNewArticleTwoSubmissionTime
        lblCategoryNewArticle2.Text = objArticles.GetValueNewArticleTwoCategory
        lblVotesNewArticle2.Text = objArticles.GetValueNewArticleTwoTotalVoteAmount
        lblNewArticleDescription2.Text = objArticles.GetValueNewArticleTwoDescription

        linklblNewArticle3.Text = objArticles.GetValueNewArticleThreeTitle
        lblTimeNewArticle3.Text = objArticles.GetValueNewArticleThreeSubmissionTime
        lblCategoryNewArticle3.Text = objArticles.GetValueNewArticleThreeCategory
        lblVotesNewArticle3.Text = objArticles.GetValueNewArticleThreeTotalVoteAmount
        lblNewArticleDescription3.Text = objArticles.GetValueNewArticleThreeDescription


        Return Nothing
    End Function

    ''' <summary>
    ''' On opening, the current user's name goes on both tabs and both slot sets and the category
    ''' list are filled before the user can interact.
    ''' </summary>
    Private Sub frmArticles_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        'Display current user
        lblFirstNameTopArticles.Text = objclsUser.fcnGetFullNameForCurrentUser
        lblFirstNameNewArticles.Text = objclsUser.fcnGetFullNameForCurrentUser

        'Load Data for Articles
        fcnReloadNewArticlesLabels()

        fcnReloadTopArticlesLabels()

        'Load up Categories onto frmArticles when user logs in.
        objDatabase.fcnGetCategories(cboCategory)

    End Sub

    ''' <summary>
    ''' Closing this window also closes the frmLogin default instance, so the two forms end
    ''' together.
    ''' </summary>
    Private Sub frmPostedArticles_Close(sender As System.Object, e As System.EventArgs) Handles MyBase.FormClosed
        frmLogin.Close()
    End Sub
#Region "New Articles Hyperlink"

    ''' <summary>
    ''' The stored link value goes to Process.Start, so the shell opens it with its default handler,
    ''' a web browser for an http URL. The value read is whatever the last reload loaded.
    ''' </summary>
    Private Sub linklblNewArticle1_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles linklblNewArticle1.LinkClicked
        Process.Start(objArticles.GetValueNewArticleOneHTML)
    End Sub

    Private Sub linklblNewArticle2_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles linklblNewArticle2.LinkClicked
        Process.Start(objArticles.GetValueNewArticleTwoHTML)
    End Sub

    Private Sub linklblNewArticle3_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles linklblNewArticle3.LinkClicked
        Process.Start(objArticles.GetValueNewArticleThreeHTML)
    End Sub
#End Region

#Region "New Articles Voting Buttons"

    Private Sub btnLikeNewArticle1_Click(sender As System.Object, e As System.EventArgs) Handles btnLikeNewArticle1.Click
        ' A like sends +1 and a dislike -1, which the database adds to the stored count, so votes
        ' cast since this window loaded are kept. The article is picked out by the title shown in
        ' its link label.
        objDatabase.fcnUpdateNewArticleCount(+1, linklblNewArticle1.Text)
        ' Both tabs are refreshed because the same article can appear in the top and the new
        ' lists, and a changed count can alter what the top tab shows.
        fcnReloadTopArticlesLabels()
        fcnReloadNewArticlesLabels()
    End Sub

    Private Sub btnDislikeNewArticle1_Click(sender As System.Object, e As System.EventArgs) Handles btnDislikeNewArticle1.Click
        objDatabase.fcnUpdateNewArticleCount(-1, linklblNewArticle1.Text)
        fcnReloadTopArticlesLabels()
        fcnReloadNewArticlesLabels()
    End Sub

    Private Sub btnLikeNewArticle2_Click(sender As System.Object, e As System.EventArgs) Handles btnLikeNewArticle2.Click
        objDatabase.fcnUpdateNewArticleCount(+1, linklblNewArticle2.Text)
        fcnReloadTopArticlesLabels()
        fcnReloadNewArticlesLabels()
    End Sub

    Private Sub btnDislikeNewArticle2_Click(sender As System.Object, e As System.EventArgs) Handles btnDislikeNewArticle2.Click
        objDatabase.fcnUpdateNewArticleCount(-1, linklblNewArticle2.Text)
        fcnReloadTopArticlesLabels()
        fcnReloadNewArticlesLabels()
    End Sub

    Private Sub btnLikeNewArticle3_Click(sender As System.Object, e As System.EventArgs) Handles btnLikeNewArticle3.Click
        objDatabase.fcnUpdateNewArticleCount(+1, linklblNewArticle3.Text)
        fcnReloadTopArticlesLabels()
        fcnReloadNewArticlesLabels()
    End Sub

    Private Sub btnDislikeNewArticle3_Click(sender As System.Object, e As System.EventArgs) Handles btnDislikeNewArticle3.Click
        objDatabase.fcnUpdateNewArticleCount(-1, linklblNewArticle3.Text)
        fcnReloadTopArticlesLabels()
        fcnReloadNewArticlesLabels()
    End Sub
#End Region

    ''' <summary>
    ''' Collects every problem into one message rather than stopping at the first, so the user sees
    ''' all missing fields at once. Only whitespace-free emptiness is checked: a single space passes
    ''' the title, description and category tests.
    ''' </summary>
    Private Sub btnSubmitNewArticle_Click(sender As System.Object, e As System.EventArgs) Handles btnSubmitNewArticle.Click
        'Validate user input to create valid database input
        Dim strArticleValidationString As String = ""

        'Do Not Allow User to Enter Null/Empty URL
        If txtURL.Text = "" Then
            strArticleValidationString &= "Please type URL" & vbNewLine
        Else

            'Use regular expression to ensure user is entering valid hyperlink
            Dim myRegexString As String = "^https?\://[a-zA-Z0-9\-\.]+\.[a-zA-Z]{2,}(\:[0-9]+)?(/\S*)?$"
            If System.Text.RegularExpressions.Regex.IsMatch(txtURL.Text, myRegexString) = False Then
                strArticleValidationString &= "Please type a Valid URL, Example: http://www.google.com/" & vbNewLine
            End If

        End If

        If txtTitleForNewArticleSubmission.Text = "" Then
            strArticleValidationString &= "Please type Article Title" & vbNewLine
        End If

        If txtDescriptionForNewArticle.Text = "" Then
            strArticleValidationString &= "Please type Article Description" & vbNewLine
        End If

        'Force user to select category of atleast some kind.
        If cboCategory.Text = "" Then
            strArticleValidationString &= "Please select a Category" & vbNewLine
        End If

        'Display Error Message if user hasn't entered a necessary component of a correctly posted article.
        If strArticleValidationString <> "" Then
            MessageBox.Show(strArticleValidationString)

            'Allow user to input new article if previous submission was valid.
        Else
            ' Arguments go in the order title, URL, description, category, which differs from the
            ' order the fields are checked above.
            objDatabase.fcnSubmitArticles(txtTitleForNewArticleSubmission.Text, txtURL.Text, txtDescriptionForNewArticle.Text, cboCategory.Text)
            'Reload Top Articles and New Articles tab
            fcnReloadTopArticlesLabels()
            fcnReloadNewArticlesLabels()
            ' Only the three text boxes are cleared; the chosen category stays selected for the
            ' next submission.
            txtTitleForNewArticleSubmission.Clear()
            txtURL.Clear()
            txtDescriptionForNewArticle.Clear()
        End If
    End Sub
#Region "Top Ariticles Hyperlink"

    ''' <summary>
    ''' Opens the top-article link using the values from the most recent top reload, mirroring the
    ''' new-article handlers.
    ''' </summary>
    Private Sub linklblTopArticle1_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles linklblTopArticle1.LinkClicked
        Process.Start(objArticles.GetValueTopArticleOneHTML)
    End Sub

    Private Sub linklblTopArticle2_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles linklblTopArticle2.LinkClicked
        Process.Start(objArticles.GetValueTopArticleTwoHTML)
    End Sub

    Private Sub linklblTopArticle3_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles linklblTopArticle3.LinkClicked
        Process.Start(objArticles.GetValueTopArticleThreeHTML)
    End Sub
#End Region

#Region "Voting Buttons"
    Private Sub btnLikeTopArticle1_Click(sender As System.Object, e As System.EventArgs) Handles btnLikeTopArticle1.Click
        ' Top-tab votes go through fcnUpdateTopArticleCount and new-tab votes through
        ' fcnUpdateNewArticleCount. The count rule is the same for both: the stored count plus or
        ' minus one.
        objDatabase.fcnUpdateTopArticleCount(+1, linklblTopArticle1.Text)
        'Reload Top Articles and New Articles tab
        fcnReloadTopArticlesLabels()
        fcnReloadNewArticlesLabels()
    End Sub

    Private Sub btnDislikeTopArticle1_Click(sender As System.Object, e As System.EventArgs) Handles btnDislikeTopArticle1.Click
        ' A dislike on the top tab passes -1 with the displayed title, then both tabs reload as
        ' for the like button.
        objDatabase.fcnUpdateTopArticleCount(-1, linklblTopArticle1.Text)
        'Reload Top Articles and New Articles tab
        fcnReloadTopArticlesLabels()
        fcnReloadNewArticlesLabels()
    End Sub

    Private Sub btnLikeTopArticle2_Click(sender As System.Object, e As System.EventArgs) Handles btnLikeTopArticle2.Click
        objDatabase.fcnUpdateTopArticleCount(+1, linklblTopArticle2.Text)
        'Reload Top Articles and New Articles tab
        fcnReloadTopArticlesLabels()
        fcnReloadNewArticlesLabels()
    End Sub

    Private Sub btnDislikeTopArticle2_Click(sender As System.Object, e As System.EventArgs) Handles btnDislikeTopArticle2.Click
        objDatabase.fcnUpdateTopArticleCount(-1, linklblTopArticle2.Text)
        'Reload Top Articles and New Articles tab
        fcnReloadTopArticlesLabels()
        fcnReloadNewArticlesLabels()
    End Sub

    Private Sub btnLikeTopArticle3_Click(sender As System.Object, e As System.EventArgs) Handles btnLikeTopArticle3.Click
        objDatabase.fcnUpdateTopArticleCount(+1, linklblTopArticle3.Text)
        'Reload Top Articles and New Articles tab
        fcnReloadTopArticlesLabels()
        fcnReloadNewArticlesLabels()
    End Sub

    Private Sub btnDislikeTopArticle3_Click(sender As System.Object, e As System.EventArgs) Handles btnDislikeTopArticle3.Click
        ' Last of the six top-tab vote handlers, which differ only in slot number and sign; adding
        ' a slot means a new label set, link handler and pair of vote handlers on each tab.
        objDatabase.fcnUpdateTopArticleCount(-1, linklblTopArticle3.Text)
        'Reload Top Articles and New Articles tab
        fcnReloadTopArticlesLabels()
        fcnReloadNewArticlesLabels()
    End Sub
#End Region


End Class
