''' <summary>
''' Holds one book's descriptive and latest-update details in private fields behind write-only
''' properties, so callers can set them but not read them through this class. No setter validates
''' input, and unset fields keep their type defaults.
''' </summary>
Public Class Ws_BookInfo
#Region "Model"
    Private _id As Integer
    Public WriteOnly Property id() As Integer
        Set(ByVal value As Integer)
            _id = value
        End Set
    End Property

    Private _booktitle As String
    Public WriteOnly Property booktitle() As String
        Set(ByVal value As String)
            _booktitle = value
        End Set
    End Property

    Private _bookauthor As String
    Public WriteOnly Property bookauthor() As String
        Set(ByVal value As String)
            _bookauthor = value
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

    Private _bookstate As Short
    ''' <summary>
    ''' bookstate is a Short here, while Ws_Rule keeps a field of the same name as a String, so
    ''' values moving between them need conversion.
    ''' </summary>
    Public WriteOnly Property bookstate() As Short
        Set(ByVal value As Short)
            _bookstate = value
        End Set
    End Property

    Private _bookupdatetitle As String
    Public WriteOnly Property bookupdatetitle() As String
        Set(ByVal value As String)
            _bookupdatetitle = value
        End Set
    End Property

    Private _bookupdateid As Long
    ''' <summary>
    ''' bookupdateid is a Long while id is an Integer, so update ids can be larger than book ids.
    ''' </summary>
    Public WriteOnly Property bookupdateid() As Long
        Set(ByVal value As Long)
            _bookupdateid = value
        End Set
    End Property

    Private _bookupdatetime As DateTime
    ''' <summary>
    ''' Until set, bookupdatetime is DateTime.MinValue rather than Nothing, since DateTime is a
    ''' value type.
    ''' </summary>
    Public WriteOnly Property bookupdatetime() As DateTime
        Set(ByVal value As DateTime)
            _bookupdatetime = value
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
