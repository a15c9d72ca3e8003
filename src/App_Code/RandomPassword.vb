Imports System.Security.Cryptography

Namespace Passwordstate

    Public Class RandomPassword

        ''' <summary>
        ''' A random password of minLength to maxLength characters drawn from the character sets that are switched on.
        ''' With useCustomLowercase the lowercase letters are only those of customLowercase (for example "abcdef" with
        ''' numbers gives a hexadecimal key). The word, pattern and count settings belong to passphrase generation.
        ''' </summary>
        Public Shared Function Generate(ByVal useLowercase As Boolean, ByVal useUppercase As Boolean, ByVal minLength As Integer, ByVal maxLength As Integer,
                                        ByVal useSpecialCharacters As Boolean, ByVal useBrackets As Boolean, ByVal useNumbers As Boolean, ByVal useSpaces As Boolean,
                                        ByVal excludeSimilarCharacters As Boolean, ByVal useCustomLowercase As Boolean, ByVal customLowercase As String,
                                        ByVal useCustomSpecial As Boolean, ByVal customSpecialCharacters As String, ByVal wordCount As Integer, ByVal wordLength As Integer,
                                        ByVal generationType As String, ByVal wordCase As String, ByVal passwordCount As Integer, ByVal pattern As String,
                                        ByVal usePattern As Boolean, ByVal excludedCharacters As String) As String
            ' Duplicate characters are not removed, so a character listed twice is drawn twice as
            ' often. A custom lowercase set of "abcdef" with numbers gives a pool of 16
            ' characters.
            Dim pool As String = ""
            If useLowercase Then pool &= If(useCustomLowercase, customLowercase, "abcdefghijklmnopqrstuvwxyz")
            If useUppercase Then pool &= "ABCDEFGHIJKLMNOPQRSTUVWXYZ"
            If useNumbers Then pool &= "0123456789"
            If useSpecialCharacters Then pool &= If(useCustomSpecial, customSpecialCharacters, "!@#$%^&*-_=+;:,.?")
            If useBrackets Then pool &= "()[]{}<>"
            If useSpaces Then pool &= " "
            ' Exclusions are applied after the pool is built, so they also remove characters from
            ' custom sets. A Nothing exclusion list counts as empty.
            For Each c In If(excludedCharacters, "") & If(excludeSimilarCharacters, "il1Lo0O", "")
                pool = pool.Replace(c, "")
            Next

            Using random As New RNGCryptoServiceProvider()
                ' The length is minLength plus a value from 0 to maxLength - minLength. With 32
                ' and 32 the bound is 1, so the length is always 32. An empty pool gives
                ' RandomBelow a bound of zero, and the Mod then throws DivideByZeroException.
                Dim length = minLength + RandomBelow(random, maxLength - minLength + 1)
                Dim password As New Text.StringBuilder(length)
                For i = 1 To length
                    password.Append(pool(RandomBelow(random, pool.Length)))
                Next
                Return password.ToString()
            End Using
        End Function

        ''' <summary>
        ''' Reads four random bytes as an unsigned 32-bit number and reduces it modulo bound, which
        ''' gives a value from 0 to bound - 1.
        ''' </summary>
        Private Shared Function RandomBelow(random As RandomNumberGenerator, bound As Integer) As Integer
            Dim bytes(3) As Byte
            random.GetBytes(bytes)
            Return CInt(BitConverter.ToUInt32(bytes, 0) Mod CUInt(bound))
        End Function

    End Class

    Public Class Crypto

        ''' <summary>A random key of upperBound + 1 bytes (as in Dim key(upperBound) As Byte).</summary>
        Public Shared Function GenerateKey(ByVal upperBound As Integer) As Byte()
            Dim key(upperBound) As Byte
            Using random As New RNGCryptoServiceProvider()
                random.GetBytes(key)
            End Using
            Return key
        End Function

        ''' <summary>
        ''' The "x2" format gives two lowercase hex digits per byte and keeps the leading zero, so
        ''' byte 10 becomes "0a" and 32 bytes become 64 characters.
        ''' </summary>
        Public Shared Function ToHexString(ByVal bytes As Byte()) As String
            Return String.Concat(bytes.Select(Function(b) b.ToString("x2")))
        End Function

    End Class

End Namespace
