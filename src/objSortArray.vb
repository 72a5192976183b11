''' <summary>
''' Wraps one article's title, vote count, category, URL text and time text so that an array of
''' these objects can be sorted two ways. Sorting by title goes through CompareTo, which Array.Sort
''' uses when no comparer is given. Sorting by votes, highest first, uses the comparer returned by
''' sortVotesDescending. The constructor fills every field, and the properties read or replace each
''' one individually without checks.
''' </summary>
Public Class objSortArray : Implements IComparable

    Private intTotalVotes As Integer
    Private strNewArticleTitle As String
    Private strNewArticleCategory As String
    Private strNewArticleHTML As String
    Private thisArticlesTime As String
    Public Property Title() As String
        Set(ByVal Value As String)
            strNewArticleTitle = Value
        End Set
        Get
            Return strNewArticleTitle
        End Get
    End Property
    Public Property TotalVotes() As Integer
        Set(ByVal Value As Integer)
            intTotalVotes = Value
        End Set
        Get
            Return intTotalVotes
        End Get
    End Property
    Public Property Category() As String
        Set(ByVal Value As String)
            strNewArticleCategory = Value
        End Set
        Get
            Return strNewArticleCategory
        End Get
    End Property
    Public Property HTML() As String
        Set(ByVal Value As String)
            strNewArticleHTML = Value
        End Set
        Get
            Return strNewArticleHTML
        End Get
    End Property
    Public Property TimeOfDay() As String
        Set(ByVal Value As String)
            thisArticlesTime = Value
        End Set
        Get
            Return thisArticlesTime
        End Get
    End Property
    Public Sub New(ByVal Title As String, ByVal Votes As Integer, ByVal Time As String, ByVal Category As String, ByVal HTML As String)
        strNewArticleTitle = Title
        intTotalVotes = Votes
        thisArticlesTime = Time
        strNewArticleCategory = Category
        strNewArticleHTML = HTML
    End Sub
    Public Overloads Function CompareTo(ByVal obj As Object) As Integer Implements System.IComparable.CompareTo
        ' CType throws InvalidCastException when obj is another type; when obj is Nothing, x is
        ' Nothing and reading its title throws NullReferenceException.
        Dim x As objSortArray = CType(obj, objSortArray)
        Return String.Compare(Me.strNewArticleTitle, x.strNewArticleTitle)
    End Function

    Private Class sortVotesDescendingHelper : Implements IComparer
        Public Function Compare(ByVal a As Object, ByVal b As Object) As Integer Implements System.Collections.IComparer.Compare
            Dim x As objSortArray = CType(a, objSortArray)
            Dim y As objSortArray = CType(b, objSortArray)
            ' Returns 1 when x has fewer votes, inverting the usual order: for 5 against 10 it
            ' returns 1, so the 10-vote article sorts first.
            If x.TotalVotes < y.TotalVotes Then Return 1
            If x.TotalVotes > y.TotalVotes Then Return -1
            ' Equal vote counts return 0; Array.Sort is not stable, so tied articles can come out
            ' in any order.
            Return 0
        End Function
    End Class

    Public Shared Function sortVotesDescending() As IComparer
        Return New sortVotesDescendingHelper()
    End Function

End Class
