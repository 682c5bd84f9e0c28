' Declares the FormCustomPrintReport form class, which adds no code of its own.
Namespace gp
Public Class FormCustomPrintReport

End Class
End Namespace
