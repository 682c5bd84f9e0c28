Imports System.Security.Cryptography
Imports System.Text

Namespace gp.Encryption
''' <summary>
''' A run of bytes that can be given and read as text (UTF-8) or as hex digits.
''' </summary>
Public Class Data

    Private _bytes As Byte() = New Byte() {}

    Public Sub New()
    End Sub

    Public Sub New(ByVal text As String)
        _bytes = Encoding.UTF8.GetBytes(text)
    End Sub

    Public Sub New(ByVal b As Byte())
        _bytes = b
    End Sub

    Friend ReadOnly Property Bytes() As Byte()
        Get
            Return _bytes
        End Get
    End Property

    ''' <summary>
    ''' The bytes as upper-case hex digits, two a byte. Setting text that is not hex throws.
    ''' </summary>
    Public Property Hex() As String
        Get
            Return ToHex()
        End Get
        Set(ByVal value As String)
            If value.Length Mod 2 <> 0 Then
                Throw New FormatException("Hex text must have two digits a byte.")
            End If
            Dim b(value.Length \ 2 - 1) As Byte
            For i As Integer = 0 To b.Length - 1
                b(i) = Convert.ToByte(value.Substring(i * 2, 2), 16)
            Next
            _bytes = b
        End Set
    End Property

    Public Function ToHex() As String
        Return BitConverter.ToString(_bytes).Replace("-", "")
    End Function

    ''' <summary>
    ''' The bytes read as UTF-8 text.
    ''' </summary>
    Public Overrides Function ToString() As String
        Return Encoding.UTF8.GetString(_bytes)
    End Function

End Class

''' <summary>
''' Symmetric encryption of Data with a key given as Data. A key that is not of a size the
''' algorithm takes is first turned into one by SHA-256.
''' </summary>
Public Class Symmetric

    Public Enum Provider
        Rijndael
    End Enum

    Private _algorithm As SymmetricAlgorithm
    Private _iv As Byte()

    ''' <summary>
    ''' With useDefaultInitializationVector the IV is all zeros, so the same text and key always
    ''' give the same result and another instance can decrypt it; otherwise this instance makes a
    ''' random IV of its own.
    ''' </summary>
    Public Sub New(ByVal p As Provider, ByVal useDefaultInitializationVector As Boolean)
        Select Case p
            Case Provider.Rijndael
                _algorithm = New RijndaelManaged
        End Select
        If useDefaultInitializationVector Then
            _iv = New Byte(_algorithm.BlockSize \ 8 - 1) {}
        Else
            _algorithm.GenerateIV()
            _iv = _algorithm.IV
        End If
    End Sub

    Public Function Encrypt(ByVal d As Data, ByVal key As Data) As Data
        Using t As ICryptoTransform = _algorithm.CreateEncryptor(KeyBytes(key), _iv)
            Return New Data(t.TransformFinalBlock(d.Bytes, 0, d.Bytes.Length))
        End Using
    End Function

    ''' <summary>
    ''' Throws CryptographicException when d was not made with this key.
    ''' </summary>
    Public Function Decrypt(ByVal d As Data, ByVal key As Data) As Data
        Using t As ICryptoTransform = _algorithm.CreateDecryptor(KeyBytes(key), _iv)
            Return New Data(t.TransformFinalBlock(d.Bytes, 0, d.Bytes.Length))
        End Using
    End Function

    Private Function KeyBytes(ByVal key As Data) As Byte()
        If _algorithm.ValidKeySize(key.Bytes.Length * 8) Then
            Return key.Bytes
        End If
        Using sha As SHA256 = SHA256.Create()
            Return sha.ComputeHash(key.Bytes)
        End Using
    End Function

End Class

''' <summary>
''' A hash algorithm chosen by Provider.
''' </summary>
Public Class Hash

    Public Enum Provider
        SHA512
    End Enum

    Private _algorithm As HashAlgorithm

    Public Sub New(ByVal p As Provider)
        Select Case p
            Case Provider.SHA512
                _algorithm = System.Security.Cryptography.SHA512.Create()
        End Select
    End Sub

End Class
End Namespace
