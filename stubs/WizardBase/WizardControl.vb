' Stand-in, not the real control: the third-party wizard control that the Rule form is built on,
' which no registry serves. It keeps only what Rule's designer code uses: the steps, shown one at a
' time, and the Back and Next buttons that move between them.
Public Class WizardStep
    Inherits Panel
End Class

Public Class StartStep
    Inherits WizardStep
End Class

Public Class IntermediateStep
    Inherits WizardStep
End Class

Public Class FinishStep
    Inherits WizardStep
End Class

Public Class WizardControl
    Inherits UserControl

    Public ReadOnly WizardSteps As New List(Of WizardStep)
    Private ReadOnly BackButton As New Button With {.Text = "< 上一步", .Anchor = AnchorStyles.Top Or AnchorStyles.Right}
    Private ReadOnly NextButton As New Button With {.Text = "下一步 >", .Anchor = AnchorStyles.Top Or AnchorStyles.Right}
    Private Index As Integer

    Public Sub New()
        Dim Bar As New Panel With {.Dock = DockStyle.Bottom, .Height = 40}
        BackButton.SetBounds(Bar.Width - 180, 8, 80, 24)
        NextButton.SetBounds(Bar.Width - 90, 8, 80, 24)
        Bar.Controls.AddRange(New Control() {BackButton, NextButton})
        Controls.Add(Bar)
        AddHandler BackButton.Click, Sub() ShowStep(Index - 1)
        AddHandler NextButton.Click, Sub() ShowStep(Index + 1)
    End Sub

    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        For Each StepPanel As WizardStep In WizardSteps
            StepPanel.Dock = DockStyle.Fill
            Controls.Add(StepPanel)
            StepPanel.BringToFront()
        Next
        ShowStep(0)
        MyBase.OnLoad(e)
    End Sub

    Private Sub ShowStep(ByVal StepIndex As Integer)
        Index = StepIndex
        For i As Integer = 0 To WizardSteps.Count - 1
            WizardSteps(i).Visible = (i = Index)
        Next
        BackButton.Enabled = Index > 0
        NextButton.Enabled = Index < WizardSteps.Count - 1
    End Sub
End Class
