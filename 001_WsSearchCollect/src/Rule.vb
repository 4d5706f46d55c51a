''' <summary>
''' Form for a rule: the id constructor stores the id and sets isedit, while the parameterless one
''' keeps id 0. Loading selects the first charset; checking isqw enables two inputs, unchecking
''' disables them.
''' </summary>
Public Class Rule
    Dim id As Integer = 0
    Dim isedit As Boolean = False
    Dim WsRule As New Ws_Rule
    Dim exmy_volume_url As String
    Public Sub New()
        InitializeComponent()
    End Sub
    Public Sub New(ByVal id As Integer)
        Me.id = id
        isedit = True
        InitializeComponent()
    End Sub
    Private Sub Rule_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Needs at least one charset item, or setting index 0 throws.
        rulecharset.SelectedIndex = 0
    End Sub

    Private Sub isqw_Click(ByVal sender As Object, ByVal e As EventArgs) Handles isqw.Click
        If isqw.Checked Then
            gbooktitle.Enabled = True
            gvolumeurl.Enabled = True
        Else
            gbooktitle.Enabled = False
            gvolumeurl.Enabled = False
        End If

    End Sub

End Class
