''' <summary>
''' Holds one collection rule: identity, level, charset, host and page URLs, and one string field
''' for each book and chapter item. Every field is private behind a write-only property, with a
''' default on the field where one is given, and the setters store values unchecked.
''' </summary>
Public Class Ws_Rule
#Region "Model"


    Private _id As Integer
    Public WriteOnly Property id() As Integer
        Set(ByVal value As Integer)
            _id = value
        End Set
    End Property

    Private _ruletitle As String
    Public WriteOnly Property ruletitle() As String
        Set(ByVal value As String)
            _ruletitle = value
        End Set
    End Property

    Private _rulelevel As Short = 1
    ''' <summary>
    ''' rulelevel starts at 1 and is a Short, so only values from -32,768 to 32,767 can be stored.
    ''' </summary>
    Public WriteOnly Property rulelevel() As Short
        Set(ByVal value As Short)
            _rulelevel = value
        End Set
    End Property

    Private _rulecharset As String = "gb2312"
    ''' <summary>
    ''' Defaults to the charset name gb2312; the setter accepts any text, and nothing here checks
    ''' that it names a real encoding.
    ''' </summary>
    Public WriteOnly Property rulecharset() As String
        Set(ByVal value As String)
            _rulecharset = value
        End Set
    End Property

    Private _isqw As Boolean = False
    Public WriteOnly Property isqw() As Boolean
        Set(ByVal value As Boolean)
            _isqw = value
        End Set
    End Property

    Private _hosturl As String
    ''' <summary>
    ''' hosturl, listurl, bookurl and the other URL fields have no default and stay Nothing until
    ''' set.
    ''' </summary>
    Public WriteOnly Property hosturl() As String
        Set(ByVal value As String)
            _hosturl = value
        End Set
    End Property

    Private _bookid As String
    ''' <summary>
    ''' bookid is a String here, unlike the Integer bookid in Ws_BookChapter and Ws_RuleBook, so it
    ''' can hold non-numeric text.
    ''' </summary>
    Public WriteOnly Property bookid() As String
        Set(ByVal value As String)
            _bookid = value
        End Set
    End Property

    Private _listurl As String
    Public WriteOnly Property listurl() As String
        Set(ByVal value As String)
            _listurl = value
        End Set
    End Property

    Private _bookurl As String
    Public WriteOnly Property bookurl() As String
        Set(ByVal value As String)
            _bookurl = value
        End Set
    End Property

    Private _errtxt As String = "0"
    ''' <summary>
    ''' errtxt, booksumreplace and chapterrealurl all default to the text "0" rather than Nothing,
    ''' so any of these three left unset is still a non-empty string.
    ''' </summary>
    Public WriteOnly Property errtxt() As String
        Set(ByVal value As String)
            _errtxt = value
        End Set
    End Property

    Private _booktitle As String
    Public WriteOnly Property booktitle() As String
        Set(ByVal value As String)
            _booktitle = value
        End Set
    End Property

    Private _bookwriter As String
    Public WriteOnly Property bookwriter() As String
        Set(ByVal value As String)
            _bookwriter = value
        End Set
    End Property

    Private _bookstate As String
    ''' <summary>
    ''' bookstate is a String here but a Short in Ws_BookInfo.
    ''' </summary>
    Public WriteOnly Property bookstate() As String
        Set(ByVal value As String)
            _bookstate = value
        End Set
    End Property

    Private _booksum As String
    Public WriteOnly Property booksum() As String
        Set(ByVal value As String)
            _booksum = value
        End Set
    End Property

    Private _bookimg As String
    Public WriteOnly Property bookimg() As String
        Set(ByVal value As String)
            _bookimg = value
        End Set
    End Property

    Private _volumeUrl As String
    Public WriteOnly Property volumeUrl() As String
        Set(ByVal value As String)
            _volumeUrl = value
        End Set
    End Property

    Private _booksumreplace As String = "0"
    Public WriteOnly Property booksumreplace() As String
        Set(ByVal value As String)
            _booksumreplace = value
        End Set
    End Property

    Private _chaptername As String
    Public WriteOnly Property chaptername() As String
        Set(ByVal value As String)
            _chaptername = value
        End Set
    End Property

    Private _chapterurl As String
    Public WriteOnly Property chapterurl() As String
        Set(ByVal value As String)
            _chapterurl = value
        End Set
    End Property

    Private _chapterrealurl As String = "0"
    Public WriteOnly Property chapterrealurl() As String
        Set(ByVal value As String)
            _chapterrealurl = value
        End Set
    End Property

    Private _volumetitle As String
    ''' <summary>
    ''' volumetitle has no default, so it is Nothing until a caller assigns it.
    ''' </summary>
    Public WriteOnly Property volumetitle() As String
        Set(ByVal value As String)
            _volumetitle = value
        End Set
    End Property

#End Region

End Class
