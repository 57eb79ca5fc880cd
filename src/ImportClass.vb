Partial Public Class ImportClass

    ''' <summary>
    ''' Holds the path picked in Load, and FillClsDescLst reuses it in the connection string. An
    ''' empty value means the file dialog was cancelled or failed.
    ''' </summary>
    Dim f_Fname As String
    Dim f_cnExcel As ADODB.Connection = New ADODB.Connection
    ''' <summary>
    ''' The recordset is reused each time a sheet is chosen. FillClsDescLst closes it after a
    ''' successful read so it can be opened again.
    ''' </summary>
    Dim f_rsExcel As ADODB.Recordset = New ADODB.Recordset

    Private Sub ImportClass_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        pICancel = False
        f_Fname = GetXLInName()
        ReDim pxlSheetNames(0)
        If f_Fname <> "" Then
            LB.Text = f_Fname
            ' P_GetXLsheetNames fills pxlSheetNames from index 1 to pxlSheetcount, which is why
            ' the loop starts at 1.
            If P_GetXLsheetNames(f_Fname) Then
                For i As Integer = 1 To pxlSheetcount
                    SheetsList.Items.Add(pxlSheetNames(i))
                Next i
            Else
                MsgBox("Can't detect sheet names in file selected", MsgBoxStyle.Critical, "Horse Show Assistant")
            End If
        Else
            ' PerformClick runs CanBut_Click, so the form closes with pICancel set to True.
            CanBut.PerformClick()
        End If

    End Sub

    Private Sub OKBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKBut.Click
        pICancel = False
        Me.Close()
    End Sub

    Private Sub CanBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CanBut.Click
        ' The caller can read pICancel after the form closes to tell Cancel from OK.
        pICancel = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Returns an empty string if the user cancels or the dialog throws. Load treats that as a
    ''' cancel.
    ''' </summary>
    Private Function GetXLInName()
        Dim TFileName As String = ""
        Dim ErMessage As String

        Try
            With OpenFileDialog2
                .FileName = "*.xls"
                .Filter = "Excel files (*.xls)|*.xls"
                If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                    TFileName = .FileName
                End If
            End With
        Catch ex As Exception
            ErMessage = "Excel class inport file error  " & ex.Message
            MsgBox(ErMessage, MsgBoxStyle.Critical, "Horse Show Assistant")
        End Try
        Return TFileName

    End Function

    Private Sub SheetsList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SheetsList.SelectedIndexChanged
        ' Jet names a worksheet table as the sheet name plus "$" in brackets, so a sheet "Classes"
        ' becomes "[Classes$]".
        pSheetSelected = "[" & SheetsList.SelectedItem.ToString & "$]"
        FillClsDescLst()
        ' A read that passes the error check is always padded to 150 rows. So OK stays disabled
        ' only when the sheet could not be opened.
        OKBut.Enabled = ClsDescLst.Items.Count > 0
    End Sub

    Private Sub FillClsDescLst()
        Dim cDesc, cFEE, cMult, cDiv, cTim, cPay As Object
        Dim efInd, SheetFldCnt, iI As Integer

        On Error Resume Next

        f_cnExcel = New ADODB.Connection
        ' HDR=YES treats the first sheet row as column names, so data starts at the second row.
        f_cnExcel.Open("Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & f_Fname & ";Extended Properties=""Excel 8.0;HDR=YES;""")

        f_rsExcel.Open(pSheetSelected, f_cnExcel, ADODB.CursorTypeEnum.adOpenStatic, ADODB.LockTypeEnum.adLockOptimistic)

        ClsDescLst.Items.Clear()
        ClsFeeLst.Items.Clear()
        ClsMultiLst.Items.Clear()
        ClsPayLst.Items.Clear()
        ClsDivLst.Items.Clear()
        ClsTimLst.Items.Clear()
        ' A sheet that could not be opened leaves the lists empty.
        If Err.Number <> 0 Then
            MsgBox("Can't read the sheet selected  " & Err.Description, MsgBoxStyle.Critical, "Horse Show Assistant")
            f_cnExcel.Close()
            Exit Sub
        End If
        Cursor.Current = Cursors.WaitCursor

        f_rsExcel.MoveLast()
        f_rsExcel.MoveFirst()
        SheetFldCnt = f_rsExcel.Fields.Count

        ' Columns are read by position into six parallel lists. A non-numeric value in columns 1
        ' to 4 is stored as "" so every list still gains one item per row.
        Do While Not f_rsExcel.EOF
            cDesc = f_rsExcel.Fields(0).Value
            If cDesc = "" Or IsDBNull(cDesc) Then cDesc = "- - - Blank - - -"
            ClsDescLst.Items.Add(cDesc)
            cFEE = f_rsExcel.Fields(1).Value
            If IsDBNull(cFEE) Or Not IsNumeric(cFEE) Then cFEE = ""
            ClsFeeLst.Items.Add(cFEE)
            cMult = f_rsExcel.Fields(2).Value
            If IsDBNull(cMult) Or Not IsNumeric(cMult) Then cMult = ""
            ClsMultiLst.Items.Add(cMult)
            cPay = f_rsExcel.Fields(3).Value
            If IsDBNull(cPay) Or Not IsNumeric(cPay) Then cPay = ""
            ClsPayLst.Items.Add(cPay)
            cDiv = f_rsExcel.Fields(4).Value
            If IsDBNull(cDiv) Or Not IsNumeric(cDiv) Then cDiv = ""
            ClsDivLst.Items.Add(cDiv)
            cTim = 0
            ' The sixth column is optional, and sheets with only five columns get 0.
            If SheetFldCnt > 5 Then cTim = P_ChkYesNo(f_rsExcel.Fields(5).Value)
            ClsTimLst.Items.Add(cTim)
            f_rsExcel.MoveNext()
            efInd = efInd + 1
            ' efInd reaches 150 after the 150th row, so at most 150 rows are read.
            If efInd > 149 Then Exit Do
        Loop
        f_rsExcel.Close()
        f_cnExcel.Close()
        Cursor.Current = Cursors.Default

        Dim e As Object
        e = ClsDescLst.Items.Count
        ' Pads every list to 150 items with defaults. For example, 40 rows read gives iI from 40
        ' to 149, which adds 110 rows.
        For iI = e To 149
            ClsDescLst.Items.Add("- - - Blank - - -")
            ClsFeeLst.Items.Add(0)
            ClsMultiLst.Items.Add(1)
            ClsPayLst.Items.Add(1)
            ClsDivLst.Items.Add(1)
            ClsTimLst.Items.Add(0)
        Next iI
    End Sub

End Class
