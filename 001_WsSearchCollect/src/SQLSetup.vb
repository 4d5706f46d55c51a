''' <summary>
''' Setup window for the database connection and web root; its controls are declared in the designer
''' part.
''' </summary>
Public Class SQLSetup

#Region "窗体事件"

#End Region
End Class
