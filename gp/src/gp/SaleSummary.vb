' Declares the public class salesummary in namespace gp; it has no fields, properties or methods.
Namespace gp
Public Class salesummary

End Class
End Namespace
