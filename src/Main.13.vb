' Imports members, and optionally their horses, from CSV files the user picks into the BELTADOR
' org database; exports show points to a CSV file; resets the current entry; and saves a scheme
' file. For each CSV, DoCSVMemImp writes a Schema.ini beside it so the Jet text driver reads fixed
' columns. It loads the existing table into a temporary table of pShowDS through pMemDetail_da.
' Each good CSV row goes into f_CsvAray, and AddOneCvsMem or AddOneCvsHrse saves it at once
' through whatever adapter pMemDetail_da holds at that moment. That makes the order matter:
' members are imported first, then pMemDetail_da is switched to Horses_tbl, and each horse is
' matched against MemCsv_V, which also holds the members just added.
Imports System.IO                   'Added to allow text file reading
Imports System.Drawing.Printing     'Added to allow default printer selection
Imports System.Runtime.InteropServices       'Required for printer info funct.
Imports System.Security.Permissions

Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared cleanup sits at EndMsgEd, and most aborts jump there with GoTo so temporary tables,
    ''' views, connections and Schema.ini files are released. DoesMemFile is set only once the
    ''' member CSV opens, so the log-related cleanup runs only from that point on.
    ''' </summary>
    Private Sub DoCSVMemImp()
        Dim AdoConnectCR As New ADODB.Connection 'For CSV import
        Dim AdoRecSetCR As New ADODB.Recordset  'For CSV import
        Dim CurrentPath As String
        Dim JustFname As String
        Dim JustPath As String
        Dim JustFnameH, JustPathH As String
        Dim MyFileCR As System.IO.StreamWriter  'Used for Schema.ini file
        Dim MyFileCRLog As System.IO.StreamWriter 'Error file
        Dim Ans As MsgBoxResult
        Dim DoesMemFile As Boolean
        Dim DoesHrseFile As Boolean
        Dim BadRO As Boolean
        Dim MemAdd As Integer
        Dim HrseAdd As Integer
        Dim CSVPath, CSVPathH As String
        Dim AryI As Integer
        Dim CSVPtr As Integer
        Dim MemCsv_V As DataView = Nothing
        Dim HrseCsv_V As DataView = Nothing

        DoesMemFile = False
        DoesHrseFile = False
        HrseAdd = 0
        MemAdd = 0
        ' The working directory is saved and restored with ChDir at the end, so the file dialogs
        ' and driver cannot leave the program in the CSV folder.
        CurrentPath = CurDir()

        ' Fill merges into a table that already exists, so leftover temp tables are dropped first
        ' and the duplicate checks see only current database rows.
        If Not pShowDS.Tables("MemCSVtmp") Is Nothing Then
            pShowDS.Tables.Remove("MemCSVtmp")
        End If
        If Not pShowDS.Tables("HrseCSVtmp") Is Nothing Then
            pShowDS.Tables.Remove("HrseCSVtmp")
        End If

        With OpenFileDialog1
            .Title = "Browse for the CSV file that has MEMBER data"
            .FileName = "*.csv"
            .Filter = "CSV Member files (*.csv)|*.csv"
            If .ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                CSVPath = .FileName()
            Else
                Exit Sub
            End If
        End With
        JustFname = P_GetJstFname(CSVPath)
        JustPath = P_GetJstPath(CSVPath)
        ' The file name is used unquoted as the table name in the text-driver SELECT below, so
        ' names containing a space after the first character abort.
        If InStr(JustFname, " ") > 1 Then
            MsgBox("No spaces allowed in filename, aborting", MsgBoxStyle.Information, "Horse Show Assistant")
            GoTo EndMsgEd
        End If

        ' The horse file is optional; DoesHrseFile gates the whole horse phase and the removal of
        ' its Schema.ini.
        Ans = MsgBox("Do you have a CSV file with horses ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Horse Show Assistant")
        If Ans = MsgBoxResult.Yes Then
            With OpenFileDialog1
                .Title = "Browse for the CSV file that has HORSE data"
                .FileName = "*.csv"
                .Filter = "CSV Horse files (*.csv)|*.csv"
                If .ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                    CSVPathH = .FileName()
                Else
                    GoTo EndMsgEd
                End If
            End With
            JustFnameH = P_GetJstFname(CSVPathH)
            JustPathH = P_GetJstPath(CSVPathH)
            If InStr(JustFnameH, " ") > 1 Then
                MsgBox("No spaces allowed in filename, aborting", MsgBoxStyle.Information, "Horse Show Assistant")
                GoTo EndMsgEd
            End If
            DoesHrseFile = True
        End If

        ' The wait cursor is reset at EndMsgEd. The org database connection opened next must be
        ' closed there too.
        Cursor.Current = Cursors.WaitCursor
        'Opens connection to the database, must close before leaving
        pMemConn = P_GetOleDBConn(pBELTADORPath & "BELTADOR ns.org", M)

        Try
            ' The Jet text driver looks for Schema.ini in the CSV's folder, under a section named
            ' exactly as the file, to learn the header setting, delimiter and column types.
            MyFileCR = File.CreateText(JustPath & "Schema.ini")
        Catch ExcptErr As Exception
            MsgBox("Schema.ini file creation failed - aborting import;  " & _
                                  ExcptErr.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
            Exit Sub
        End Try
        MyFileCR.WriteLine("[" & JustFname & "]")
        MyFileCR.WriteLine("ColNameHeader = True")     'Column name line exists
        MyFileCR.WriteLine("Format = CSVDelimited")
        ' All sixteen columns are read as Text in this order, which fixes indices 0 to 15 of
        ' f_CsvAray below; the CSV's own header names are ignored.
        MyFileCR.WriteLine("Col1=Num Text Width 15")
        MyFileCR.WriteLine("Col2=Nam Text Width 30")
        MyFileCR.WriteLine("Col3=Add_1 Text Width 50")
        MyFileCR.WriteLine("Col4=Add_2 Text Width 50")
        MyFileCR.WriteLine("col5=City Text Width 25")
        MyFileCR.WriteLine("Col6=State Text Width 20")
        MyFileCR.WriteLine("Col7=Zip Text Width 25")
        MyFileCR.WriteLine("Col8=Phone Text Width 25")
        MyFileCR.WriteLine("Col9=Email Text Width 50")
        MyFileCR.WriteLine("Col10=RegNo Text Width 25")
        MyFileCR.WriteLine("Col11=Points Text Width 6")
        MyFileCR.WriteLine("Col12=StartDat Text Width 10")
        MyFileCR.WriteLine("Col13=FeeBal Text Width 10")
        MyFileCR.WriteLine("Col14=AmatNo Text Width 25")
        MyFileCR.WriteLine("Col15=MiscID Text Width 25")
        MyFileCR.WriteLine("Col16=Birthday Text Width 10")
        MyFileCR.Close()

        Try
            ' pMemDetail_da is kept at form level because AddOneCvsMem builds its INSERT from this
            ' adapter's SELECT. MemCsv_V over the filled table serves as the duplicate check on
            ' member number.
            pMemDetail_da = New OleDb.OleDbDataAdapter("SELECT * FROM Members_tbl", pMemConn)
            pMemDetail_da.Fill(pShowDS, "MemCSVtmp")
            MemCsv_V = New DataView(pShowDS.Tables("MemCSVtmp")) 'Must remove
        Catch OleDbEx As Exception
            MsgBox("BELTADOR org data file may be corrupt, CSV import funct.;    " & _
                                    OleDbEx.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
            GoTo EndMsgEd
        End Try

        'Now open the Jet engine and read the Member CSV file
        Try
            ' Data Source is the folder and the file is the table; HDR=Yes treats the first line
            ' as headers, and IMEX=1 asks the driver to read mixed-type columns as text.
            AdoConnectCR.Open("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & JustPath & ";Extended Properties=""text;HDR=Yes;IMEX=1;FMT=Delimited""", "", "", -1)
            AdoRecSetCR.Open("SELECT * FROM " & JustFname, AdoConnectCR, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockOptimistic)
        Catch ExceptAddColl As Exception
            MsgBox("Reading Member CSV file failed;  " & ExceptAddColl.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
            GoTo EndMsgEd
        End Try
        ' From here DoesMemFile means the log file is open; it is cleared again if the log cannot
        ' be created, and every log write and the final summary test it.
        DoesMemFile = True
        Try
            MyFileCRLog = File.CreateText(JustPath & "CSV import log.txt")
        Catch ExcptEMail As Exception
            MsgBox("CSV import log.txt file creation failed - Continuing w/o log;  " & _
                                  ExcptEMail.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
            DoesMemFile = False
        End Try

        CSVPtr = 2
        Do Until AdoRecSetCR.EOF    'Fill the MEMBER table with data from the CSV file
            BadRO = False
            ' A fresh array each record keeps values from the previous row from leaking into blank
            ' fields.
            ReDim f_CsvAray(15)
            For AryI = 0 To 15
                ' DBNull becomes "" so the required-field tests below can compare strings.
                If IsDBNull(AdoRecSetCR.Fields(AryI).Value) Then
                    f_CsvAray(AryI) = ""
                Else
                    f_CsvAray(AryI) = AdoRecSetCR.Fields(AryI).Value
                End If
            Next
            If f_CsvAray(0) = "" OrElse f_CsvAray(1) = "" OrElse f_CsvAray(2) = "" OrElse _
                   f_CsvAray(4) = "" OrElse f_CsvAray(5) = "" OrElse f_CsvAray(6) = "" Then
                BadRO = True
                If DoesMemFile Then MyFileCRLog.WriteLine("Member import> CSV Row " & CSVPtr & " has bad data; not added")
            Else
                ' Bad optional values get defaults rather than rejecting the row: points "n/a"
                ' becomes 0, an unreadable start date becomes today, and a bad birthday becomes
                ' blank.
                If Not IsNumeric(f_CsvAray(10)) Then f_CsvAray(10) = 0
                If Not IsDate(f_CsvAray(11)) Then f_CsvAray(11) = Today
                If Not IsNumeric(f_CsvAray(12)) Then f_CsvAray(12) = 0
                'Add birthday error trap;  12/26/2008
                If Not IsDate(f_CsvAray(15)) Then f_CsvAray(15) = ""
            End If
            If BadRO = False Then
                ' Single quotes are doubled so a number such as O'B1 cannot break the filter
                ' expression. Because added rows stay in MemCsv_V, a number repeated later in the
                ' same CSV is also logged and skipped.
                MemCsv_V.RowFilter = "MemNum = '" & Replace(f_CsvAray(0), "'", "''") & "'"
                If MemCsv_V.Count < 1 Then
                    ' MemAdd counts only rows whose database save succeeded.
                    If AddOneCvsMem() Then MemAdd = MemAdd + 1
                Else
                    If DoesMemFile Then MyFileCRLog.WriteLine("Member import> CSV Row " & CSVPtr & " Member No. exsists; not added")
                End If
            End If
            AdoRecSetCR.MoveNext()
            CSVPtr = CSVPtr + 1
        Loop
        ' The text connection is closed so the same ADODB.Connection can be reopened on the horse
        ' file's folder.
        If Not AdoConnectCR Is Nothing Then
            If AdoConnectCR.State = ADODB.ObjectStateEnum.adStateOpen Then AdoConnectCR.Close()
        End If

        If DoesHrseFile Then    'if HORSES came with separate file
            Try
                ' This is a separate Schema.ini in the horse file's folder, describing just two
                ' columns, member number and horse name.
                MyFileCR = File.CreateText(JustPathH & "Schema.ini")
            Catch ExcptErr As Exception
                MsgBox("Schema.ini file creation failed - aborting Horse import;  " & _
                                      ExcptErr.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
                GoTo EndMsgEd
            End Try
            MyFileCR.WriteLine("[" & JustFnameH & "]")
            MyFileCR.WriteLine("ColNameHeader = True")     'Column name line exists
            MyFileCR.WriteLine("Format = CSVDelimited")
            MyFileCR.WriteLine("Col1=MemNumH Text Width 15")
            MyFileCR.WriteLine("Col2=MemHNam Text Width 30")
            MyFileCR.Close()

            If Not pShowDS.Tables("HrseCSVtmp") Is Nothing Then pShowDS.Tables.Remove("HrseCSVtmp")
            Try
                ' pMemDetail_da now points at Horses_tbl, which AddOneCvsHrse depends on; after
                ' this, AddOneCvsMem would no longer target Members_tbl.
                pMemDetail_da = New OleDb.OleDbDataAdapter("SELECT * FROM Horses_tbl", pMemConn)
                pMemDetail_da.Fill(pShowDS, "HrseCSVtmp")
                HrseCsv_V = New DataView(pShowDS.Tables("HrseCSVtmp")) 'Remove later

            Catch OleDbEx As Exception
                MsgBox("BELTADOR org data file may be corrupt, CSV import funct.;    " & _
                                        OleDbEx.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
                GoTo EndMsgEd
            End Try

            'Now open the Jet engine and read the Horse CSV file
            Try
                AdoConnectCR.Open("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & JustPathH & ";Extended Properties=""text;HDR=Yes;FMT=Delimited""", "", "", -1)
                AdoRecSetCR.Open("SELECT * FROM " & JustFnameH, AdoConnectCR, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockOptimistic)
            Catch ExceptAddColl As Exception
                MsgBox("Reading Horse CSV file failed;  " & ExceptAddColl.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
                GoTo EndMsgEd
            End Try
            CSVPtr = 2
            Do Until AdoRecSetCR.EOF    'Fill the HORSE table with data from the CSV file
                BadRO = False
                ' Only indices 0 and 1 are filled for a horse row.
                ReDim f_CsvAray(2)
                For AryI = 0 To 1
                    If IsDBNull(AdoRecSetCR.Fields(AryI).Value) Then
                        f_CsvAray(AryI) = ""
                    Else
                        f_CsvAray(AryI) = AdoRecSetCR.Fields(AryI).Value
                    End If
                Next
                If f_CsvAray(0) = "" OrElse f_CsvAray(1) = "" Then
                    BadRO = True
                    If DoesMemFile Then MyFileCRLog.WriteLine("Horse import> CSV Row " & CSVPtr & " has bad data; not added")
                End If
                If BadRO = False Then
                    ' A horse is added only if its member number exists in MemCsv_V, and only if
                    ' that member does not already have a horse of the same name. For example,
                    ' member 123 with "Star" already on file is logged and skipped.
                    MemCsv_V.RowFilter = "MemNum = '" & Replace(f_CsvAray(0), "'", "''") & "'"
                    If MemCsv_V.Count > 0 Then
                        HrseCsv_V.RowFilter = "MemNumH = '" & Replace(f_CsvAray(0), "'", "''") & "' And MemHNam = '" & Replace(f_CsvAray(1), "'", "''") & "'"
                        If HrseCsv_V.Count = 0 Then
                            If AddOneCvsHrse() Then HrseAdd = HrseAdd + 1
                        Else
                            If DoesMemFile Then MyFileCRLog.WriteLine("Horse import> CSV Row " & CSVPtr & " Member already has that horse; not added")
                        End If
                    Else
                        If DoesMemFile Then MyFileCRLog.WriteLine("Horse import> CSV Row " & CSVPtr & " Matching member not found; not added")
                    End If
                End If
                AdoRecSetCR.MoveNext()
                CSVPtr = CSVPtr + 1
            Loop
        End If

        ' Aborts that jump to EndMsgEd skip this message but still run the cleanup that follows.
        MsgBox("Done; For any results see  " & JustPath & "CSV import log.txt", MsgBoxStyle.Information, "Horse Show Assistant")
EndMsgEd:
        Cursor.Current = Cursors.Default
        ' The summary counts are appended and the log is closed before Process.Start opens it with
        ' the shell's default program for .txt files.
        If DoesMemFile Then
            MyFileCRLog.WriteLine(vbCr & vbCr)
            MyFileCRLog.WriteLine("Members imported: " & MemAdd)
            MyFileCRLog.WriteLine("Horses imported: " & HrseAdd)
            MyFileCRLog.Close()
            Process.Start(JustPath & "CSV import log.txt")
        End If
        ' The horse folder's Schema.ini is handled only when a horse file was chosen.
        Call pKill(JustPath & "Schema.ini")
        If DoesHrseFile Then Call pKill(JustPathH & "Schema.ini")
        AdoRecSetCR = Nothing
        ChDir(CurrentPath)

        If Not AdoConnectCR Is Nothing Then
            If AdoConnectCR.State = ADODB.ObjectStateEnum.adStateOpen Then AdoConnectCR.Close()
        End If

        'Added 12/17/09
        If Not pShowDS.Tables("MemCSVtmp") Is Nothing Then
            ' Dropping the temp tables keeps pShowDS from holding full copies of Members_tbl and
            ' Horses_tbl after the import, and lets the next import fill fresh ones.
            pShowDS.Tables.Remove("MemCSVtmp")
        End If
        'Added 12/17/09
        If Not pShowDS.Tables("HrseCSVtmp") Is Nothing Then
            pShowDS.Tables.Remove("HrseCSVtmp")
        End If
        If Not MemCsv_V Is Nothing Then MemCsv_V.Dispose()
        If Not HrseCsv_V Is Nothing Then HrseCsv_V.Dispose()
        If Not pMemDetail_da Is Nothing Then pMemDetail_da.Dispose()
        ' pMemConn is closed only if it is still open, since some exits reach here without using
        ' it.
        If Not pMemConn Is Nothing Then
            If pMemConn.State = ConnectionState.Open Then pMemConn.Close()
        End If

    End Sub

    ''' <summary>
    ''' Writes the member row currently in f_CsvAray through pMemDetail_da. The command builder
    ''' supplies the INSERT for that adapter's SELECT * FROM Members_tbl. Each row is saved to the
    ''' database at once, not batched. Returns False when the save fails.
    ''' </summary>
    Private Function AddOneCvsMem() As Boolean
        'Add one CSV file record to the BELTADOR database
        Dim CommandBuild As OleDb.OleDbCommandBuilder
        Dim NewRow As DataRow
        Dim ReplaceStr As Object

        ' A new command builder is attached on each call so the adapter gets an INSERT matching
        ' its SELECT * FROM Members_tbl; it is disposed at the end of the call.
        CommandBuild = New OleDb.OleDbCommandBuilder(pMemDetail_da)

        NewRow = pShowDS.Tables("MemCSVtmp").NewRow()

        With NewRow     'The writes the variables to the NewRow
            .Item("MemNum") = f_CsvAray(0)
            .Item("MemNam") = f_CsvAray(1)
            .Item("MemAdd_1") = f_CsvAray(2)
            .Item("MemAdd_2") = f_CsvAray(3)
            .Item("MemCity") = f_CsvAray(4)
            .Item("MemState") = f_CsvAray(5)
            .Item("MemZip") = f_CsvAray(6)
            .Item("MemPhone") = f_CsvAray(7)
            .Item("MemEmail") = f_CsvAray(8)
            .Item("MemRegNo") = f_CsvAray(9)
            ' Val reads the leading number and Abs drops the sign: "-5" stores 5, and "12abc"
            ' stores 12.
            .Item("MemPoints") = Math.Abs(Val(f_CsvAray(10)))
            ' Start date and birthday are stored as the text produced by Format with the Short
            ' Date named format.
            ReplaceStr = Format(f_CsvAray(11), "Short Date")
            .Item("MemStartDat") = ReplaceStr.ToString
            .Item("MemFeeBal") = f_CsvAray(12)
            .Item("MemAmatNo") = f_CsvAray(13)
            .Item("MemMiscID") = f_CsvAray(14)
            'Add birthday error trap;  12/26/2008
            ReplaceStr = Format(f_CsvAray(15), "Short Date")
            .Item("MemBirthday") = ReplaceStr.ToString
        End With

        'Now add new row with data back to Members_tbl
        Try
            pShowDS.Tables("MemCSVtmp").Rows.Add(NewRow)
            ' Update sends only rows in the Added state, which is just this one, so each member is
            ' written immediately.
            pMemDetail_da.Update(pShowDS, "MemCSVtmp")
            AddOneCvsMem = True
        Catch ExcErr As Exception
            ' The failed row is removed from MemCSVtmp so the next Update does not retry it and
            ' MemCsv_V does not treat its number as existing. The function then returns False
            ' because its result was never set.
            If NewRow.RowState = DataRowState.Added Then NewRow.RejectChanges()
            MsgBox("Update database with new CSV Member failed;    " & _
                                ExcErr.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
        End Try

        CommandBuild.Dispose()

    End Function

    ''' <summary>
    ''' Same pattern as AddOneCvsMem, for horses: it needs pMemDetail_da to be the Horses_tbl
    ''' adapter and HrseCSVtmp to exist. It saves the pair in f_CsvAray(0) and f_CsvAray(1) at once
    ''' and returns False on failure after removing the unsaved row.
    ''' </summary>
    Private Function AddOneCvsHrse() As Boolean
        'Add one CSV file record to the BELTADOR database
        Dim CommandBuild As OleDb.OleDbCommandBuilder
        Dim NewRow As DataRow

        CommandBuild = New OleDb.OleDbCommandBuilder(pMemDetail_da)

        NewRow = pShowDS.Tables("HrseCSVtmp").NewRow()

        With NewRow     'The writes the variables to the NewRow
            .Item("MemNumH") = f_CsvAray(0)
            .Item("MemHNam") = f_CsvAray(1)
        End With

        'Now add new row with data back to Horses_tbl
        Try
            pShowDS.Tables("HrseCSVtmp").Rows.Add(NewRow)
            pMemDetail_da.Update(pShowDS, "HrseCSVtmp")
            AddOneCvsHrse = True
        Catch ExcErr As Exception
            ' Removing the rejected row keeps HrseCsv_V from treating the failed member and horse
            ' pair as a duplicate.
            If NewRow.RowState = DataRowState.Added Then NewRow.RejectChanges()
            MsgBox("Update database with new CSV Horse failed;    " & _
                                ExcErr.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
        End Try

        CommandBuild.Dispose()

    End Function

    ''' <summary>
    ''' Does nothing when pShoRecCnt is 0. Otherwise it fills ShoDatDS from ShoExport_Q, binds
    ''' Grid_P to it, and relabels the grid's first seventeen columns by position, which relies on
    ''' the query's column order. P_ExpDGV2CSV then writes the grid to the chosen file.
    ''' </summary>
    Private Sub ExportShowPointsMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportShowPointsMenuItem.Click
        Dim SavePath As String = ""

        If pShoRecCnt = 0 Then Exit Sub
        With SaveFileDialog1
            .OverwritePrompt = True
            .Title = "Create Export Log File"
            .FileName = "*.csv"
            .Filter = "Excel/CSV files (*.csv)|*.csv"
            If .ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                Cursor.Current = Cursors.WaitCursor
                SavePath = .FileName()
                'Get the data from ShoExport_Q
                pTmp_da = New OleDb.OleDbDataAdapter("SELECT * FROM ShoExport_Q", pShowConn)
                pTmp_da.Fill(pShowDS, "ShoDatDS")
                pTmp_dv = New DataView(pShowDS.Tables("ShoDatDS"))
                ''Map i temp table to Grid_P
                With Grid_P
                    .DataSource = pShowDS   'Bind this datagrid to that dataset
                    .DataMember = "ShoDatDS"
                    .Columns(0).HeaderText = "Division"
                    .Columns(1).HeaderText = "Class"
                    .Columns(2).HeaderText = "Class Name"
                    .Columns(3).HeaderText = "Exhibitor No."
                    .Columns(4).HeaderText = "Exhibitor Name"
                    .Columns(5).HeaderText = "Horse"
                    .Columns(6).HeaderText = "Place"
                    .Columns(7).HeaderText = "Points"
                    .Columns(8).HeaderText = "Reg No."
                    .Columns(9).HeaderText = "Member No."
                    .Columns(10).HeaderText = "Exhibitor Phone"
                    .Columns(11).HeaderText = "Owner Name"
                    .Columns(12).HeaderText = "Owner State"
                    .Columns(13).HeaderText = "Amateur No."
                    .Columns(14).HeaderText = "Misc ID"
                    .Columns(15).HeaderText = "Email"
                    .Columns(16).HeaderText = "EvntTime"
                End With

                Call P_ExpDGV2CSV(SavePath, Grid_P, 101)
                ' The temp table is dropped so the next export fills a fresh one instead of
                ' merging into old rows.
                pShowDS.Tables.Remove("ShoDatDS")
                pTmp_da.Dispose()
                Cursor.Current = Cursors.Default
            End If
        End With
    End Sub

    ''' <summary>
    ''' Sets pL_Cls_d and pL_Num_d from the first row returned by SELECT * FROM Entries_tbl; with no
    ''' ORDER BY, that is whatever row the provider returns first. If the table is empty, Rows(0)
    ''' throws and the user gets an information message instead.
    ''' </summary>
    Private Sub SetToFirstRec()
        Dim Goto1_da As OleDb.OleDbDataAdapter = Nothing
        Dim Goto1_V As DataView = Nothing

        Try
            Goto1_da = New OleDb.OleDbDataAdapter("SELECT * FROM Entries_tbl", pShowConn)
            Goto1_da.Fill(pShowDS, "GotoRec1")
            Goto1_V = New DataView(pShowDS.Tables("GotoRec1"))
            pL_Cls_d = pShowDS.Tables("GotoRec1").Rows(0).Item("ClassNo")
            pL_Num_d = pShowDS.Tables("GotoRec1").Rows(0).Item("ShowExhNo")
            pShowDS.Tables.Remove("GotoRec1")
        Catch ExcptGtR1 As Exception
            MsgBox("Could not reset to first record after cancel;    " & _
                   ExcptGtR1.Message, MsgBoxStyle.Information, "Horse Show Assistant")
        End Try
        ' The view and adapter are disposed whether or not the lookup succeeded.
        If Not Goto1_V Is Nothing Then Goto1_V.Dispose()
        If Not Goto1_da Is Nothing Then Goto1_da.Dispose()
    End Sub

#Region " Text Box event procedures "

    ''' <summary>
    ''' Selecting all on entry and on click means typing replaces the old value; the click handler
    ''' is needed because a mouse click places the caret after Enter has run.
    ''' </summary>
    Private Sub Txt8_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt8.Enter
        Txt8.SelectAll()
    End Sub

    Private Sub Txt8_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Txt8.MouseClick
        Txt8.SelectAll()
    End Sub

#End Region

#Region " ADant Menu item procedures "

    ''' <summary>
    ''' Builds a scheme file from the template in pBELTADORPath. It empties the template's
    ''' PaySch_tbl, Points_tbl and OrgData_tbl, then copies the current rows of those tables from
    ''' the BELTADOR ns.org database. pCurScmName changes only if every step succeeds.
    ''' </summary>
    Private Sub SaveSchemeMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveSchemeMenuItem.Click
        Dim SavePath As String = ""
        Dim TmpCommand As OleDb.OleDbCommand

        With SaveFileDialog1
            .OverwritePrompt = True
            .Title = "Save Scheme File"
            .FileName = "*.hsas"
            .Filter = "BELTADOR scheme files (*.hsas)|*.hsas"
            If .ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                SavePath = .FileName()
            Else
                Exit Sub
            End If
        End With
        Try  'Make a db copy
            ' The scheme file starts as a copy of the BELTADOR Sch.dat template, which supplies the
            ' table structure.
            FileCopy(pBELTADORPath & "BELTADOR Sch.dat", SavePath)
        Catch ErrB1 As Exception
            MsgBox("Scheme file creation failed;  " & ErrB1.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
            Exit Sub
        End Try

        ' The template's rows are deleted first so the copied rows do not stack on top of them.
        Try
            'Open new db and put current PaySch_tbl, Points_tbl and OrgData_tbl into it
            f_TmpConn = P_GetOleDBConn(SavePath, M)
            TmpCommand = New OleDb.OleDbCommand("", f_TmpConn)
            TmpCommand.CommandText = "DELETE * FROM PaySch_tbl"  'Delete all existing records
            TmpCommand.ExecuteNonQuery()
            TmpCommand.CommandText = "DELETE * FROM Points_tbl"  'Delete all existing records
            TmpCommand.ExecuteNonQuery()
            TmpCommand.CommandText = "DELETE * FROM OrgData_tbl"  'Delete all existing records
            TmpCommand.ExecuteNonQuery()
            ' The source database is named inside the FROM clause with Jet's bracketed
            ' external-database syntax, so each copy runs inside the engine without loading the
            ' rows into the program.
            TmpCommand.CommandText = "INSERT INTO PaySch_tbl SELECT * FROM [MS Access;DATABASE=" & _
                pBELTADORPath & "BELTADOR ns.org;PWD=" & M & "].PaySch_tbl"
            TmpCommand.ExecuteNonQuery()
            TmpCommand.CommandText = "INSERT INTO Points_tbl SELECT * FROM [MS Access;DATABASE=" & _
                pBELTADORPath & "BELTADOR ns.org;PWD=" & M & "].Points_tbl"
            TmpCommand.ExecuteNonQuery()
            TmpCommand.CommandText = "INSERT INTO OrgData_tbl SELECT * FROM [MS Access;DATABASE=" & _
                pBELTADORPath & "BELTADOR ns.org;PWD=" & M & "].OrgData_tbl"
            TmpCommand.ExecuteNonQuery()
            TmpCommand.Dispose()
        Catch ErrB2 As Exception
            ' On failure the connection is closed, and the copied scheme file is left partly
            ' filled.
            f_TmpConn.Close()
            MsgBox("Saving scheme data failed, files may be corrupt;    " & ErrB2.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
            Exit Sub
        End Try
        ' The connection is closed before pCurScmName changes, which happens only after all three
        ' copies succeed.
        f_TmpConn.Close()
        'Let us see if we can show a different org name in the title bar
        pCurScmName = P_GetJstFnameNoExt(SavePath)

    End Sub

#End Region

End Class
