' Stand-in for EncryptionClassLibrary.Encryption: symmetric encryption done for real with .NET's
' Rijndael, with data carried as bytes and read or written as text or hex.
Imports System.Security.Cryptography
Imports System.Text

Namespace EncryptionClassLibrary.Encryption
    Public Class Data
        Public Bytes As Byte() = New Byte() {}

        Public Sub New()
        End Sub

        Public Sub New(ByVal texte As String)
            Bytes = Encoding.UTF8.GetBytes(texte)
        End Sub

        Public Property Hex As String
            Get
                Return ToHex()
            End Get
            Set(ByVal value As String)
                Bytes = New Byte(value.Length \ 2 - 1) {}
                For i = 0 To Bytes.Length - 1
                    Bytes(i) = Convert.ToByte(value.Substring(i * 2, 2), 16)
                Next
            End Set
        End Property

        Public ReadOnly Property Text As String
            Get
                Return Encoding.UTF8.GetString(Bytes)
            End Get
        End Property

        Public Function ToHex() As String
            Return BitConverter.ToString(Bytes).Replace("-", "")
        End Function
    End Class

    Public Class Symmetric
        Public Enum Provider
            Rijndael
        End Enum

        Private ReadOnly algo As SymmetricAlgorithm = Rijndael.Create()

        Public Sub New(ByVal p As Provider, ByVal useDefaultInitializationVector As Boolean)
            ' The default vector is a fixed one, so that what one instance encrypts another decrypts.
            If useDefaultInitializationVector Then algo.IV = New Byte(algo.BlockSize \ 8 - 1) {}
        End Sub

        Private Function Transformer(ByVal data As Data, ByVal key As Data, ByVal chiffrer As Boolean) As Data
            ' The key is padded with zeros, or cut, to the nearest size that Rijndael takes.
            Dim taille = If(key.Bytes.Length <= 16, 16, If(key.Bytes.Length <= 24, 24, 32))
            Dim cle(taille - 1) As Byte
            Array.Copy(key.Bytes, cle, Math.Min(taille, key.Bytes.Length))
            Dim t = If(chiffrer, algo.CreateEncryptor(cle, algo.IV), algo.CreateDecryptor(cle, algo.IV))
            Return New Data With {.Bytes = t.TransformFinalBlock(data.Bytes, 0, data.Bytes.Length)}
        End Function

        Public Function Encrypt(ByVal data As Data, ByVal key As Data) As Data
            Return Transformer(data, key, True)
        End Function

        Public Function Decrypt(ByVal data As Data, ByVal key As Data) As Data
            Return Transformer(data, key, False)
        End Function
    End Class
End Namespace
