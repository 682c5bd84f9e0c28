' Declares the FormMedicinePurchase class in the gp namespace; its body here defines no members.
Namespace gp
Class FormMedicinePurchase

End Class
End Namespace
