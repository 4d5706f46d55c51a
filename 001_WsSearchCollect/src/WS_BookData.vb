''' <summary>
''' Holds counter fields for one book behind write-only properties; nothing in the class reads,
''' totals or checks them.
''' </summary>
Public Class Ws_BookData
#Region "Model"
    Private _bid As Integer
    Public WriteOnly Property bid() As Integer
        Set(ByVal value As Integer)
            _bid = value
        End Set
    End Property

    Private _bhits As Long
    ''' <summary>
    ''' bhits and brecom are Long while the other four counters are Integer, so only these two can
    ''' hold values above 2,147,483,647.
    ''' </summary>
    Public WriteOnly Property bhits() As Long
        Set(ByVal value As Long)
            _bhits = value
        End Set
    End Property

    Private _bmhits As Integer
    ''' <summary>
    ''' Assigning a Long above Integer.MaxValue to bmhits, bwhits, bmrecom or bwrecom raises an
    ''' OverflowException during the implicit conversion.
    ''' </summary>
    Public WriteOnly Property bmhits() As Integer
        Set(ByVal value As Integer)
            _bmhits = value
        End Set
    End Property

    Private _bwhits As Integer
    Public WriteOnly Property bwhits() As Integer
        Set(ByVal value As Integer)
            _bwhits = value
        End Set
    End Property

    Private _brecom As Long
    Public WriteOnly Property brecom() As Long
        Set(ByVal value As Long)
            _brecom = value
        End Set
    End Property

    Private _bmrecom As Integer
    Public WriteOnly Property bmrecom() As Integer
        Set(ByVal value As Integer)
            _bmrecom = value
        End Set
    End Property

    Private _bwrecom As Integer
    Public WriteOnly Property bwrecom() As Integer
        Set(ByVal value As Integer)
            _bwrecom = value
        End Set
    End Property

#End Region

End Class
