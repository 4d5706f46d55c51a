''' <summary>
''' Maps a collected chapter to its rule and book.
''' </summary>
Public Class Ws_RuleChapter
#Region "Model"
    ''' <summary>
    ''' Backing field for id, a Long, so it can hold keys beyond the Integer range used by ruleid
    ''' and bookid.
    ''' </summary>
    Private _id As Long
    ''' <summary>
    ''' Setter only: callers can assign the id, but this class offers no way to read it back.
    ''' </summary>
    Public WriteOnly Property id() As Long
        Set(ByVal value As Long)
            _id = value
        End Set
    End Property

    ''' <summary>
    ''' Stored as Integer, so a rule key above Integer.MaxValue cannot be held here.
    ''' </summary>
    Private _ruleid As Integer
    Public WriteOnly Property ruleid() As Integer
        Set(ByVal value As Integer)
            _ruleid = value
        End Set
    End Property

    Private _bookid As Integer
    Public WriteOnly Property bookid() As Integer
        Set(ByVal value As Integer)
            _bookid = value
        End Set
    End Property

    ''' <summary>
    ''' A Long, matching Ws_BookChapter.id, while bookid stays Integer.
    ''' </summary>
    Private _chapterid As Long
    Public WriteOnly Property chapterid() As Long
        Set(ByVal value As Long)
            _chapterid = value
        End Set
    End Property

    ''' <summary>
    ''' Stays Nothing until the chaptertitle setter runs.
    ''' </summary>
    Private _chaptertitle As String
    Public WriteOnly Property chaptertitle() As String
        Set(ByVal value As String)
            _chaptertitle = value
        End Set
    End Property

    ''' <summary>
    ''' Stays Nothing until chapterurl is assigned.
    ''' </summary>
    Private _chapterurl As String
    Public WriteOnly Property chapterurl() As String
        Set(ByVal value As String)
            _chapterurl = value
        End Set
    End Property


#End Region

End Class
