Partial Public Class Import_Exl
    Inherits UserControl

    Private ReadOnly mySqlConnect As ClssQyery
    Dim ReturnVal As String
    Dim FilterTxt As String
    Dim SourcelTxt As String
    Dim FromDG As String
    Dim EelName As String
    Dim DelKey As String
    Private Sub ButAdd_Click(sender As Object, e As EventArgs) Handles ButAdd.Click
        Try
            If TablDBCb.Text = "" Or ExelCb.Text = "" Then
                FrmMssgBox("mrg", False, False, ICO_Form_Error, Color.Blue)
            Else
                Dim D1 As Integer = DGVDBIndx().Find("ITNM2", TablDBCb.Text)
                If D1 >= 0 Then
                    Beep()
                Else
                    DGVDBIndx.AddNew()
                    RelationDGV("ITNM1", DGVDBIndx.Position).Value = FromDG
                    RelationDGV("SoursNM", DGVDBIndx.Position).Value = SourcelTxt
                    RelationDGV("ITNM2", DGVDBIndx.Position).Value = TablDBCb.Text
                    RelationDGV("ITNM3", DGVDBIndx.Position).Value = ExelCb.Text
                    DGVDBIndx.EndEdit()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub StartInstr()
        Try
            ReturnVal = ""
            Dim RowEfect As Integer = 0
            Dim SqlInstr As String = ""
            Dim rowData As Integer = 0
            Dim FilterSt As String = ""
            Dim IndexFilt As Integer
            Dim AnyRowFind As Integer = mySqlConnect.IntFn("select count(" & DelKey & ") from " & EelName & " where UserID=" & UserID, False)
            For X = 0 To ExlDGV.RowCount - 1
                Dim ReplaceStr As String = ""
                Dim ReplaceStrM As String = ""
                Dim ReplaceStrFiter As String = ""
                If ExlDGV.Item("slctexel", X).Value = True Then
                    For i As Integer = 0 To RelationDGV.RowCount - 1
                        Dim SelectColType As String = RelationDGV.Item("ITNM1", i).Value.ToString
                        Select Case SelectColType
                            Case "Text"
                                ReplaceStr = ReplaceStr & RelationDGV.Item("SoursNM", i).Value.ToString & ","
                                ReplaceStrM = RelationDGV.Item("ITNM3", i).Value.ToString
                                ReplaceStrFiter = ReplaceStrFiter & "'" & ExlDGV(ReplaceStrM, X).Value.ToString.Replace("'", "''") & "',"
                            Case "Number"
                                ReplaceStr = ReplaceStr & RelationDGV.Item("SoursNM", i).Value.ToString & ","
                                ReplaceStrM = RelationDGV.Item("ITNM3", i).Value.ToString
                                ReplaceStrFiter = ReplaceStrFiter & ValNum(ExlDGV(ReplaceStrM, X).Value.ToString, 0) & ","
                            Case "Date"
                                ReplaceStr = ReplaceStr & RelationDGV.Item("SoursNM", i).Value.ToString & ","
                                ReplaceStr = ReplaceStr & RelationDGV.Item("SoursNM", i).Value.ToString & "_Hour" & ","
                                ReplaceStrM = RelationDGV.Item("ITNM3", i).Value.ToString
                                ReplaceStrFiter = ReplaceStrFiter & DateSql(ExlDGV(ReplaceStrM, X).Value.ToString, "yyyy-MM-dd") & ","
                                ReplaceStrFiter = ReplaceStrFiter & "'" & Mid(ExlDGV(ReplaceStrM, X).Value.ToString, 1, 10).Replace("'", "''") & "',"
                        End Select
                        Dim STMPhoto As String = RelationDGV.Item("SoursNM", i).Value.ToString
                        If STMPhoto.EndsWith("Photo") And STMPhoto <> "imgPath" Then
                            FilterSt = ExlDGV(ReplaceStrM, X).Value.ToString
                        End If
                        If STMPhoto = "DateRegister" Then
                            IndexFilt = CInt(ExlDGV(ReplaceStrM, X).Value.ToString)
                        End If
                    Next
                    AnyRowFind += 1
                    Select Case FilterTxt
                        Case "idTxFeildPersnt", "idTxFeildPersntShiow"
                            SqlInstr = "insert into  " & EelName & "(" & DelKey & "," & ReplaceStr & ") values (" & AnyRowFind & "," & ReplaceStrFiter & ValNum(UserID, 0) & "," & ValNum(BranchID, 0) & ")"
                            ReturnVal = mySqlConnect.RunDml(SqlInstr, False)
                            If ReturnVal = "Complet" Then
                                RowEfect += 1
                            End If
                        Case "Duplex", "Unit", "Apartment", "Villa", "Land", "Shop", "Building", "Office"
                            SqlInstr = "insert into  " & EelName & "(" & DelKey & "," & ReplaceStr & ") values (" & AnyRowFind & "," & ReplaceStrFiter & ValNum(MalkIDTx.Text, 0) & "," & ValNum(UserID, 0) & "," & ValNum(BranchID, 0) & ")"
                            ReturnVal = mySqlConnect.RunDml(SqlInstr, False)
                            If ReturnVal = "Complet" Then
                                RowEfect += 1
                                rowData = mySqlConnect.IntFn("select ID from " & EelName & " where UserID=" & UserID & " and RowNo=" & AnyRowFind, False)
                                SqlInstr = "insert into ImportPhoto values (" & ValNum(rowData, 0) & "," & ValNum(MalkIDTx.Text, 0) & "," & ValNum(UserID, 0) & "," & ValNum(BranchID, 0) & "," & ValNum(IndexFilt, 0) & "," & ValNum(AnyRowFind, 0) & ",'" & FilterSt.Replace("'", "''") & "','" & EelName & "')"
                                ReturnVal = mySqlConnect.RunDml(SqlInstr, False)
                                If ReturnVal = "Complet" Then
                                    RowEfect += 1
                                End If
                            End If
                    End Select
                End If
            Next
            If RowEfect > 0 Then ReturnVal = "Compged:" & RowEfect & "  Tbl=" & FilterTxt
        Catch ex As Exception
            ReturnVal = ex.Message
        End Try
    End Sub

End Class
