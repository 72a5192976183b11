''' <summary>
''' Holds the details of two sets of three articles, a "New" set and a "Top" set, in process-wide
''' shared fields, so one form can write an article's title, submission time, category, vote total,
''' description and HTML link and another form can read them later. Each value can be reached three
''' ways: the public field itself, a Shared property whose getter and setter use that field
''' directly, and an instance GetValue function that returns the same field. All three paths use one
''' storage location, so a value written through any of them is seen at once by the others. Until a
''' value is written, its string fields read as Nothing and its vote totals read as 0.
''' </summary>
Public Class clsArticles
    'Properties that link forms to related properties in class'
    Public Shared strNewArticleOneTitle As String
    Public Shared strNewArticleTwoTitle As String
    Public Shared strNewArticleThreeTitle As String
    Public Shared strNewArticleOneSubmissionTime As String
    Public Shared strNewArticleTwoSubmissionTime As String
    Public Shared strNewArticleThreeSubmissionTime As String
    Public Shared strNewArticleOneCategory As String
    Public Shared strNewArticleTwoCategory As String
    Public Shared strNewArticleThreeCategory As String
    ''' <summary>
    ''' Vote totals are Integer and start at 0, so an unset slot reads as zero votes, and this value
    ''' alone cannot show whether a slot was never set.
    ''' </summary>
    Public Shared intNewArticleOneTotalVoteAmount As Integer
    Public Shared intNewArticleTwoTotalVoteAmount As Integer
    Public Shared intNewArticleThreeTotalVoteAmount As Integer
    Public Shared strNewArticleOneDescription As String
    Public Shared strNewArticleTwoDescription As String
    Public Shared strNewArticleThreeDescription As String
    ''' <summary>
    ''' The propertyNewArticleNURL properties use these HTML fields, so a link written as a URL is
    ''' read back under the HTML name.
    ''' </summary>
    Public Shared strNewArticleOneHTML As String
    Public Shared strNewArticleTwoHTML As String
    Public Shared strNewArticleThreeHTML As String


    ''' <summary>
    ''' The "Top" set mirrors the "New" set field for field, but the two sets share no storage, so
    ''' writing a Top slot never changes the matching New slot.
    ''' </summary>
    Public Shared strTopArticleOneTitle As String
    Public Shared strTopArticleTwoTitle As String
    Public Shared strTopArticleThreeTitle As String
    Public Shared strTopArticleOneSubmissionTime As String
    Public Shared strTopArticleTwoSubmissionTime As String
    Public Shared strTopArticleThreeSubmissionTime As String
    Public Shared strTopArticleOneCategory As String
    Public Shared strTopArticleTwoCategory As String
    Public Shared strTopArticleThreeCategory As String
    ''' <summary>
    ''' As with the New vote fields, these start at 0 and accept any Integer, including negative
    ''' ones, because the setters store the value without checks.
    ''' </summary>
    Public Shared intTopArticleOneTotalVoteAmount As Integer
    Public Shared intTopArticleTwoTotalVoteAmount As Integer
    Public Shared intTopArticleThreeTotalVoteAmount As Integer
    Public Shared strTopArticleOneDescription As String
    Public Shared strTopArticleTwoDescription As String
    Public Shared strTopArticleThreeDescription As String
    ''' <summary>
    ''' A Top link is held here and exposed through the propertyTopArticleNURL properties.
    ''' </summary>
    Public Shared strTopArticleOneHTML As String
    Public Shared strTopArticleTwoHTML As String
    Public Shared strTopArticleThreeHTML As String

    'Setters and Getters'


    Public Shared Property propertyNewArticle1Title As String
        Get
            Return strNewArticleOneTitle
        End Get
        Set(value As String)
            ' The setter stores the value as given, with no trimming or null check, so assigning
            ' Nothing makes the slot read as Nothing again.
            strNewArticleOneTitle = value
        End Set
    End Property
    ''' <summary>
    ''' The "Date" property uses the SubmissionTime field and keeps it as a String, so no date is
    ''' parsed or checked here, and whatever text the caller writes comes back unchanged.
    ''' </summary>
    Public Shared Property propertyNewArticle1Date As String
        Get
            Return strNewArticleOneSubmissionTime
        End Get
        Set(value As String)
            strNewArticleOneSubmissionTime = value
        End Set
    End Property
    ''' <summary>
    ''' Category is free text, and nothing ties it to a fixed list.
    ''' </summary>
    Public Shared Property propertyNewArticle1Category As String
        Get
            Return strNewArticleOneCategory
        End Get
        Set(value As String)
            strNewArticleOneCategory = value
        End Set
    End Property
    ''' <summary>
    ''' For example, setting propertyNewArticle1Votes = 12 stores 12 in
    ''' intNewArticleOneTotalVoteAmount, and then both this getter and
    ''' GetValueNewArticleOneTotalVoteAmount return 12.
    ''' </summary>
    Public Shared Property propertyNewArticle1Votes As Integer
        Get
            Return intNewArticleOneTotalVoteAmount
        End Get
        Set(value As Integer)
            intNewArticleOneTotalVoteAmount = value
        End Set
    End Property
    ''' <summary>
    ''' The description is returned exactly as stored, with no length limit or formatting applied.
    ''' </summary>
    Public Shared Property propertyNewArticle1Description As String
        Get
            Return strNewArticleOneDescription
        End Get
        Set(value As String)
            strNewArticleOneDescription = value
        End Set
    End Property
    ''' <summary>
    ''' This property is named URL but reads and writes strNewArticleOneHTML, so renaming one side
    ''' without the other would split the link across two names.
    ''' </summary>
    Public Shared Property propertyNewArticle1URL As String
        Get
            Return strNewArticleOneHTML
        End Get
        Set(value As String)
            strNewArticleOneHTML = value
        End Set
    End Property

    ''' <summary>
    ''' Instance getters like this need an object to be called, but they only read Shared fields, so
    ''' a newly created clsArticles returns whatever was last stored through the Shared properties,
    ''' not data of its own.
    ''' </summary>
    Public Function GetValueNewArticleOneTitle()
        Return strNewArticleOneTitle
    End Function

    Public Function GetValueNewArticleOneHTML() As String
        Return strNewArticleOneHTML
    End Function

    Public Function GetValueNewArticleOneSubmissionTime() As String
        Return strNewArticleOneSubmissionTime
    End Function
    Public Function GetValueNewArticleOneCategory() As String
        Return strNewArticleOneCategory
    End Function
    Public Function GetValueNewArticleOneTotalVoteAmount() As Decimal
        Return intNewArticleOneTotalVoteAmount
    End Function
    Public Function GetValueNewArticleOneDescription() As String
        Return strNewArticleOneDescription
    End Function

    ''' <summary>
    ''' Slot Two has the same six properties as slot One, each using the matching "Two" field. If a
    ''' block is copied to add a slot, every field reference must be renamed, or two properties will
    ''' end up sharing one field.
    ''' </summary>
    Public Shared Property propertyNewArticle2Title As String
        Get
            Return strNewArticleTwoTitle
        End Get
        Set(value As String)
            strNewArticleTwoTitle = value
        End Set
    End Property
    ''' <summary>
    ''' As in slot One, Date uses the submission-time field, here strNewArticleTwoSubmissionTime.
    ''' </summary>
    Public Shared Property propertyNewArticle2Date As String
        Get
            Return strNewArticleTwoSubmissionTime
        End Get
        Set(value As String)
            strNewArticleTwoSubmissionTime = value
        End Set
    End Property
    Public Shared Property propertyNewArticle2Category As String
        Get
            Return strNewArticleTwoCategory
        End Get
        Set(value As String)
            strNewArticleTwoCategory = value
        End Set
    End Property
    ''' <summary>
    ''' Writing this total changes only slot Two, and slots One and Three keep their own counts.
    ''' </summary>
    Public Shared Property propertyNewArticle2Votes As Integer
        Get
            Return intNewArticleTwoTotalVoteAmount
        End Get
        Set(value As Integer)
            intNewArticleTwoTotalVoteAmount = value
        End Set
    End Property
    Public Shared Property propertyNewArticle2Description As String
        Get
            Return strNewArticleTwoDescription
        End Get
        Set(value As String)
            strNewArticleTwoDescription = value
        End Set
    End Property
    ''' <summary>
    ''' This property uses strNewArticleTwoHTML.
    ''' </summary>
    Public Shared Property propertyNewArticle2URL As String
        Get
            Return strNewArticleTwoHTML
        End Get
        Set(value As String)
            strNewArticleTwoHTML = value
        End Set
    End Property

    ''' <summary>
    ''' For example, after propertyNewArticle2Title = "A", calling New
    ''' clsArticles().GetValueNewArticleTwoTitle() returns "A", because both read
    ''' strNewArticleTwoTitle.
    ''' </summary>
    Public Function GetValueNewArticleTwoTitle() As String
        Return strNewArticleTwoTitle
    End Function
    Public Function GetValueNewArticleTwoHTML() As String
        Return strNewArticleTwoHTML
    End Function
    Public Function GetValueNewArticleTwoSubmissionTime() As String
        Return strNewArticleTwoSubmissionTime
    End Function
    Public Function GetValueNewArticleTwoCategory() As String
        Return strNewArticleTwoCategory
    End Function
    ''' <summary>
    ''' Returns the slot Two vote total straight from the shared field, or 0 if it was never set.
    ''' </summary>
    Public Function GetValueNewArticleTwoTotalVoteAmount() As Integer
        Return intNewArticleTwoTotalVoteAmount
    End Function
    Public Function GetValueNewArticleTwoDescription() As String
        Return strNewArticleTwoDescription
    End Function
    ''' <summary>
    ''' In slot Three of the New set, each field is written on its own, so a value keeps its earlier
    ''' contents until it is written again, even when slots One and Two are updated.
    ''' </summary>
    Public Shared Property propertyNewArticle3Title As String
        Get
            Return strNewArticleThreeTitle
        End Get
        Set(value As String)
            strNewArticleThreeTitle = value
        End Set
    End Property
    Public Shared Property propertyNewArticle3Date As String
        Get
            Return strNewArticleThreeSubmissionTime
        End Get
        Set(value As String)
            strNewArticleThreeSubmissionTime = value
        End Set
    End Property
    Public Shared Property propertyNewArticle3Category As String
        Get
            Return strNewArticleThreeCategory
        End Get
        Set(value As String)
            strNewArticleThreeCategory = value
        End Set
    End Property
    ''' <summary>
    ''' This works the same way as the other vote properties, reading and writing
    ''' intNewArticleThreeTotalVoteAmount directly.
    ''' </summary>
    Public Shared Property propertyNewArticle3Votes As Integer
        Get
            Return intNewArticleThreeTotalVoteAmount
        End Get
        Set(value As Integer)
            intNewArticleThreeTotalVoteAmount = value
        End Set
    End Property
    Public Shared Property propertyNewArticle3Description As String
        Get
            Return strNewArticleThreeDescription
        End Get
        Set(value As String)
            strNewArticleThreeDescription = value
        End Set
    End Property
    ''' <summary>
    ''' URL again uses the HTML field, here strNewArticleThreeHTML.
    ''' </summary>
    Public Shared Property propertyNewArticle3URL As String
        Get
            Return strNewArticleThreeHTML
        End Get
        Set(value As String)
            strNewArticleThreeHTML = value
        End Set
    End Property

    ''' <summary>
    ''' Reads the same storage as propertyNewArticle3Title, without copying or formatting the value.
    ''' </summary>
    Public Function GetValueNewArticleThreeTitle() As String
        Return strNewArticleThreeTitle
    End Function
    Public Function GetValueNewArticleThreeHTML() As String
        Return strNewArticleThreeHTML
    End Function
    Public Function GetValueNewArticleThreeSubmissionTime() As String
        Return strNewArticleThreeSubmissionTime
    End Function
    Public Function GetValueNewArticleThreeCategory() As String
        Return strNewArticleThreeCategory
    End Function
    Public Function GetValueNewArticleThreeTotalVoteAmount() As Decimal
        Return intNewArticleThreeTotalVoteAmount
    End Function
    Public Function GetValueNewArticleThreeDescription() As String
        Return strNewArticleThreeDescription
    End Function
    ''' <summary>
    ''' Slot One of the Top set is wired the same way as New slot One, but to the strTopArticleOne
    ''' fields.
    ''' </summary>
    Public Shared Property propertyTopArticle1Title As String
        Get
            Return strTopArticleOneTitle
        End Get
        Set(value As String)
            strTopArticleOneTitle = value
        End Set
    End Property
    ''' <summary>
    ''' Date uses strTopArticleOneSubmissionTime and keeps it as free text.
    ''' </summary>
    Public Shared Property propertyTopArticle1Date As String
        Get
            Return strTopArticleOneSubmissionTime
        End Get
        Set(value As String)
            strTopArticleOneSubmissionTime = value
        End Set
    End Property
    Public Shared Property propertyTopArticle1Category As String
        Get
            Return strTopArticleOneCategory
        End Get
        Set(value As String)
            strTopArticleOneCategory = value
        End Set
    End Property
    ''' <summary>
    ''' Writing here changes only the total for Top slot One, and New slot One keeps its own count.
    ''' </summary>
    Public Shared Property propertyTopArticle1Votes As Integer
        Get
            Return intTopArticleOneTotalVoteAmount
        End Get
        Set(value As Integer)
            intTopArticleOneTotalVoteAmount = value
        End Set
    End Property
    Public Shared Property propertyTopArticle1Description As String
        Get
            Return strTopArticleOneDescription
        End Get
        Set(value As String)
            strTopArticleOneDescription = value
        End Set
    End Property
    ''' <summary>
    ''' This property uses strTopArticleOneHTML.
    ''' </summary>
    Public Shared Property propertyTopArticle1URL As String
        Get
            Return strTopArticleOneHTML
        End Get
        Set(value As String)
            strTopArticleOneHTML = value
        End Set
    End Property

    ''' <summary>
    ''' Reads strTopArticleOneTitle and returns Nothing until the title has been set through the
    ''' property or the field.
    ''' </summary>
    Public Function GetValueTopArticleOneTitle()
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
    Public Function GetValueTopArticleOneTotalVoteAmount() As Decimal
        Return intTopArticleOneTotalVoteAmount
    End Function
    Public Function GetValueTopArticleOneDescription() As String
        Return strTopArticleOneDescription
    End Function

    ''' <summary>
    ''' Top slot Two follows the same pattern and uses only the strTopArticleTwo fields.
    ''' </summary>
    Public Shared Property propertyTopArticle2Title As String
        Get
            Return strTopArticleTwoTitle
        End Get
        Set(value As String)
            strTopArticleTwoTitle = value
        End Set
    End Property
    Public Shared Property propertyTopArticle2Date As String
        Get
            Return strTopArticleTwoSubmissionTime
        End Get
        Set(value As String)
            strTopArticleTwoSubmissionTime = value
        End Set
    End Property
    Public Shared Property propertyTopArticle2Category As String
        Get
            Return strTopArticleTwoCategory
        End Get
        Set(value As String)
            strTopArticleTwoCategory = value
        End Set
    End Property
    ''' <summary>
    ''' For example, setting this to 7 and then reading GetValueTopArticleTwoTotalVoteAmount returns
    ''' 7, because both use intTopArticleTwoTotalVoteAmount.
    ''' </summary>
    Public Shared Property propertyTopArticle2Votes As Integer
        Get
            Return intTopArticleTwoTotalVoteAmount
        End Get
        Set(value As Integer)
            intTopArticleTwoTotalVoteAmount = value
        End Set
    End Property
    Public Shared Property propertyTopArticle2Description As String
        Get
            Return strTopArticleTwoDescription
        End Get
        Set(value As String)
            strTopArticleTwoDescription = value
        End Set
    End Property
    ''' <summary>
    ''' This property uses strTopArticleTwoHTML.
    ''' </summary>
    Public Shared Property propertyTopArticle2URL As String
        Get
            Return strTopArticleTwoHTML
        End Get
        Set(value As String)
            strTopArticleTwoHTML = value
        End Set
    End Property

    ''' <summary>
    ''' Reads the shared Top slot Two title, so every instance sees the same value.
    ''' </summary>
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
    ''' <summary>
    ''' Returns the Integer total directly, or 0 if it was never set.
    ''' </summary>
    Public Function GetValueTopArticleTwoTotalVoteAmount() As Integer
        Return intTopArticleTwoTotalVoteAmount
    End Function
    Public Function GetValueTopArticleTwoDescription() As String
        Return strTopArticleTwoDescription
    End Function
    ''' <summary>
    ''' Top slot Three is the last slot, and it uses the strTopArticleThree fields.
    ''' </summary>
    Public Shared Property propertyTopArticle3Title As String
        Get
            Return strTopArticleThreeTitle
        End Get
        Set(value As String)
            strTopArticleThreeTitle = value
        End Set
    End Property
    Public Shared Property propertyTopArticle3Date As String
        Get
            Return strTopArticleThreeSubmissionTime
        End Get
        Set(value As String)
            strTopArticleThreeSubmissionTime = value
        End Set
    End Property
    Public Shared Property propertyTopArticle3Category As String
        Get
            Return strTopArticleThreeCategory
        End Get
        Set(value As String)
            strTopArticleThreeCategory = value
        End Set
    End Property
    ''' <summary>
    ''' Stores the value with no range check, so it keeps whatever Integer the caller assigns.
    ''' </summary>
    Public Shared Property propertyTopArticle3Votes As Integer
        Get
            Return intTopArticleThreeTotalVoteAmount
        End Get
        Set(value As Integer)
            intTopArticleThreeTotalVoteAmount = value
        End Set
    End Property
    Public Shared Property propertyTopArticle3Description As String
        Get
            Return strTopArticleThreeDescription
        End Get
        Set(value As String)
            strTopArticleThreeDescription = value
        End Set
    End Property
    ''' <summary>
    ''' This property uses strTopArticleThreeHTML.
    ''' </summary>
    Public Shared Property propertyTopArticle3URL As String
        Get
            Return strTopArticleThreeHTML
        End Get
        Set(value As String)
            strTopArticleThreeHTML = value
        End Set
    End Property

    ''' <summary>
    ''' Returns the stored Top slot Three title unchanged.
    ''' </summary>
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
    Public Function GetValueTopArticleThreeTotalVoteAmount() As Decimal
        Return intTopArticleThreeTotalVoteAmount
    End Function
    ''' <summary>
    ''' Like the other getters, this returns the shared field as stored, so a description written by
    ''' one form stays visible to every later reader until it is overwritten.
    ''' </summary>
    Public Function GetValueTopArticleThreeDescription() As String
        Return strTopArticleThreeDescription
    End Function

End Class
