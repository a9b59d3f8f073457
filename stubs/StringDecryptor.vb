''' <summary>
''' Stand-in for the build's own string hiding. The real strings can't be had here and are not to
''' be decoded, guessed or written out, so this decodes nothing: it returns a placeholder made from
''' the number alone, the number, a bar, the number again. The bar keeps FileDialog.Filter
''' assignments valid, and the placeholder is also a valid file name.
''' </summary>
Public NotInheritable Class StringDecryptor
    Public Shared Function GetString(ByVal number As Integer) As String
        Return number & "|" & number
    End Function
End Class
