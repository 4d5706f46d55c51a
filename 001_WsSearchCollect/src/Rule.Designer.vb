<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Rule
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Wizards As WizardBase.WizardControl
    Friend WithEvents S1 As WizardBase.StartStep
    Friend WithEvents S2 As WizardBase.IntermediateStep
    Friend WithEvents S6 As WizardBase.FinishStep
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents listurl As System.Windows.Forms.TextBox
    Friend WithEvents hosturl As System.Windows.Forms.TextBox
    Friend WithEvents ruletitle As System.Windows.Forms.TextBox
    Friend WithEvents bookid As System.Windows.Forms.RichTextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents S1Txt As System.Windows.Forms.RichTextBox
    Friend WithEvents S3 As WizardBase.IntermediateStep
    Friend WithEvents S4 As WizardBase.IntermediateStep
    Friend WithEvents rulecharset As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents booktitle As System.Windows.Forms.RichTextBox
    Friend WithEvents volumeUrl As System.Windows.Forms.RichTextBox
    Friend WithEvents bookimg As System.Windows.Forms.RichTextBox
    Friend WithEvents bookstate As System.Windows.Forms.RichTextBox
    Friend WithEvents booksum As System.Windows.Forms.RichTextBox
    Friend WithEvents bookwriter As System.Windows.Forms.RichTextBox
    Friend WithEvents bookurl As System.Windows.Forms.TextBox
    Friend WithEvents chapterurl As System.Windows.Forms.RichTextBox
    Friend WithEvents chaptername As System.Windows.Forms.RichTextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents S3txt As System.Windows.Forms.RichTextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents errtxt As System.Windows.Forms.RichTextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents booksumreplace As System.Windows.Forms.RichTextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents gvolumeurl As System.Windows.Forms.TextBox
    Friend WithEvents isqw As System.Windows.Forms.CheckBox
    Friend WithEvents S5 As WizardBase.IntermediateStep
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents S4txt As System.Windows.Forms.RichTextBox
    Friend WithEvents volumetitle As System.Windows.Forms.RichTextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents S5txt As System.Windows.Forms.RichTextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents gbooktitle As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents rulelevel As System.Windows.Forms.NumericUpDown
    Friend WithEvents chapterrealurl As System.Windows.Forms.RichTextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
End Class
