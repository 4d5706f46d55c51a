''' <summary>
''' Pairs a book with a rule, along with their titles, a second book id and URLs, in private fields
''' behind write-only properties that store values unchecked.
''' </summary>
Public Class Ws_RuleBook
#Region "Model"


    Private _id As Long
    ''' <summary>
    ''' id is a Long while bookid and ruleid are Integer, matching the types used in Ws_BookChapter.
    ''' </summary>
    Public WriteOnly Property id() As Long
        Set(ByVal value As Long)
            _id = value
        End Set
    End Property

    Private _bookid As Integer
    Public WriteOnly Property bookid() As Integer
        Set(ByVal value As Integer)
            _bookid = value
        End Set
    End Property

    Private _booktitle As String
    Public WriteOnly Property booktitle() As String
        Set(ByVal value As String)
            _booktitle = value
        End Set
    End Property

    Private _ruleid As Integer
    Public WriteOnly Property ruleid() As Integer
        Set(ByVal value As Integer)
            _ruleid = value
        End Set
    End Property

    Private _ruletitle As String
    Public WriteOnly Property ruletitle() As String
        Set(ByVal value As String)
            _ruletitle = value
        End Set
    End Property

    Private _bookgetid As String
    ''' <summary>
    ''' bookgetid is a String while bookid is an Integer, so the two can hold different forms of id.
    ''' </summary>
    Public WriteOnly Property bookgetid() As String
        Set(ByVal value As String)
            _bookgetid = value
        End Set
    End Property

    Private _bookurl As String
    ''' <summary>
    ''' bookurl and volumeurl have no default and stay Nothing until set.
    ''' </summary>
    Public WriteOnly Property bookurl() As String
        Set(ByVal value As String)
            _bookurl = value
        End Set
    End Property

    Private _volumeurl As String
    Public WriteOnly Property volumeurl() As String
        Set(ByVal value As String)
            _volumeurl = value
        End Set
    End Property

#End Region

End Class
