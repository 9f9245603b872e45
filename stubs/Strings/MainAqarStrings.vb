' Stand-in for the hidden texts MainAqar names but no file holds: the message table gMs(MsgTitl…)
' and the constants (_OPR, _inf, _Mail, …) that hold its ini sections, keys and file-name parts.
' Like the decode stand-in it decodes nothing: each name's text is the name itself, so the names stay
' distinct and no plain text is put in their place.

Friend Module MainAqarStrings
    Friend Function gMs(key As String) As String
        Return key
    End Function

    Friend Const MsgTitlSend As String = "MsgTitlSend"
    Friend Const MsgTitlokl As String = "MsgTitlokl"
    Friend Const MsgTitlFkr As String = "MsgTitlFkr"
    Friend Const MsgTitlNotoc As String = "MsgTitlNotoc"
    Friend Const MsgTitlAkd As String = "MsgTitlAkd"
    Friend Const MsgTitlSdmRpr As String = "MsgTitlSdmRpr"
    Friend Const MsgTitlSdmInv As String = "MsgTitlSdmInv"

    Friend Const _ACTIV As String = "_ACTIV"
    Friend Const _AQRBK As String = "_AQRBK"
    Friend Const _ASK As String = "_ASK"
    Friend Const _BBSDA As String = "_BBSDA"
    Friend Const _BIN As String = "_BIN"
    Friend Const _BkPth As String = "_BkPth"
    Friend Const _C21 As String = "_C21"
    Friend Const _D As String = "_D"
    Friend Const _DMO As String = "_DMO"
    Friend Const _EMl As String = "_EMl"
    Friend Const _EnCr As String = "_EnCr"
    Friend Const _I As String = "_I"
    Friend Const _ITM As String = "_ITM"
    Friend Const _ImL As String = "_ImL"
    Friend Const _LL As String = "_LL"
    Friend Const _Mail As String = "_Mail"
    Friend Const _OPR As String = "_OPR"
    Friend Const _PCN As String = "_PCN"
    Friend Const _PSF As String = "_PSF"
    Friend Const _bkp As String = "_bkp"
    Friend Const _cde As String = "_cde"
    Friend Const _cfg As String = "_cfg"
    Friend Const _dcl As String = "_dcl"
    Friend Const _inf As String = "_inf"
    Friend Const _invit As String = "_invit"
    Friend Const _lAq As String = "_lAq"
    Friend Const _reprt As String = "_reprt"
End Module
