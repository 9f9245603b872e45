Option Strict Off
Option Explicit On

Partial Public Class ZenmeRixDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AmaerDataTable
        Inherits Global.System.Data.TypedTableBase(Of AmaerRow)
        
        Private column01 As Global.System.Data.DataColumn
        
        Private column02 As Global.System.Data.DataColumn
        
        Private column03 As Global.System.Data.DataColumn
        
        Private column04 As Global.System.Data.DataColumn
        
        Private column05 As Global.System.Data.DataColumn
        
        Private column06 As Global.System.Data.DataColumn
        
        Private column07 As Global.System.Data.DataColumn
        
        Private column08 As Global.System.Data.DataColumn
        
        Private column09 As Global.System.Data.DataColumn
        
        Private column10 As Global.System.Data.DataColumn
        
        Private column11 As Global.System.Data.DataColumn
        
        Private column12 As Global.System.Data.DataColumn
        
        Private column13 As Global.System.Data.DataColumn
        
        Private column14 As Global.System.Data.DataColumn
        
        Private column15 As Global.System.Data.DataColumn
        
        Private column16 As Global.System.Data.DataColumn
        
        Private column17 As Global.System.Data.DataColumn
        
        Private column18 As Global.System.Data.DataColumn
        
        Private column19 As Global.System.Data.DataColumn
        
        Private column20 As Global.System.Data.DataColumn
        
        Private column21 As Global.System.Data.DataColumn
        
        Private column22 As Global.System.Data.DataColumn
        
        Private column23 As Global.System.Data.DataColumn
        
        Private column24 As Global.System.Data.DataColumn
        
        Private column25 As Global.System.Data.DataColumn
        
        Private column26 As Global.System.Data.DataColumn
        
        Private column27 As Global.System.Data.DataColumn
        
        Private column28 As Global.System.Data.DataColumn
        
        Private column29 As Global.System.Data.DataColumn
        
        Private column30 As Global.System.Data.DataColumn
        
        Private column31 As Global.System.Data.DataColumn
        
        Private column32 As Global.System.Data.DataColumn
        
        Private column33 As Global.System.Data.DataColumn
        
        Private column34 As Global.System.Data.DataColumn
        
        Private column35 As Global.System.Data.DataColumn
        
        Private column36 As Global.System.Data.DataColumn
        
        Private column37 As Global.System.Data.DataColumn
        
        Private column38 As Global.System.Data.DataColumn
        
        Private column39 As Global.System.Data.DataColumn
        
        Private column40 As Global.System.Data.DataColumn
        
        Private column41 As Global.System.Data.DataColumn
        
        Private column42 As Global.System.Data.DataColumn
        
        Private column43 As Global.System.Data.DataColumn
        
        Private column44 As Global.System.Data.DataColumn
        
        Private column45 As Global.System.Data.DataColumn
        
        Private column46 As Global.System.Data.DataColumn
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.column01 = MyBase.Columns(EncryptedStrings.StringTable.Decrypt(4758))
            Me.column02 = MyBase.Columns(EncryptedStrings.StringTable.Decrypt(4742))
            Me.column03 = MyBase.Columns(EncryptedStrings.StringTable.Decrypt(4774))
            Me.column04 = MyBase.Columns(EncryptedStrings.StringTable.Decrypt(4794))
            Me.column05 = MyBase.Columns(EncryptedStrings.StringTable.Decrypt(7954))
            Me.column06 = MyBase.Columns(EncryptedStrings.StringTable.Decrypt(7970))
            Me.column07 = MyBase.Columns(EncryptedStrings.StringTable.Decrypt(7990))
            Me.column08 = MyBase.Columns(EncryptedStrings.StringTable.Decrypt(8010))
            Me.column09 = MyBase.Columns(EncryptedStrings.StringTable.Decrypt(8024))
            Me.column10 = MyBase.Columns(EncryptedStrings.StringTable.Decrypt(8034))
            Me.column11 = MyBase.Columns(EncryptedStrings.StringTable.Decrypt(8048))
            Me.column12 = MyBase.Columns(EncryptedStrings.StringTable.Decrypt(8068))
            Me.column13 = MyBase.Columns(EncryptedStrings.StringTable.Decrypt(8082))
            Me.column14 = MyBase.Columns(EncryptedStrings.StringTable.Decrypt(8100))
            Me.column15 = MyBase.Columns(EncryptedStrings.StringTable.Decrypt(8118))
            Me.column16 = MyBase.Columns(EncryptedStrings.StringTable.Decrypt(8138))
            Me.column17 = MyBase.Columns(EncryptedStrings.StringTable.Decrypt(8158))
            Me.column18 = MyBase.Columns(EncryptedStrings.StringTable.Decrypt(8176))
            Me.column19 = MyBase.Columns(EncryptedStrings.StringTable.Decrypt(8194))
            Me.column20 = MyBase.Columns(EncryptedStrings.StringTable.Decrypt(8210))
            Me.column21 = MyBase.Columns(EncryptedStrings.StringTable.Decrypt(8224))
            Me.column22 = MyBase.Columns(EncryptedStrings.StringTable.Decrypt(8236))
            Me.column23 = MyBase.Columns(EncryptedStrings.StringTable.Decrypt(8252))
            Me.column24 = MyBase.Columns(EncryptedStrings.StringTable.Decrypt(8268))
            Me.column25 = MyBase.Columns(EncryptedStrings.StringTable.Decrypt(8290))
            Me.column26 = MyBase.Columns(EncryptedStrings.StringTable.Decrypt(8306))
            Me.column27 = MyBase.Columns(EncryptedStrings.StringTable.Decrypt(8324))
            Me.column28 = MyBase.Columns(EncryptedStrings.StringTable.Decrypt(8350))
            Me.column29 = MyBase.Columns(EncryptedStrings.StringTable.Decrypt(8368))
            Me.column30 = MyBase.Columns(EncryptedStrings.StringTable.Decrypt(8392))
            Me.column31 = MyBase.Columns(EncryptedStrings.StringTable.Decrypt(8406))
            Me.column32 = MyBase.Columns(EncryptedStrings.StringTable.Decrypt(8422))
            Me.column33 = MyBase.Columns(EncryptedStrings.StringTable.Decrypt(8442))
            Me.column34 = MyBase.Columns(EncryptedStrings.StringTable.Decrypt(8472))
            Me.column35 = MyBase.Columns(EncryptedStrings.StringTable.Decrypt(8488))
            Me.column36 = MyBase.Columns(EncryptedStrings.StringTable.Decrypt(8514))
            Me.column37 = MyBase.Columns(EncryptedStrings.StringTable.Decrypt(8532))
            Me.column38 = MyBase.Columns(EncryptedStrings.StringTable.Decrypt(8560))
            Me.column39 = MyBase.Columns(EncryptedStrings.StringTable.Decrypt(8580))
            Me.column40 = MyBase.Columns(EncryptedStrings.StringTable.Decrypt(4858))
            Me.column41 = MyBase.Columns(EncryptedStrings.StringTable.Decrypt(8600))
            Me.column42 = MyBase.Columns(EncryptedStrings.StringTable.Decrypt(8616))
            Me.column43 = MyBase.Columns(EncryptedStrings.StringTable.Decrypt(8630))
            Me.column44 = MyBase.Columns(EncryptedStrings.StringTable.Decrypt(8646))
            Me.column45 = MyBase.Columns(EncryptedStrings.StringTable.Decrypt(8666))
            Me.column46 = MyBase.Columns(EncryptedStrings.StringTable.Decrypt(8682))
        End Sub
        
    End Class
    
End Class
