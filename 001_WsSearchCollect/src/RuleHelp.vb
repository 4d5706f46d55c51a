''' <summary>
''' Declares a class with no fields, methods or handlers here.
''' </summary>
Public Class RuleHelp

End Class
