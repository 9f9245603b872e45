Option Strict Off
Option Explicit On

Namespace ZenmeRixDataSetTableAdapters
    
    Partial Public Class CustomersTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal BranchID As Global.System.Nullable(Of Integer), ByVal UserID As Global.System.Nullable(Of Integer), ByVal AmelNo As String, ByVal AmelNamA As String, ByVal AmelNamE As String, ByVal Nation As String, ByVal NationalID As Global.System.Nullable(Of Integer), ByVal IDCopy As Global.System.Nullable(Of Integer), ByVal IqamaNo As String, ByVal AmelTyp As String, ByVal IDTyp As String, ByVal Dat As Global.System.Nullable(Of Date), ByVal DatTX As String, ByVal Masdrha As String, ByVal Job As String, ByVal WorkTel As String, ByVal HomTel As String, ByVal Mobil As String, ByVal FaxNo As String, ByVal AdresA As String, ByVal AdresE As String, ByVal Box As String, ByVal Pbox As String, ByVal CountryID As Global.System.Nullable(Of Integer), ByVal CityID As Global.System.Nullable(Of Integer), ByVal Emil As String, ByVal URL As String, ByVal Nots As String, ByVal KafilNamA As String, ByVal KafilNamE As String, ByVal KafilNationalID As Global.System.Nullable(Of Integer), ByVal KafilNo As String, ByVal KafilDat As Global.System.Nullable(Of Date), ByVal KafilDatTx As String, ByVal KafilMasdr As String, ByVal KafilAdresA As String, ByVal KafilAdresE As String, ByVal KafilCountryID As Global.System.Nullable(Of Integer), ByVal KafilCityID As Global.System.Nullable(Of Integer), ByVal KafilBox As String, ByVal KafilPbox As String, ByVal KafilTel As String, ByVal KafilTel2 As String, ByVal KafilMobil As String, ByVal KafilFax As String, ByVal BankNam As String, ByVal BankAccNo As String, ByVal PayWay As String, ByVal Comision As Global.System.Nullable(Of Decimal), ByVal Dat_Now As Global.System.Nullable(Of Date)) As Integer
            If (BranchID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(BranchID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (UserID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(UserID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (AmelNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(AmelNo,String)
            End If
            If (AmelNamA Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(AmelNamA,String)
            End If
            If (AmelNamE Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(AmelNamE,String)
            End If
            If (Nation Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Nation,String)
            End If
            If (NationalID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(NationalID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (IDCopy.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(IDCopy.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (IqamaNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(IqamaNo,String)
            End If
            If (AmelTyp Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(AmelTyp,String)
            End If
            If (IDTyp Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(IDTyp,String)
            End If
            If (Dat.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(Dat.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (DatTX Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(DatTX,String)
            End If
            If (Masdrha Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(Masdrha,String)
            End If
            If (Job Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(Job,String)
            End If
            If (WorkTel Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(WorkTel,String)
            End If
            If (HomTel Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(HomTel,String)
            End If
            If (Mobil Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(Mobil,String)
            End If
            If (FaxNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(FaxNo,String)
            End If
            If (AdresA Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(AdresA,String)
            End If
            If (AdresE Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(AdresE,String)
            End If
            If (Box Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(Box,String)
            End If
            If (Pbox Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(Pbox,String)
            End If
            If (CountryID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(CountryID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (CityID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(CityID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (Emil Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(Emil,String)
            End If
            If (URL Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(URL,String)
            End If
            If (Nots Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(Nots,String)
            End If
            If (KafilNamA Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(KafilNamA,String)
            End If
            If (KafilNamE Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(KafilNamE,String)
            End If
            If (KafilNationalID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(KafilNationalID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (KafilNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(KafilNo,String)
            End If
            If (KafilDat.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(KafilDat.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (KafilDatTx Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(KafilDatTx,String)
            End If
            If (KafilMasdr Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(KafilMasdr,String)
            End If
            If (KafilAdresA Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(KafilAdresA,String)
            End If
            If (KafilAdresE Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(KafilAdresE,String)
            End If
            If (KafilCountryID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(KafilCountryID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (KafilCityID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(KafilCityID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (KafilBox Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(KafilBox,String)
            End If
            If (KafilPbox Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(KafilPbox,String)
            End If
            If (KafilTel Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(KafilTel,String)
            End If
            If (KafilTel2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(KafilTel2,String)
            End If
            If (KafilMobil Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(KafilMobil,String)
            End If
            If (KafilFax Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(KafilFax,String)
            End If
            If (BankNam Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(BankNam,String)
            End If
            If (BankAccNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(BankAccNo,String)
            End If
            If (PayWay Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(PayWay,String)
            End If
            If (Comision.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(Comision.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (Dat_Now.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(Dat_Now.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
