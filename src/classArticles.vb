''' <summary>
''' Holds two independent sets of three article slots: a "new" set with title, URL text, submission
''' time, category, vote total and ranking, and a "top" set with the same data but no ranking. Each
''' slot is a group of private fields that start with initial values on construction. A slot's
''' fields change only through its SetValues... method and, for the new set, its SetValueVotesNew...
''' method; the matching GetValue... functions read them back. Nothing links slots or sets, so any
''' ordering or consistency between them is up to the caller.
''' </summary>
Public Class classArticles

    ''' <summary>
    ''' New-set slots one to three; each SetValuesArticle method writes all of its slot's fields at
    ''' once, and the vote total also has its own setter.
    ''' </summary>
    Dim strNewArticleOneTitle As String = "New York Yankees 2011 Season: Pitcher Grades"
    Dim strNewArticleTwoTitle As String = "RIM’s free app apology shows more tone deafness"
    Dim strNewArticleThreeTitle As String = "Obama: Occupy Wall Street ‘Not That Different’"
    ''' <summary>
    ''' The ...HTML fields hold whatever is passed as the URL argument; no check is made that the
    ''' text is a well-formed address.
    ''' </summary>
    Dim strNewArticleOneHTML As String = "http://bleacherreport.com/articles/899826-new-york-yankees-2011-season-pitcher-grades"
    Dim strNewArticleTwoHTML As String = "http://gigaom.com/2011/10/17/rims-free-app-apology-shows-more-tone-deafness/?utm_source=broadband&utm_medium=specialtopics"
    Dim strNewArticleThreeHTML As String = "http://abcnews.go.com/blogs/politics/2011/10/obama-occupy-wall-street-not-that-different-from-tea-party-protests/"
    ''' <summary>
    ''' Submission times are stored as text, not DateTime, so an ordinal string comparison puts
    ''' "10:02:01 AM" before "1:59:36 PM" by character rather than by clock time.
    ''' </summary>
    Dim strNewArticleOneSubmissionTime As String = "1:59:36 PM"
    Dim strNewArticleTwoSubmissionTime As String = "4:34:56 AM"
    Dim strNewArticleThreeSubmissionTime As String = "10:02:01 AM"
    Dim strNewArticleOneCategory As String = "Sports"
    Dim strNewArticleTwoCategory As String = "Technology"
    Dim strNewArticleThreeCategory As String = "Politics"
    ''' <summary>
    ''' Vote totals are Decimal and start at 10, 5 and 2, matching rankings 1, 2 and 3; the setters
    ''' accept any Decimal, including zero or negative values, and do not re-rank.
    ''' </summary>
    Dim decNewArticleOneTotalVoteAmount As Decimal = 10
    Dim decNewArticleTwoTotalVoteAmount As Decimal = 5
    Dim decNewArticleThreeTotalVoteAmount As Decimal = 2
    ''' <summary>
    ''' Rankings are stored, not computed: they change only when a SetValuesArticle method passes
    ''' decCurrentRanking, never when votes change.
    ''' </summary>
    Dim decNewArticleOneRanking As Decimal = 1
    Dim decNewArticleTwoRanking As Decimal = 2
    Dim decNewArticleThreeRanking As Decimal = 3

    ''' <summary>
    ''' The top set uses the same layout as the new set minus a ranking field, so an article's place
    ''' there is implied only by which slot (One, Two, Three) holds it.
    ''' </summary>
    Dim strTopArticleOneTitle As String = "The Bulldozer Review: AMD FX-8150 Tested"
    Dim strTopArticleTwoTitle As String = "Hamas Frees Israeli Soldier as Prisoner Swap Begins"
    Dim strTopArticleThreeTitle As String = "Cars2: It Wasn’t a Wreck, Not Really"
    Dim strTopArticleOneHTML As String = "http://www.anandtech.com/show/4955/the-bulldozer-review-amd-fx8150-tested"
    Dim strTopArticleTwoHTML As String = "http://www.nytimes.com/2011/10/19/world/middleeast/israel-and-palestinians-begin-prisoner-exchange.html?_r=1&hp"
    Dim strTopArticleThreeHTML As String = "http://www.nytimes.com/2011/10/18/movies/john-lasseter-of-pixar-defends-cars-2.html?src=dayp"
    Dim strTopArticleOneSubmissionTime As String = "1:56:07 PM"
    Dim strTopArticleTwoSubmissionTime As String = "2:09:45 PM"
    Dim strTopArticleThreeSubmissionTime As String = "3:28:34 PM"
    Dim strTopArticleOneCategory As String = "Technology"
    Dim strTopArticleTwoCategory As String = "Religion"
    Dim strTopArticleThreeCategory As String = "Others"
    ''' <summary>
    ''' Top-set vote totals start with the same numbers as the new set's but are separate fields;
    ''' changing one set never updates the other.
    ''' </summary>
    Dim decTopArticleOneTotalVoteAmount As Decimal = 10
    Dim decTopArticleTwoTotalVoteAmount As Decimal = 5
    Dim decTopArticleThreeTotalVoteAmount As Decimal = 2


    ''' <summary>
    ''' Overwrites all six fields of new-set slot one in one call; arguments are stored unchanged,
    ''' so a Nothing string stays Nothing and the matching getter later returns Nothing.
    ''' </summary>
    Public Sub SetValuesArticleOne(ByVal decCurrentRanking As Decimal, ByVal title As String, ByVal URL As String, ByVal time As String, ByVal category As String, ByVal total As Decimal)
        decNewArticleOneRanking = decCurrentRanking
        strNewArticleOneTitle = title
        strNewArticleOneHTML = URL
        strNewArticleOneSubmissionTime = time
        strNewArticleOneCategory = category
        decNewArticleOneTotalVoteAmount = total
    End Sub
    ''' <summary>
    ''' Updates only slot one's vote total; after raising votes from 10 to 12 the slot still reports
    ''' ranking 1 until SetValuesArticleOne passes a new ranking.
    ''' </summary>
    Public Sub SetValueVotesNewArticleOne(ByVal total As Decimal)
        decNewArticleOneTotalVoteAmount = total
    End Sub
    ''' <summary>
    ''' Getters return the stored field as is, with no defaulting or formatting.
    ''' </summary>
    Public Function GetValueArticleOneTitle() As String
        Return strNewArticleOneTitle
    End Function
    Public Function GetValueArticleOneHTML() As String
        Return strNewArticleOneHTML
    End Function
    Public Function GetValueArticleOneSubmissionTime() As String
        Return strNewArticleOneSubmissionTime
    End Function
    Public Function GetValueNewArticleOneTotalVoteAmount() As Decimal
        Return decNewArticleOneTotalVoteAmount
    End Function
    Public Function GetValueArticleOneCategory() As String
        Return strNewArticleOneCategory
    End Function
    Public Function GetValueNewArticleOneRanking() As Decimal
        Return decNewArticleOneRanking
    End Function

    ''' <summary>
    ''' Slot-two counterpart of SetValuesArticleOne, writing the same six fields in the same order.
    ''' </summary>
    Public Sub SetValuesArticletwo(ByVal decCurrentRanking As Decimal, ByVal title As String, ByVal URL As String, ByVal time As String, ByVal category As String, ByVal total As Decimal)
        decNewArticleTwoRanking = decCurrentRanking
        strNewArticleTwoTitle = title
        strNewArticleTwoHTML = URL
        strNewArticleTwoSubmissionTime = time
        strNewArticleTwoCategory = category
        decNewArticleTwoTotalVoteAmount = total
    End Sub
    ''' <summary>
    ''' Like the slot-one version, this leaves decNewArticleTwoRanking at its previous value.
    ''' </summary>
    Public Sub SetValueVotesNewArticleTwo(ByVal total As Decimal)
        decNewArticleTwoTotalVoteAmount = total
    End Sub
    Public Function GetValueArticleTwoTitle() As String
        Return strNewArticleTwoTitle
    End Function
    Public Function GetValueArticleTwoHTML() As String
        Return strNewArticleTwoHTML
    End Function
    Public Function GetValueArticleTwoSubmissionTime() As String
        Return strNewArticleTwoSubmissionTime
    End Function
    Public Function GetValueArticleTwoCategory() As String
        Return strNewArticleTwoCategory
    End Function
    Public Function GetValueNewArticleTwoTotalVoteAmount() As Decimal
        Return decNewArticleTwoTotalVoteAmount
    End Function
    Public Function GetValueNewArticleTwoRanking() As Decimal
        Return decNewArticleTwoRanking
    End Function

    ''' <summary>
    ''' Slot-three counterpart of SetValuesArticleOne; ranking, text fields and vote total are all
    ''' replaced together.
    ''' </summary>
    Public Sub SetValuesArticleThree(ByVal decCurrentRanking As Decimal, ByVal title As String, ByVal URL As String, ByVal time As String, ByVal category As String, ByVal total As Decimal)
        decNewArticleThreeRanking = decCurrentRanking
        strNewArticleThreeTitle = title
        strNewArticleThreeHTML = URL
        strNewArticleThreeSubmissionTime = time
        strNewArticleThreeCategory = category
        decNewArticleThreeTotalVoteAmount = total
    End Sub
    ''' <summary>
    ''' Changes slot three's vote total only; its stored ranking is not adjusted.
    ''' </summary>
    Public Sub SetValueVotesNewArticleThree(ByVal total As Decimal)
        decNewArticleThreeTotalVoteAmount = total
    End Sub
    Public Function GetValueArticleThreeTitle() As String
        Return strNewArticleThreeTitle
    End Function
    Public Function GetValueArticleThreeHTML() As String
        Return strNewArticleThreeHTML
    End Function
    Public Function GetValueArticleThreeSubmissionTime() As String
        Return strNewArticleThreeSubmissionTime
    End Function
    Public Function GetValueArticleThreeCategory() As String
        Return strNewArticleThreeCategory
    End Function
    Public Function GetValueNewArticleThreeTotalVoteAmount() As Decimal
        Return decNewArticleThreeTotalVoteAmount
    End Function
    Public Function GetValueNewArticleThreeRanking() As Decimal
        Return decNewArticleThreeRanking
    End Function

    ''' <summary>
    ''' Replaces all five fields of top slot one; there is no ranking parameter because the top set
    ''' keeps no ranking.
    ''' </summary>
    Public Sub SetValuesTopArticleOne(ByVal title As String, ByVal URL As String, ByVal time As String, ByVal category As String, ByVal total As Decimal)
        strTopArticleOneTitle = title
        strTopArticleOneHTML = URL
        strTopArticleOneSubmissionTime = time
        strTopArticleOneCategory = category
        decTopArticleOneTotalVoteAmount = total
    End Sub
    Public Function GetValueTopArticleOneTitle() As String
        Return strTopArticleOneTitle
    End Function
    Public Function GetValueTopArticleOneHTML() As String
        Return strTopArticleOneHTML
    End Function
    Public Function GetValueTopArticleOneSubmissionTime() As String
        Return strTopArticleOneSubmissionTime
    End Function
    Public Function GetValueTopArticleOneCategory() As String
        Return strTopArticleOneCategory
    End Function
    ''' <summary>
    ''' Returns the Decimal last set by SetValuesTopArticleOne, or 10 if that method has not been
    ''' called.
    ''' </summary>
    Public Function GetValueTopArticleOneTotalVoteAmount() As Decimal
        Return decTopArticleOneTotalVoteAmount
    End Function

    ''' <summary>
    ''' Top slot two's setter, matching SetValuesTopArticleOne field for field.
    ''' </summary>
    Public Sub SetValuesTopArticletwo(ByVal title As String, ByVal URL As String, ByVal time As String, ByVal category As String, ByVal total As Decimal)
        strTopArticleTwoTitle = title
        strTopArticleTwoHTML = URL
        strTopArticleTwoSubmissionTime = time
        strTopArticleTwoCategory = category
        decTopArticleTwoTotalVoteAmount = total
    End Sub
    Public Function GetValueTopArticleTwoTitle() As String
        Return strTopArticleTwoTitle
    End Function
    Public Function GetValueTopArticleTwoHTML() As String
        Return strTopArticleTwoHTML
    End Function
    Public Function GetValueTopArticleTwoSubmissionTime() As String
        Return strTopArticleTwoSubmissionTime
    End Function
    Public Function GetValueTopArticleTwoCategory() As String
        Return strTopArticleTwoCategory
    End Function
    Public Function GetValueTopArticleTwoTotalVoteAmount() As Decimal
        Return decTopArticleTwoTotalVoteAmount
    End Function

    ''' <summary>
    ''' Top slot three's setter, matching SetValuesTopArticleOne field for field.
    ''' </summary>
    Public Sub SetValuesTopArticleThree(ByVal title As String, ByVal URL As String, ByVal time As String, ByVal category As String, ByVal total As Decimal)
        strTopArticleThreeTitle = title
        strTopArticleThreeHTML = URL
        strTopArticleThreeSubmissionTime = time
        strTopArticleThreeCategory = category
        decTopArticleThreeTotalVoteAmount = total
    End Sub
    Public Function GetValueTopArticleThreeTitle() As String
        Return strTopArticleThreeTitle
    End Function
    Public Function GetValueTopArticleThreeHTML() As String
        Return strTopArticleThreeHTML
    End Function
    Public Function GetValueTopArticleThreeSubmissionTime() As String
        Return strTopArticleThreeSubmissionTime
    End Function
    Public Function GetValueTopArticleThreeCategory() As String
        Return strTopArticleThreeCategory
    End Function
    ''' <summary>
    ''' Returns 2 until SetValuesTopArticleThree stores another total.
    ''' </summary>
    Public Function GetValueTopArticleThreeTotalVoteAmount() As Decimal
        Return decTopArticleThreeTotalVoteAmount
    End Function
End Class
