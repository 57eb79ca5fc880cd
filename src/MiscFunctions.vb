Imports System.Data.OleDb

''' <summary>
''' Database and file helpers shared by the forms: connections, clearing of scratch tables and
''' flags, the org settings, the class-name list, the CSV export and the Excel sheet names.
''' </summary>
Public Module MiscFunctions

    ''' <summary>
    ''' Report numbers that ParsePrnChoice dispatches on through pPrnType.
    ''' </summary>
    Public Enum PrnOut
        MOSwrkSht = 15
    End Enum

    ''' <summary>
    ''' Kind of value P_ChkSetDBNull stands in for a null.
    ''' </summary>
    Public Enum enumObjectType
        StrType
    End Enum

    ''' <summary>
    ''' Returns an open connection on the Jet file. If it cannot be opened, the connection comes
    ''' back closed, so callers test State (or let the next Fill report the error).
    ''' </summary>
    Public Function P_GetOleDBConn(ByVal DbPath As String, ByVal Pwd As String) As OleDbConnection
        Dim LocConn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & DbPath & ";Jet OLEDB:Database Password=" & Pwd)
        Try
            LocConn.Open()
        Catch ex As Exception
        End Try
        Return LocConn
    End Function

    ''' <summary>
    ''' Empties a table in the database; rows already filled into a DataSet are left alone.
    ''' </summary>
    Public Sub P_DelTbleRecs(ByVal TableName As String, ByVal Conn As OleDbConnection)
        Dim LocCmd As New OleDbCommand("DELETE * FROM " & TableName, Conn)
        Try
            LocCmd.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox("Delete records from " & TableName & " failed;    " & ex.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
        End Try
        LocCmd.Dispose()
    End Sub

    ''' <summary>
    ''' Runs an UPDATE on the open show that sets every listed Yes/No column to False in all rows.
    ''' </summary>
    Private Sub ClrShowFlags(ByVal TableName As String, ByVal ParamArray FieldNames() As String)
        Dim LocSets As New List(Of String)
        Dim LocCmd As New OleDbCommand("", pShowConn)
        For Each LocFld As String In FieldNames
            LocSets.Add(LocFld & " = ?")
            LocCmd.Parameters.AddWithValue(LocFld, False)
        Next
        LocCmd.CommandText = "UPDATE " & TableName & " SET " & String.Join(", ", LocSets)
        Try
            LocCmd.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox("Clear " & TableName & " flags failed;    " & ex.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
        End Try
        LocCmd.Dispose()
    End Sub

    Public Sub P_ClearBoolField(ByVal TableName As String, ByVal FieldName As String)
        ClrShowFlags(TableName, FieldName)
    End Sub

    ''' <summary>
    ''' Unmarks the multi-class picks and the classes the exhibitor already entered.
    ''' </summary>
    Public Sub P_ClearMultiSel()
        ClrShowFlags("MultiSelect_tbl", "Selected", "OtherExhNa")
    End Sub

    ''' <summary>
    ''' Unmarks the classes picked for the custom high-points report.
    ''' </summary>
    Public Sub P_ClearBadSel()
        ClrShowFlags("BadPoints_tbl", "BdSelected")
    End Sub

    ''' <summary>
    ''' Fills ClsNam(n) with the name of class n, for n = 1 to UBound(ClsNam).
    ''' </summary>
    Public Sub P_FillArayWithClasNam(ByRef ClsNam() As String)
        Dim LocDs As New DataSet
        Dim LocDa As New OleDbDataAdapter("SELECT ClassNo, ClassName FROM Class_tbl WHERE ClassNo BETWEEN 1 AND ?", pShowConn)
        LocDa.SelectCommand.Parameters.AddWithValue("ClassNo", UBound(ClsNam))
        Try
            LocDa.Fill(LocDs, "ClsNams")
            For Each LocRow As DataRow In LocDs.Tables("ClsNams").Rows
                ClsNam(LocRow("ClassNo")) = LocRow("ClassName") & ""
            Next
        Catch ex As Exception
            MsgBox("Load class names failed;    " & ex.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
        End Try
        LocDa.Dispose()
        LocDs.Dispose()
    End Sub

    ''' <summary>
    ''' Loads the organisation, registration and payout settings from the single OrgData_tbl row
    ''' of the org file.
    ''' </summary>
    Public Sub P_GetOrgData()
        Dim LocConn As OleDbConnection = P_GetOleDBConn(pBELTADORPath & "BELTADOR ns.org", M)
        Dim LocDs As New DataSet
        pTmp_da = New OleDbDataAdapter("SELECT * FROM OrgData_tbl", LocConn)
        Try
            pTmp_da.Fill(LocDs, "OrgDatSet")
            With LocDs.Tables("OrgDatSet").Rows(0)
                pOrgName = .Item("OrgName") & ""
                pOrgAdd1 = .Item("OrgAdd1") & ""
                pOrgAdd2 = .Item("OrgAdd2") & ""
                pOrgCity = .Item("OrgCity") & ""
                pOrgState = .Item("OrgState") & ""
                pOrgZip = .Item("OrgZip") & ""
                pOrgPhone = .Item("OrgPhone") & ""
                pOrgFax = .Item("OrgFax") & ""
                pOrgEmail = .Item("OrgEmail") & ""
                pOrgMemFee = .Item("OrgMemFee")
                pOrgLogoPath = .Item("OrgLogo") & ""
                pUseLogo = .Item("UseLogo")
                pRegNam = .Item("RegName") & ""
                pOrgVer = .Item("Version")
                pMinExhV = .Item("CutOff")
                pMinMultiPv = .Item("MinMultiP")
                pPayisPrcnt = .Item("IsPrcnt")
            End With
        Catch ex As Exception
            MsgBox("Read organization data failed, files may be corrupt;  " & ex.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
        End Try
        pTmp_da.Dispose()
        LocDs.Dispose()
        LocConn.Close()
    End Sub

    ''' <summary>
    ''' Writes the grid to a .csv file: a line of column headers, then one line per row. Fields
    ''' holding a comma, quote or line break are quoted. The third argument is not used.
    ''' </summary>
    Public Sub P_ExpDGV2CSV(ByVal CsvPath As String, ByVal Grid As DataGridView, ByVal ExpType As Integer)
        Dim LocFlds As New List(Of String)
        Try
            Using LocWrite As New System.IO.StreamWriter(CsvPath, False)
                For Each LocCol As DataGridViewColumn In Grid.Columns
                    LocFlds.Add(CsvFld(LocCol.HeaderText))
                Next
                LocWrite.WriteLine(String.Join(",", LocFlds))
                For Each LocRow As DataGridViewRow In Grid.Rows
                    If Not LocRow.IsNewRow Then
                        LocFlds.Clear()
                        For Each LocCel As DataGridViewCell In LocRow.Cells
                            LocFlds.Add(CsvFld(LocCel.Value & ""))
                        Next
                        LocWrite.WriteLine(String.Join(",", LocFlds))
                    End If
                Next
            End Using
        Catch ex As Exception
            MsgBox("Export to CSV file failed;    " & ex.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
        End Try
    End Sub

    Private Function CsvFld(ByVal Fld As String) As String
        If Fld.IndexOfAny(New Char() {","c, """"c, ControlChars.Cr, ControlChars.Lf}) >= 0 Then
            Return """" & Fld.Replace("""", """""") & """"
        End If
        Return Fld
    End Function

    ''' <summary>
    ''' Reads the worksheet names of an .xls into pxlSheetNames(1 to pxlSheetcount), without the
    ''' "$" Jet appends. Jet quotes names with spaces or symbols ('Sheet 1$'); named ranges carry
    ''' no "$" and are skipped. True when at least one sheet was found.
    ''' </summary>
    Public Function P_GetXLsheetNames(ByVal XlsPath As String) As Boolean
        Dim LocCn As New ADODB.Connection
        Dim LocRs As ADODB.Recordset
        Dim LocNam As String
        pxlSheetcount = 0
        ReDim pxlSheetNames(0)
        Try
            LocCn.Open("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & XlsPath & ";Extended Properties=""Excel 8.0;HDR=YES""")
            LocRs = LocCn.OpenSchema(ADODB.SchemaEnum.adSchemaTables)
            Do Until LocRs.EOF
                LocNam = LocRs.Fields("TABLE_NAME").Value
                If LocNam.Length > 1 AndAlso LocNam.StartsWith("'") AndAlso LocNam.EndsWith("'") Then
                    LocNam = LocNam.Substring(1, LocNam.Length - 2).Replace("''", "'")
                End If
                If LocNam.EndsWith("$") Then
                    pxlSheetcount += 1
                    ReDim Preserve pxlSheetNames(pxlSheetcount)
                    pxlSheetNames(pxlSheetcount) = LocNam.Substring(0, LocNam.Length - 1)
                End If
                LocRs.MoveNext()
            Loop
            LocRs.Close()
            LocCn.Close()
        Catch ex As Exception
            Return False
        End Try
        Return pxlSheetcount > 0
    End Function

End Module
