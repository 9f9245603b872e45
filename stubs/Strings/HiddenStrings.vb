' Stand-in for the string-protection runtime that the program's files call under many names (the
' decoder classes and members below). It decodes nothing: every call returns its integer key as
' text ("4758"), so names built from it stay distinct and no plain text is put in their place.

Namespace Global.AtiHqc5ImvPlXPnd3X
    Friend NotInheritable Class iXRtWpt9SquZynyosQ
        Friend Shared Function lJk1KNiAJ1f(key As Integer) As String
            Return Global.ZenmeRix.HiddenKey.AsText(key)
        End Function
    End Class
End Namespace

Namespace Global.StringProtection
    Friend NotInheritable Class StringDecoder
        Friend Shared Function Decode(key As Integer) As String
            Return Global.ZenmeRix.HiddenKey.AsText(key)
        End Function
    End Class
End Namespace

' The same runtime as ZenmeRix.AtiHqc5ImvPlXPnd3X, which two files import by that name.
Namespace AtiHqc5ImvPlXPnd3X
    Friend NotInheritable Class iXRtWpt9SquZynyosQ
        Friend Shared Function lJk1KNiAJ1f(key As Integer) As String
            Return HiddenKey.AsText(key)
        End Function
    End Class
End Namespace

Friend NotInheritable Class HiddenKey
    Friend Shared Function AsText(key As Integer) As String
        Return key.ToString(Globalization.CultureInfo.InvariantCulture)
    End Function
End Class

' Decoders called without a qualifier.
Friend Module HiddenStrings
    Friend Function Ln(key As Integer) As String
        Return HiddenKey.AsText(key)
    End Function
    Friend Function GetStr(key As Integer) As String
        Return HiddenKey.AsText(key)
    End Function
    Friend Function Siawi(key As Integer) As String
        Return HiddenKey.AsText(key)
    End Function
    Friend Function GlobStm(key As Integer) As String
        Return HiddenKey.AsText(key)
    End Function
    Friend Function LangStrShwDtls(key As Integer) As String
        Return HiddenKey.AsText(key)
    End Function
    Friend Function LangResStr(key As Integer) As String
        Return HiddenKey.AsText(key)
    End Function
    Friend Function GetStringResource(key As Integer) As String
        Return HiddenKey.AsText(key)
    End Function
    Friend Function SqlString(key As Integer) As String
        Return HiddenKey.AsText(key)
    End Function
    Friend Function AtiToriRc(key As Integer) As String
        Return HiddenKey.AsText(key)
    End Function
    ' Called as HiddenStrings.Tag(n) (ServcFil), since a bare Tag(n) would bind to the form's Tag.
    Friend Function Tag(key As Integer) As String
        Return HiddenKey.AsText(key)
    End Function
End Module

' Decoders called through a class name.
Friend NotInheritable Class StrRes
    Friend NotInheritable Class StrTbl
        Friend Shared Function GetStr(key As Integer) As String
            Return HiddenKey.AsText(key)
        End Function
    End Class
    Friend NotInheritable Class Texts
        Friend Shared Function Load(key As Integer) As String
            Return HiddenKey.AsText(key)
        End Function
    End Class
End Class

Friend NotInheritable Class StringTable
    Friend Shared Function GetString(key As Integer) As String
        Return HiddenKey.AsText(key)
    End Function
    Friend Shared Function Text(key As Integer) As String
        Return HiddenKey.AsText(key)
    End Function
    Friend NotInheritable Class Strings
        Friend Shared Function GetString(key As Integer) As String
            Return HiddenKey.AsText(key)
        End Function
    End Class
End Class

Friend NotInheritable Class TextStore
    Friend Shared Function GetText(key As Integer) As String
        Return HiddenKey.AsText(key)
    End Function
    Friend NotInheritable Class TextTable
        Friend Shared Function Read(key As Integer) As String
            Return HiddenKey.AsText(key)
        End Function
    End Class
End Class

Friend NotInheritable Class StringStore
    Friend NotInheritable Class StringTable
        Friend Shared Function Read(key As Integer) As String
            Return HiddenKey.AsText(key)
        End Function
    End Class
End Class

Friend NotInheritable Class EncryptedStrings
    Friend NotInheritable Class StringTable
        Friend Shared Function Decrypt(key As Integer) As String
            Return HiddenKey.AsText(key)
        End Function
    End Class
End Class

Friend NotInheritable Class ProtectedStrings
    Friend NotInheritable Class StringDecoder
        Friend Shared Function Decode(key As Integer) As String
            Return HiddenKey.AsText(key)
        End Function
    End Class
End Class

Friend NotInheritable Class StringDecoder
    Friend NotInheritable Class Table
        Friend Shared Function GetString(key As Integer) As String
            Return HiddenKey.AsText(key)
        End Function
    End Class
End Class

Friend NotInheritable Class StringResources
    Friend NotInheritable Class Decoder
        Friend Shared Function GetString(key As Integer) As String
            Return HiddenKey.AsText(key)
        End Function
    End Class
End Class

Friend NotInheritable Class clsLang
    Friend Shared Function GetText(key As Integer) As String
        Return HiddenKey.AsText(key)
    End Function
End Class

Friend NotInheritable Class AppStr
    Friend Shared Function GetText(key As Integer) As String
        Return HiddenKey.AsText(key)
    End Function
End Class

Friend NotInheritable Class AppText
    Friend Shared Function GetText(key As Integer) As String
        Return HiddenKey.AsText(key)
    End Function
End Class

Friend NotInheritable Class AppStrings
    Friend Shared Function Lookup(key As Integer) As String
        Return HiddenKey.AsText(key)
    End Function
End Class

Friend NotInheritable Class Kyem
    Friend Shared Function GetItem(key As Integer) As String
        Return HiddenKey.AsText(key)
    End Function
End Class

Friend NotInheritable Class ClsSt
    Friend Shared Function GetStr(key As Integer) As String
        Return HiddenKey.AsText(key)
    End Function
End Class

Friend NotInheritable Class StrBank
    Friend Shared Function GetStr(key As Integer) As String
        Return HiddenKey.AsText(key)
    End Function
End Class

Friend NotInheritable Class StrTable
    Friend Shared Function GetStr(key As Integer) As String
        Return HiddenKey.AsText(key)
    End Function
End Class

Partial Friend NotInheritable Class Language
    Friend Shared Function Text(key As Integer) As String
        Return HiddenKey.AsText(key)
    End Function
End Class

Friend NotInheritable Class Res
    Friend Shared Function GetString(key As Integer) As String
        Return HiddenKey.AsText(key)
    End Function
End Class

Friend NotInheritable Class K
    Friend Shared Function Read(key As Integer) As String
        Return HiddenKey.AsText(key)
    End Function
End Class

Friend NotInheritable Class tools2
    Friend Shared Function decryp(key As Integer) As String
        Return HiddenKey.AsText(key)
    End Function
End Class

Friend NotInheritable Class Rah
    Friend Shared Function rah(key As Integer) As String
        Return HiddenKey.AsText(key)
    End Function
End Class

Friend NotInheritable Class Trns
    Friend Shared Function Tran(key As Integer) As String
        Return HiddenKey.AsText(key)
    End Function
End Class

Friend NotInheritable Class GetResString
    Friend Shared Function GetResStr(key As Integer) As String
        Return HiddenKey.AsText(key)
    End Function
End Class

Friend NotInheritable Class MyReader
    Friend Shared Function Getreq(key As Integer) As String
        Return HiddenKey.AsText(key)
    End Function
End Class

' The protection runtime's start-up call that the generated DataSet constructors make; nothing to start here.
Namespace Global.te1eMWphrrgjbLnvVj
    Friend NotInheritable Class tKa0jEd70rv896NxXY
        Friend Shared Sub k3cC4ghzLMlOC()
        End Sub
    End Class
End Namespace
