Namespace gp
''' <summary>
''' Holds skey, the seed with which Form2's EncryptU and DecryptU turn the registration values
''' (registry USERID, LOCALPATH and CompID) into and out of their stored form. The seed is not in the
''' program's files and is not made up here: skey stays unset, so those calls fail and no stored
''' registration passes Form2's checks.
''' </summary>
Public Class register
    Public skey As gp.Encryption.Data
End Class
End Namespace
