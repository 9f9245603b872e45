Partial Public Class Import_Exl
    Inherits UserControl

    ''' <summary>
    ''' Runs every count, insert and lookup that StartInstr sends to the database.
    ''' </summary>
    Private ReadOnly mySqlConnect As New ClssQyery
    ''' <summary>
    ''' Holds the result text of StartInstr for the caller to read after the wait form closes: a
    ''' summary, the last statement's reply or an exception message.
    ''' </summary>
    Dim ReturnVal As String
    ''' <summary>
    ''' Chooses which insert shape StartInstr builds; values outside its cases insert nothing.
    ''' </summary>
    Dim FilterTxt As String
    Dim sCategoriesTblColumns_db As String
    Dim FromDG As String
    Dim EelName As String
    Dim DelKey As String
    ''' <summary>
    ''' Adds one mapping row that links a database column (ITNM2) to an Excel column (ITNM3), tagged
    ''' in ITNM1 with the value type that StartInstr switches on.
    ''' </summary>
    Private Sub ButAdd_Click(sender As Object, e As EventArgs) Handles ButAdd.Click
        Try
            If TablDBCb.Text = "" Or ExelCb.Text = "" Then
                ShowMessage("mrg", False, False, My.Resources.Msg_Err, Color.Blue)
            Else
                ' A database column can be mapped only once, so a second attempt only beeps.
                Dim D1 As Integer = BindingSource1.Find("ITNM2", TablDBCb.Text)
                If D1 >= 0 Then
                    Beep()
                Else
                    BindingSource1.AddNew()
                    RelationDGV("ITNM1", BindingSource1.Position).Value = FromDG
                    RelationDGV("SoursNM", BindingSource1.Position).Value = sCategoriesTblColumns_db
                    RelationDGV("ITNM2", BindingSource1.Position).Value = TablDBCb.Text
                    RelationDGV("ITNM3", BindingSource1.Position).Value = ExelCb.Text
                    ' Commits the new row so that StartInstr reads it from RelationDGV.
                    BindingSource1.EndEdit()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Builds and runs one insert for each marked Excel row, with columns and values taken from the
    ''' RelationDGV mappings in their row order.
    ''' </summary>
    Private Sub StartInstr()
        Try
            ReturnVal = ""
            Dim RowEfect As Integer = 0
            Dim SqlInstr As String = ""
            Dim rowData As Integer = 0
            Dim FilterSt As String = ""
            Dim IndexFilt As Integer
            ' New rows are numbered after the user's existing ones: with 3 stored, two marked rows
            ' get key values 4 and 5.
            Dim AnyRowFind As Integer = mySqlConnect.IntFn("select count(" & DelKey & ") from " & EelName & " where UserID=" & DataModule.LoginUserNo, False)
            For X = 0 To ExlDGV.RowCount - 1
                Dim ReplaceStr As String = ""
                Dim ReplaceStrM As String = ""
                Dim ReplaceStrFiter As String = ""
                ' Only rows whose Selct cell is True are imported.
                If ExlDGV.Item("Selct", X).Value = True Then
                    For i As Integer = 0 To RelationDGV.RowCount - 1
                        Dim SelectColType As String = RelationDGV.Item("ITNM1", i).Value.ToString
                        Select Case SelectColType
                            Case "Text"
                                ReplaceStr = ReplaceStr & RelationDGV.Item("SoursNM", i).Value.ToString & ","
                                ReplaceStrM = RelationDGV.Item("ITNM3", i).Value.ToString
                                ' Single quotes inside the text are doubled, so O'Neil is written
                                ' as 'O''Neil'.
                                ReplaceStrFiter = ReplaceStrFiter & "'" & ExlDGV(ReplaceStrM, X).Value.ToString.Replace("'", "''") & "',"
                            Case "Number"
                                ReplaceStr = ReplaceStr & RelationDGV.Item("SoursNM", i).Value.ToString & ","
                                ReplaceStrM = RelationDGV.Item("ITNM3", i).Value.ToString
                                ' ToInt is given 0 as its default for this cell.
                                ReplaceStrFiter = ReplaceStrFiter & ToInt(ExlDGV(ReplaceStrM, X).Value.ToString, 0) & ","
                            ' A Date mapping fills two columns: the mapped one with the date
                            ' formatted as yyyy-MM-dd, and its _Hour twin with the cell's first
                            ' ten characters, quoted.
                            Case "Date"
                                ReplaceStr = ReplaceStr & RelationDGV.Item("SoursNM", i).Value.ToString & ","
                                ReplaceStr = ReplaceStr & RelationDGV.Item("SoursNM", i).Value.ToString & "_Hour" & ","
                                ReplaceStrM = RelationDGV.Item("ITNM3", i).Value.ToString
                                ReplaceStrFiter = ReplaceStrFiter & FormatDate(ExlDGV(ReplaceStrM, X).Value.ToString, "yyyy-MM-dd") & ","
                                ReplaceStrFiter = ReplaceStrFiter & "'" & Mid(ExlDGV(ReplaceStrM, X).Value.ToString, 1, 10).Replace("'", "''") & "',"
                        End Select
                        Dim STMPhoto As String = RelationDGV.Item("SoursNM", i).Value.ToString
                        ' ReplaceStrM still holds the Excel column of the latest Text, Number or
                        ' Date mapping, so that is the cell this value is read from.
                        If STMPhoto.EndsWith("Photo") And STMPhoto <> "imgPath" Then
                            FilterSt = ExlDGV(ReplaceStrM, X).Value.ToString
                        End If
                        If STMPhoto = "DateRegister" Then
                            ' CInt throws on a non-numeric cell, which sends the whole import to
                            ' the Catch and keeps the rows already inserted.
                            IndexFilt = CInt(ExlDGV(ReplaceStrM, X).Value.ToString)
                        End If
                    Next
                    AnyRowFind += 1
                    Select Case FilterTxt
                        Case "idTxFeildPersnt", "idTxFeildPersntShiow"
                            ' The values follow the mapping order, then the user and branch ids.
                            SqlInstr = "insert into  " & EelName & "(" & DelKey & "," & ReplaceStr & ") values (" & AnyRowFind & "," & ReplaceStrFiter & ToInt(DataModule.LoginUserNo, 0) & "," & ToInt(BranchID, 0) & ")"
                            ReturnVal = mySqlConnect.RunDml(SqlInstr, False)
                            If ReturnVal = "Record(s) Updated" Then
                                RowEfect += 1
                            End If
                        Case "Duplex", "Unit", "Apartment", "Villa", "Land", "Shop", "Building", "Office"
                            ' Property types put the owner id from MalkIDTx before the user and
                            ' branch ids.
                            SqlInstr = "insert into  " & EelName & "(" & DelKey & "," & ReplaceStr & ") values (" & AnyRowFind & "," & ReplaceStrFiter & ToInt(MalkIDTx.Text, 0) & "," & ToInt(DataModule.LoginUserNo, 0) & "," & ToInt(BranchID, 0) & ")"
                            ReturnVal = mySqlConnect.RunDml(SqlInstr, False)
                            ' RowEfect counts each successful statement, so a property row whose
                            ' photo insert also succeeds adds 2.
                            If ReturnVal = "Record(s) Updated" Then
                                RowEfect += 1
                                ' The new row's ID is looked up by user and the number given
                                ' above, then stored in ImportPhoto with the photo value and the
                                ' table name.
                                rowData = mySqlConnect.IntFn("select ID from " & EelName & " where UserID=" & DataModule.LoginUserNo & " and RowNo=" & AnyRowFind, False)
                                SqlInstr = "insert into ImportPhoto values (" & ToInt(rowData, 0) & "," & ToInt(MalkIDTx.Text, 0) & "," & ToInt(DataModule.LoginUserNo, 0) & "," & ToInt(BranchID, 0) & "," & ToInt(IndexFilt, 0) & "," & ToInt(AnyRowFind, 0) & ",'" & FilterSt.Replace("'", "''") & "','" & EelName & "')"
                                ReturnVal = mySqlConnect.RunDml(SqlInstr, False)
                                If ReturnVal = "Record(s) Updated" Then
                                    RowEfect += 1
                                End If
                            End If
                    End Select
                End If
            Next
            ' With nothing inserted, ReturnVal keeps the last statement's reply, or stays empty if
            ' no insert ran.
            If RowEfect > 0 Then ReturnVal = "Compged:" & RowEfect & "  Tbl=" & FilterTxt
        Catch ex As Exception
            ' The loop stops here, and earlier inserts stay in place.
            ReturnVal = ex.Message
        End Try
    End Sub

End Class
