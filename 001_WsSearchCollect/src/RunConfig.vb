''' <summary>
''' Keeps run settings in private fields with defaults, grouped into two regions: one for job, site,
''' target and rule identifiers, and one for proxy, collection switches, timeouts and thread count.
''' Each value is exposed only through a write-only property, so callers can set it but cannot read
''' it back through this class. No setter checks its input.
''' </summary>
Public Class RunConfig


#Region "任务参数及网站参数变量"


#Region "数据库操作相关的属性"
    '运行方式
    Private _MbRunClass As Short = 1
    ''' <summary>
    ''' Defaults to 1 until set; the field is a Short, so values above 32,767 cannot be assigned.
    ''' </summary>
    Public WriteOnly Property MbRunClass() As Short
        Set(ByVal value As Short)
            _MbRunClass = value
        End Set
    End Property

    '站群编号
    Private _MbSid As Integer = 1
    Public WriteOnly Property MbSid() As Integer
        Set(ByVal value As Integer)
            _MbSid = value
        End Set
    End Property

    '任务所属站点接口
    Private _MbEid As Integer = 1000
    Public WriteOnly Property MbEid() As Integer
        Set(ByVal value As Integer)
            _MbEid = value
        End Set
    End Property

    '操作任务
    Private _MbJid As String = 1
    ''' <summary>
    ''' The field is a String initialised from the Integer 1, which Visual Basic converts implicitly
    ''' to the text "1".
    ''' </summary>
    Public WriteOnly Property MbJid() As String
        Set(ByVal value As String)
            _MbJid = value
        End Set
    End Property

    '采集目标
    Private _MbUrl As String
    ''' <summary>
    ''' Has no default, so the field stays Nothing until a caller sets it.
    ''' </summary>
    Public WriteOnly Property MbUrl() As String
        Set(ByVal value As String)
            _MbUrl = value
        End Set
    End Property

    '开始规则编号
    Private _MbRuleid As Integer = 1
    Public WriteOnly Property MbRuleid() As Integer
        Set(ByVal value As Integer)
            _MbRuleid = value
        End Set
    End Property
#End Region

#Region "系统操作相关的属性"
    '代理服务器IP
    Private _ProxyHost As String = ""
    ''' <summary>
    ''' The proxy host, user and password start as empty strings rather than Nothing, and the port
    ''' starts at 80.
    ''' </summary>
    Public WriteOnly Property ProxyHost() As String
        Set(ByVal value As String)
            _ProxyHost = value
        End Set
    End Property

    '代理服务器端口
    Private _ProxyPort As Integer = 80
    Public WriteOnly Property ProxyPort() As Integer
        Set(ByVal value As Integer)
            _ProxyPort = value
        End Set
    End Property

    '代理服务器用户
    Private _ProxyUser As String = ""
    Public WriteOnly Property ProxyUser() As String
        Set(ByVal value As String)
            _ProxyUser = value
        End Set
    End Property

    '代理服务器密码
    Private _ProxyPass As String = ""
    Public WriteOnly Property ProxyPass() As String
        Set(ByVal value As String)
            _ProxyPass = value
        End Set
    End Property

    '开始采集入库续更新被删除的书籍
    Private _CsNewBook As Boolean = True
    ''' <summary>
    ''' CsNewBook and CsEditBook both default to True, while the other Cs switches default to False.
    ''' </summary>
    Public WriteOnly Property CsNewBook() As Boolean
        Set(ByVal value As Boolean)
            _CsNewBook = value
        End Set
    End Property

    '开始采集入库后续更换原始书籍
    Private _CsEditBook As Boolean = True
    Public WriteOnly Property CsEditBook() As Boolean
        Set(ByVal value As Boolean)
            _CsEditBook = value
        End Set
    End Property

    '开始采集生成前先删除现有内容 (未实现)
    Private _CsDelAll As Boolean = False
    Public WriteOnly Property CsDelAll() As Boolean
        Set(ByVal value As Boolean)
            _CsDelAll = value
        End Set
    End Property

    '开始采集后生成运行日至log
    Private _CsLog As Boolean = False
    Public WriteOnly Property CsLog() As Boolean
        Set(ByVal value As Boolean)
            _CsLog = value
        End Set
    End Property

    '开始采集是设置代理采集 (未实现)
    Private _CsProxy As Boolean = False
    Public WriteOnly Property CsProxy() As Boolean
        Set(ByVal value As Boolean)
            _CsProxy = value
        End Set
    End Property

    '开始采集时 最大采集时间
    Private _CsTime As Boolean = False
    ''' <summary>
    ''' Only a Boolean flag; the limit itself is kept in CsTimeNum, which stays at 30 whether or not
    ''' this is set.
    ''' </summary>
    Public WriteOnly Property CsTime() As Boolean
        Set(ByVal value As Boolean)
            _CsTime = value
        End Set
    End Property

    Private _CsTimeNum As Integer = 30
    Public WriteOnly Property CsTimeNum() As Integer
        Set(ByVal value As Integer)
            _CsTimeNum = value
        End Set
    End Property

    '连接目标站点超时时间
    Private _CsConnTimeOut As Integer = 30
    ''' <summary>
    ''' Defaults to 30; the setter has no range check, so zero or negative values are stored as
    ''' given.
    ''' </summary>
    Public WriteOnly Property CsConnTimeOut() As Integer
        Set(ByVal value As Integer)
            _CsConnTimeOut = value
        End Set
    End Property

    '线程数
    Private _CsThreadNum As Integer = 10
    ''' <summary>
    ''' Defaults to 10.
    ''' </summary>
    Public WriteOnly Property CsThreadNum() As Integer
        Set(ByVal value As Integer)
            _CsThreadNum = value
        End Set
    End Property
#End Region
#End Region
End Class
