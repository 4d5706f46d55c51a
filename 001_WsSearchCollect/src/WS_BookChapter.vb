''' <summary>
''' Holds one chapter record in private fields behind write-only properties, so values can be
''' assigned from outside but only read by the class itself. Fields start at their type defaults:
''' zero for numbers, Nothing for strings and DateTime.MinValue for the time.
''' </summary>
Public Class Ws_BookChapter
#Region "Model"


    Private _id As Long
    ''' <summary>
    ''' The id is a Long while bookid and ruleid are Integer, so ids here may exceed 2,147,483,647
    ''' but book and rule ids may not.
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

    Private _chaptertitle As String
    Public WriteOnly Property chaptertitle() As String
        Set(ByVal value As String)
            _chaptertitle = value
        End Set
    End Property

    Private _chaptertime As DateTime
    Public WriteOnly Property chaptertime() As DateTime
        Set(ByVal value As DateTime)
            _chaptertime = value
        End Set
    End Property

    Private _ruleid As Integer
    Public WriteOnly Property ruleid() As Integer
        Set(ByVal value As Integer)
            _ruleid = value
        End Set
    End Property

    Private _chapterurl As String
    Public WriteOnly Property chapterurl() As String
        Set(ByVal value As String)
            _chapterurl = value
        End Set
    End Property

#End Region
End Class
