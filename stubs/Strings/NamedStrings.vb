' Stand-in for the string-protection runtime's named string tables: the hidden texts that the
' program's files read by name (string-table members, enum-keyed texts and constants with plain or
' obfuscated names) but no file holds. Like MainAqarStrings.vb it decodes nothing: each name's text
' is the name itself, so the names stay distinct and no plain text is put in their place.

' Warsh: captions, SQL pieces and the column name of the unit form (Warsh.PrintPricesAndContract).
Friend NotInheritable Class Rnt
    Friend Const AddAqar As String = "AddAqar"
    Friend Const AddAqara As String = "AddAqara"
    Friend Const AddAqarmo As String = "AddAqarmo"
    Friend Const Aqar_Men As String = "Aqar_Men"
    Friend Const Aqar_Msha As String = "Aqar_Msha"
    Friend Const Aqar_Wehda As String = "Aqar_Wehda"
    Friend Const Col_Id As String = "Col_Id"
    Friend Const Del As String = "Del"
    Friend Const InsLogSql As String = "InsLogSql"
    Friend Const IstylmAqar As String = "IstylmAqar"
    Friend Const IstylmAqarms As String = "IstylmAqarms"
    Friend Const IstylmAqaruni As String = "IstylmAqaruni"
    Friend Const Mno_Men As String = "Mno_Men"
    Friend Const Mno_Men_ms As String = "Mno_Men_ms"
    Friend Const Mno_wehda_Men As String = "Mno_wehda_Men"
    Friend Const MovGLAqar As String = "MovGLAqar"
    Friend Const MovagrH As String = "MovagrH"
    Friend Const Msht_Men As String = "Msht_Men"
    Friend Const Msht_Men_uni As String = "Msht_Men_uni"
    Friend Const Mstlm_Men As String = "Mstlm_Men"
    Friend Const T_0 As String = "T_0"
    Friend Const T_AqarMalik As String = "T_AqarMalik"
    Friend Const T_AqarMalikEnd As String = "T_AqarMalikEnd"
    Friend Const T_BlankSpace As String = "T_BlankSpace"
    Friend Const T_FltrEnd As String = "T_FltrEnd"
    Friend Const T_LogDate As String = "T_LogDate"
    Friend Const T_LogEnd As String = "T_LogEnd"
    Friend Const T_LogTxt As String = "T_LogTxt"
    Friend Const T_LogTxt2 As String = "T_LogTxt2"
    Friend Const [True] As String = "True"
End Class

' Warsh: the form's rights tokens and its print-count key (Warsh.LoadAndNew).
Namespace MyPrmsn13150
    Friend NotInheritable Class MyPrmsn
        Friend Const AddMod As String = "AddMod"
        Friend Const AddNew As String = "AddNew"
        Friend Const EdtMod As String = "EdtMod"
        Friend Const DelMod As String = "DelMod"
        Friend Const FindMod As String = "FindMod"
        Friend Const PrntMod As String = "PrntMod"
    End Class
End Namespace

Namespace My_Sql_Connic13660
    Friend NotInheritable Class My_Sql
        Friend Const Warshe As String = "Warshe"
    End Class
End Namespace

' Mrakez: the owner picker's query, table name and title (Mrakez.EditAndExit).
Friend NotInheritable Class LangObj
    Friend Const E001 As String = "E001"
    Friend Const E002 As String = "E002"
    Friend Const E004 As String = "E004"
End Class

' Mrakez: texts keyed by enum members (Mrakez.ButtonsAndChecks). EOnum gives the member's name, or the two names
' joined, as the rights token of a form's button.
Partial Friend NotInheritable Class Language
    Friend Shared Function EOnum(member As [Enum]) As String
        Return member.ToString()
    End Function
    Friend Shared Function EOnum(form As [Enum], button As [Enum]) As String
        Return form.ToString() & button.ToString()
    End Function
End Class

Friend Enum EFormsNme
    Mrakez
End Enum

Friend Enum EBtnsNme
    Close
    AddNew
    Modify
    Delete
    Search
    Print
End Enum

Friend Enum EStados
    Mrakez
    Cities2
    CountriesAll
End Enum

Friend Enum ESwtchTxt
    Sav
    XT
    NewList
End Enum

Friend Enum EImgFil
    jpg
    Png
End Enum

Friend Enum EHeaderText
    EawdEgr
    PrYab
End Enum

Friend Enum EHeaderSlct
    MaxNum
    Mrakez
End Enum

Friend Enum EHaderSlct
    WhereSakn
End Enum

Friend Enum ETable
    Mrakez
End Enum

Friend Enum EAqarStts
    Mtstj
End Enum

' Estrha: the table the next number is read from (Estrha.NavigatorAndNew).
Friend NotInheritable Class LFImexpFrm
    Friend Const TarasTxt As String = "TarasTxt"
End Class

' Mard: the column the found record is looked up by (Mard.SaveFindDelete).
Friend NotInheritable Class SaCN
    Friend Const IntlisenseWord As String = "IntlisenseWord"
End Class

' SandK: messages and captions (SandK.DeletePrintAndPicker).
Friend NotInheritable Class FrmLang
    Friend NotInheritable Class _LangStr
        Friend Const _Amr As String = "_Amr"
        Friend Const _BkelNam As String = "_BkelNam"
        Friend Const _Bmblg As String = "_Bmblg"
        Friend Const _CustmName As String = "_CustmName"
        Friend Const _CustmsNam As String = "_CustmsNam"
        Friend Const _CustmsNam1 As String = "_CustmsNam1"
        Friend Const _CustmsNam8 As String = "_CustmsNam8"
        Friend Const _DelSandk As String = "_DelSandk"
        Friend Const _DispAll As String = "_DispAll"
        Friend Const _DosArabic As String = "_DosArabic"
        Friend Const _Fatra As String = "_Fatra"
        Friend Const _Filepdf As String = "_Filepdf"
        Friend Const _FirstR2VNum As String = "_FirstR2VNum"
        Friend Const _Ganzs As String = "_Ganzs"
        Friend Const _Grff As String = "_Grff"
        Friend Const _IsNumCorrect As String = "_IsNumCorrect"
        Friend Const _KymaTbY As String = "_KymaTbY"
        Friend Const _LastR2VNum As String = "_LastR2VNum"
        Friend Const _MNty As String = "_MNty"
        Friend Const _MaBank As String = "_MaBank"
        Friend Const _Mrmz As String = "_Mrmz"
        Friend Const _Mydanzrktsk As String = "_Mydanzrktsk"
        Friend Const _Nam As String = "_Nam"
        Friend Const _QBros As String = "_QBros"
        Friend Const _SandFaturNo As String = "_SandFaturNo"
        Friend Const _SandNo As String = "_SandNo"
        Friend Const _SavSucc As String = "_SavSucc"
        Friend Const _Shek As String = "_Shek"
        Friend Const _Shkk As String = "_Shkk"
        Friend Const _VatSheq As String = "_VatSheq"
        Friend Const _VatSheqDat As String = "_VatSheqDat"
        Friend Const _VatTx As String = "_VatTx"
        Friend Const _Villges As String = "_Villges"
        Friend Const _WrongNumMsgSNo As String = "_WrongNumMsgSNo"
        Friend Const _Wrshk As String = "_Wrshk"
        Friend Const _YstlmGar As String = "_YstlmGar"
    End Class
End Class

' SandK: table, column and ini names (SandK.DeletePrintAndPicker).
Friend NotInheritable Class DBTbl
    Friend NotInheritable Class _DBTbl
        Friend Const Settings_Acc As String = "Settings_Acc"
        Friend Const Settings_Acc_Use As String = "Settings_Acc_Use"
        Friend Const Settings_Acc_UsrNam As String = "Settings_Acc_UsrNam"
        Friend Const Settings_LogEvent As String = "Settings_LogEvent"
        Friend Const Settings_LogEvent_Date As String = "Settings_LogEvent_Date"
        Friend Const Settings_LogEvent_Doing As String = "Settings_LogEvent_Doing"
        Friend Const Settings_LogEvent_ID As String = "Settings_LogEvent_ID"
        Friend Const Settings_LogEvent_IDNam As String = "Settings_LogEvent_IDNam"
        Friend Const Settings_LogEvent_Moun As String = "Settings_LogEvent_Moun"
        Friend Const Settings_LogEvent_Name As String = "Settings_LogEvent_Name"
        Friend Const Settings_LogEvent_SandDate As String = "Settings_LogEvent_SandDate"
        Friend Const Settings_LogEvent_SandInfo As String = "Settings_LogEvent_SandInfo"
        Friend Const Settings_LogEvent_SandNo As String = "Settings_LogEvent_SandNo"
        Friend Const Settings_LogEvent_Tip As String = "Settings_LogEvent_Tip"
        Friend Const Settings_LogEvent_User As String = "Settings_LogEvent_User"
        Friend Const Settings_SandNam As String = "Settings_SandNam"
        Friend Const Settings_Sandk As String = "Settings_Sandk"
        Friend Const Settings_Sandk_ID As String = "Settings_Sandk_ID"
        Friend Const Settings_Sandk_repeat As String = "Settings_Sandk_repeat"
    End Class
End Class

' MnThsel: report SQL and captions (MnThsel.Startup).
Friend NotInheritable Class ReportQuery
    Friend Const Aml132 As String = "Aml132"
    Friend Const AndaaData As String = "AndaaData"
    Friend Const Aq311 As String = "Aq311"
    Friend Const Aq312 As String = "Aq312"
    Friend Const DateAndTimeCodeEt As String = "DateAndTimeCodeEt"
    Friend Const DateAndTimeCodeSt As String = "DateAndTimeCodeSt"
    Friend Const DofatC11 As String = "DofatC11"
    Friend Const DofatTecket As String = "DofatTecket"
    Friend Const DofatTecketEt As String = "DofatTecketEt"
    Friend Const DofatTecketSt As String = "DofatTecketSt"
    Friend Const Dtdt As String = "Dtdt"
    Friend Const Mal213 As String = "Mal213"
    Friend Const fZr As String = "fZr"
    Friend Const fZrQur As String = "fZrQur"
End Class

' MnAccont: the receipts report title (MnAccont).
Friend NotInheritable Class Crpmsg
    Friend Const r0338 As String = "r0338"
End Class

' Mard: the keyed message table and the captions, filters and browse texts (Mard.NewAndEdit, Mard.SaveFindDelete, Mard.RowCount).
Friend Module MardStrings
    Friend Function LangAuto(key As String) As String
        Return key
    End Function

    Friend Const Txt130172 As String = "Txt130172"
    Friend Const Txt132728 As String = "Txt132728"
    Friend Const Txt132750 As String = "Txt132750"
    Friend Const Txt132770 As String = "Txt132770"
    Friend Const Txt134290 As String = "Txt134290"
    Friend Const Txt134414 As String = "Txt134414"
    Friend Const Txt154432 As String = "Txt154432"
    Friend Const Txt179192 As String = "Txt179192"
    Friend Const Txt179218 As String = "Txt179218"
    Friend Const Txt183182 As String = "Txt183182"
    Friend Const Txt183522 As String = "Txt183522"
    Friend Const Txt184006 As String = "Txt184006"
    Friend Const Txt249004 As String = "Txt249004"
    Friend Const Txt249238 As String = "Txt249238"
    Friend Const Txt249258 As String = "Txt249258"
End Module

' Mathra: captions, messages and the picker's table name and title (Mathra.Save).
Friend Module MathraStrings
    Friend Const AqarNamtxt As String = "AqarNamtxt"
    Friend Const AqarNoComp As String = "AqarNoComp"
    Friend Const AqarNotxt As String = "AqarNotxt"
    Friend Const FindAqarT As String = "FindAqarT"
    Friend Const GetTasmeaAr As String = "GetTasmeaAr"
    Friend Const KhrabaRdbFalse As String = "KhrabaRdbFalse"
    Friend Const KhrabaRdbTrue As String = "KhrabaRdbTrue"
    Friend Const MalktxtN0 As String = "MalktxtN0"
End Module

' Mostodat: load and number SQL, print-count keys, rights tokens, filters and captions (Mostodat).
Friend Module MostodatStrings
    Friend Const AddedNewTbs As String = "AddedNewTbs"
    Friend Const ExtFrma As String = "ExtFrma"
    Friend Const FilFsX As String = "FilFsX"
    Friend Const FndRJA As String = "FndRJA"
    Friend Const MohtawatTxt As String = "MohtawatTxt"
    Friend Const Oqod As String = "Oqod"
    Friend Const ST27 As String = "ST27"
    Friend Const ST28 As String = "ST28"
    Friend Const ST29 As String = "ST29"
    Friend Const ST30 As String = "ST30"
    Friend Const ST31 As String = "ST31"
    Friend Const ST50 As String = "ST50"
    Friend Const TypAqar As String = "TypAqar"
    Friend Const chackW28 As String = "chackW28"
    Friend Const chackW29 As String = "chackW29"
    Friend Const sldwy As String = "sldwy"
    Friend Const tawly As String = "tawly"
    Friend Const thFilter As String = "thFilter"
    Friend Const thiaql17 As String = "thiaql17"
    Friend Const thmgof As String = "thmgof"
    Friend Const valAND As String = "valAND"
End Module

' MnAccont: report SQL pieces, titles, messages, report files and sections, rights tokens (MnAccont).
Friend Module MnAccontStrings
    Friend Const Qut As String = "Qut"
    Friend Const SndF As String = "SndF"
    Friend Const SndR As String = "SndR"
    Friend Const _CrdDat As String = "_CrdDat"
    Friend Const _DatCond As String = "_DatCond"
    Friend Const _DatToErr As String = "_DatToErr"
    Friend Const _DatToErr2 As String = "_DatToErr2"
    Friend Const _DatToyr As String = "_DatToyr"
    Friend Const _KabdQry As String = "_KabdQry"
    Friend Const _SandSTitl As String = "_SandSTitl"
    Friend Const _SarfQry As String = "_SarfQry"
    Friend Const _ZeroPrv As String = "_ZeroPrv"
    Friend Const _ZerofrstrL As String = "_ZerofrstrL"
    Friend Const _ZerofrstrL2 As String = "_ZerofrstrL2"
    Friend Const airway As String = "airway"
    Friend Const halrat As String = "halrat"
    Friend Const halrat2 As String = "halrat2"
    Friend Const noqut As String = "noqut"
    Friend Const qyfrm As String = "qyfrm"
    Friend Const r0005 As String = "r0005"
    Friend Const r0006 As String = "r0006"
    Friend Const r0007 As String = "r0007"
    Friend Const r0008 As String = "r0008"
    Friend Const r0033 As String = "r0033"
    Friend Const repHrkt As String = "repHrkt"
    Friend Const repSandKabd As String = "repSandKabd"
    Friend Const repSandSarf As String = "repSandSarf"
    Friend Const repSnd As String = "repSnd"
    Friend Const rptDir As String = "rptDir"
    Friend Const sdatOrd As String = "sdatOrd"
    Friend Const sdatb As String = "sdatb"
    Friend Const trcSND_dinidb2v As String = "trcSND_dinidb2v"
    Friend Const trcSND_dinidb3v As String = "trcSND_dinidb3v"
    Friend Const trcSND_dinidb4v As String = "trcSND_dinidb4v"
    Friend Const trcSND_hrkt As String = "trcSND_hrkt"
    Friend Const trcSND_kabd As String = "trcSND_kabd"
    Friend Const trcSND_nxtsndpay As String = "trcSND_nxtsndpay"
    Friend Const trcSND_sarf As String = "trcSND_sarf"
    Friend Const trcSND_sndepay As String = "trcSND_sndepay"
    Friend Const xcrdks As String = "xcrdks"
    Friend Const xcrdkt As String = "xcrdkt"
End Module

' DofatTahsel: column names, sort expressions, ini sections and keys, SQL pieces, report names and
' messages of the receipt print, the SMS and the e-mail (DofatTahsel.LoadAndSending, DofatTahsel.Sending).
Friend Module DofatTahselStrings
    Friend Const BillTyp As String = "BillTyp"
    Friend Const EmlTit As String = "EmlTit"
    Friend Const KabNo As String = "KabNo"
    Friend Const Kababd As String = "Kababd"
    Friend Const MailSetg As String = "MailSetg"
    Friend Const PropSect As String = "PropSect"
    Friend Const RegNo As String = "RegNo"
    Friend Const RegSms As String = "RegSms"
    Friend Const Ri3I As String = "Ri3I"
    Friend Const Sels As String = "Sels"
    Friend Const Wname As String = "Wname"
    Friend Const account As String = "account"
    Friend Const erem As String = "erem"
    Friend Const W21 As String = "W21"
    Friend Const W30 As String = "W30"
    Friend Const W31 As String = "W31"
    Friend Const W32 As String = "W32"
    Friend Const W33 As String = "W33"
    Friend Const W34 As String = "W34"
    Friend Const W36 As String = "W36"
    Friend Const W37 As String = "W37"
    Friend Const W38 As String = "W38"
    Friend Const W39 As String = "W39"
    Friend Const W40 As String = "W40"
    Friend Const W41 As String = "W41"
    Friend Const W42 As String = "W42"
    Friend Const W43 As String = "W43"
    Friend Const W44 As String = "W44"
    Friend Const W45 As String = "W45"
    Friend Const W46 As String = "W46"
    Friend Const W47 As String = "W47"
    Friend Const W48 As String = "W48"
    Friend Const W49 As String = "W49"
    Friend Const W50 As String = "W50"
    Friend Const W60 As String = "W60"
    Friend Const W61 As String = "W61"
    Friend Const W62 As String = "W62"
    Friend Const W63 As String = "W63"
    Friend Const W64 As String = "W64"
    Friend Const W65 As String = "W65"
    Friend Const W66 As String = "W66"
    Friend Const W67 As String = "W67"
    Friend Const W68 As String = "W68"
    Friend Const W69 As String = "W69"
    Friend Const W70 As String = "W70"
    Friend Const W71 As String = "W71"
    Friend Const W72 As String = "W72"
    Friend Const W73 As String = "W73"
    Friend Const W92 As String = "W92"
    Friend Const W93 As String = "W93"
    Friend Const W94 As String = "W94"
    Friend Const W95 As String = "W95"
    Friend Const W96 As String = "W96"
    Friend Const W97 As String = "W97"
    Friend Const W99 As String = "W99"
    Friend Const W152 As String = "W152"
    Friend Const W153 As String = "W153"
    Friend Const W154 As String = "W154"
    Friend Const W155 As String = "W155"
    Friend Const W156 As String = "W156"
    Friend Const W157 As String = "W157"
End Module

' Motakhrat: the save, delete, find and print SQL pieces and report names (Motakhrat.DeleteFindPrint).
Friend Module MotakhratStrings
    Friend Const AqarNoFild As String = "AqarNoFild"
    Friend Const BogrFild As String = "BogrFild"
    Friend Const BogrFld As String = "BogrFld"
    Friend Const ChckCMBO As String = "ChckCMBO"
    Friend Const DaliloStr As String = "DaliloStr"
    Friend Const DeltColFld As String = "DeltColFld"
    Friend Const DeltDatFld As String = "DeltDatFld"
    Friend Const DeltHstryFld As String = "DeltHstryFld"
    Friend Const DeltSndStr As String = "DeltSndStr"
    Friend Const FndDs4Fild As String = "FndDs4Fild"
    Friend Const FndFltrStr As String = "FndFltrStr"
    Friend Const FndSelStr As String = "FndSelStr"
    Friend Const GetFildVluStr As String = "GetFildVluStr"
    Friend Const GetWhereStr As String = "GetWhereStr"
    Friend Const HstryFild As String = "HstryFild"
    Friend Const IdStrt As String = "IdStrt"
    Friend Const MtklmBIDStr As String = "MtklmBIDStr"
    Friend Const NaqdyHdrStr As String = "NaqdyHdrStr"
    Friend Const RprtMotakhratNam As String = "RprtMotakhratNam"
    Friend Const RprtMotakhratTitl As String = "RprtMotakhratTitl"
    Friend Const SelDatDalWth As String = "SelDatDalWth"
    Friend Const TblCol6Val As String = "TblCol6Val"
    Friend Const TblColUpdt As String = "TblColUpdt"
    Friend Const TblEndFld As String = "TblEndFld"
    Friend Const TblValMid As String = "TblValMid"
    Friend Const TitlSndStr As String = "TitlSndStr"
    Friend Const UpdtAmelFld As String = "UpdtAmelFld"
    Friend Const UpdtAqarFld As String = "UpdtAqarFld"
    Friend Const UpdtAqarMultiFld As String = "UpdtAqarMultiFld"
    Friend Const UpdtAqarNamFld As String = "UpdtAqarNamFld"
    Friend Const UpdtAqarNoFld As String = "UpdtAqarNoFld"
    Friend Const UpdtBankFld As String = "UpdtBankFld"
    Friend Const UpdtDatSandFld As String = "UpdtDatSandFld"
    Friend Const UpdtDatSandTxFld As String = "UpdtDatSandTxFld"
    Friend Const UpdtFldHdr As String = "UpdtFldHdr"
    Friend Const UpdtMalkFld As String = "UpdtMalkFld"
    Friend Const UpdtMoqablFld As String = "UpdtMoqablFld"
    Friend Const UpdtMountFld As String = "UpdtMountFld"
    Friend Const UpdtSheqDatFld As String = "UpdtSheqDatFld"
    Friend Const UpdtSheqDatTxFld As String = "UpdtSheqDatTxFld"
    Friend Const UpdtSheqNoFld As String = "UpdtSheqNoFld"
    Friend Const UpdtTypFld As String = "UpdtTypFld"
    Friend Const UpdtUsrFld As String = "UpdtUsrFld"
    Friend Const UpdtWhereFld As String = "UpdtWhereFld"
    Friend Const WthAnd As String = "WthAnd"
End Module

' SandK's hidden permission keys: Fun_Enable tests SettForm.SignAqar.Contains(key.Text); each key's text is its own name.
Friend Module SandKPermissionKeys
    Friend ReadOnly N_Sand As New HiddenText("N_Sand")
    Friend ReadOnly updateSand As New HiddenText("updateSand")
    Friend ReadOnly DeleteSand As New HiddenText("DeleteSand")
    Friend ReadOnly Find_Sand As New HiddenText("Find_Sand")
    Friend ReadOnly PrintSand As New HiddenText("PrintSand")
End Module

Friend NotInheritable Class HiddenText
    Friend ReadOnly Text As String
    Friend Sub New(text As String)
        Me.Text = text
    End Sub
End Class

' DofatTahsel.Sending: the receipt's hidden treasury-number text.
Friend Module DofatTahselTreasury
    Friend Const KhznaNo As String = "KhznaNo"
End Module

' Mydany.Browse: the two hidden halves of the owner/tenant browse query.
Friend Module MydanyBrowseStrings
    Friend ReadOnly RamariaSheet As New HiddenText("RamariaSheet")
End Module

Friend NotInheritable Class RClass
    Friend Const BtnName As String = "BtnName"
End Class
