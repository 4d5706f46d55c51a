Imports ValtaLor
Partial Public Class MainForm
    Private RunCfg As New RunConfig()
    Private RunTime As DateTime
    Private RunThread As Threading.Thread
    Private IsCancelPending As Boolean = False
    Private LogFile As String
    Private CurSearchList As Ws_Rule = New Ws_Rule()

    ''' <summary>
    ''' Runs once, before the first MainForm is built, so InfaceValtaLor starts before any form uses
    ''' it.
    ''' </summary>
    Shared Sub New()
        InfaceValtaLor.Startup()
    End Sub

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub ToolStripMenu1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Disposing closes the form and frees its controls.
        Me.Dispose()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)
        Call SaveRunConfig()
    End Sub

End Class
