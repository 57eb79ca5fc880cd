''' <summary>
''' Edits the show's name, city, state, event date and class count. Load copies the shared
''' p-prefixed values into the text boxes, and OK runs CheckShoBoxes, which strips quotes and sets
''' f_ShoBoxErr to a code, zero when every box passes. A nonzero code goes to ShowBoxErrIcon2, which
''' flags one box. Zero copies the boxes into the shared values, writes them to ShowData_tbl with a
''' parameterized UPDATE and closes the form. If the write fails, the shared values go back to what
''' they held before OK.
''' </summary>
Public Class ShoDataBELTADOR

    'declare local variables
    Dim f_ShoBoxErr As Double

    Private Sub ShoDataBELTADOR_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ShoTxNam.Text = pShoName
        ShoTxCty.Text = pShoCity
        ShoTxSta.Text = pShoState
        ShoTxDat.Text = pDateOfEvent
        ShoTxClss.Text = pTotClassUsed
        ShoVerLbl.Text = "Show file ver. " & pShowVer
        ErrorProvider2.Clear()
    End Sub
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        Dim strSQL As String
        Dim ShoSelCmd As System.Data.OleDb.OleDbCommand

        CheckShoBoxes()
        ' Any code above zero means one box failed, and the form stays open so the user can
        ' correct it.
        If f_ShoBoxErr > 0 Then
            ShowBoxErrIcon2()
        Else
            ' data passed validation; continue on 
            strSQL = "SELECT * from ShowData_tbl"

            ' The previous values are kept so the Catch below can restore the shared values if the
            ' database write fails.
            Dim OldNam = pShoName, OldCty = pShoCity, OldSta = pShoState, OldDat = pDateOfEvent, OldTot = pTotClassUsed
            pShoName = ShoTxNam.Text
            pShoCity = ShoTxCty.Text
            pShoState = ShoTxSta.Text
            pDateOfEvent = ShoTxDat.Text
            ' Abs of Val turns "-12" into 12; CheckShoBoxes has already held the rounded value to
            ' 1 through 150.
            pTotClassUsed = Math.Abs(Val(ShoTxClss.Text))
            pTmp_da = New OleDb.OleDbDataAdapter(strSQL, pShowConn)
            pTmp_da.Fill(pShowDS, "TmpDatSet")

            ShoSelCmd = New System.Data.OleDb.OleDbCommand   ' define as new object
            ' OleDb binds ? markers by position, not by name, so the five AddWithValue calls must
            ' stay in the same order as the SET list; only rows whose Version equals 4.2 are
            ' updated.
            ShoSelCmd.CommandText = "UPDATE ShowData_tbl SET ShoName=?, ShoCity=?, ShoState=?, DateOfEvent=?, TotClassUsed=? WHERE Version=4.2"
            ShoSelCmd.Parameters.AddWithValue("@ShoName", pShoName)
            ShoSelCmd.Parameters.AddWithValue("@ShoCity", pShoCity)
            ShoSelCmd.Parameters.AddWithValue("@ShoState", pShoState)
            ShoSelCmd.Parameters.AddWithValue("@DateOfEvent", pDateOfEvent)
            ShoSelCmd.Parameters.AddWithValue("@TotClassUsed", pTotClassUsed)

            ' ***** data has been tested and is OK, so update database values

            Try
                ShoSelCmd.Connection = pShowConn
                pTmp_da.UpdateCommand = ShoSelCmd
                ' ExecuteNonQuery sends the UPDATE straight to the database; the adapter's own
                ' Update method is never called, so the filled table plays no part in the write.
                pTmp_da.UpdateCommand.ExecuteNonQuery()
            Catch a_Exception As Exception
                MessageBox.Show("Update Show Information dataset failed;  " & a_Exception.Message)
                pShoName = OldNam
                pShoCity = OldCty
                pShoState = OldSta
                pDateOfEvent = OldDat
                pTotClassUsed = OldTot
            End Try
            ' Drops the temporary table and adapter, and the form closes whether or not the write
            ' succeeded.
            pShowDS.Tables.Remove("TmpDatSet")
            pTmp_da.Dispose()
            Me.Close()
        End If
    End Sub
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.Close()
    End Sub
    Private Sub CheckShoBoxes()
        ' validate the data that has been enterd / changed.
        ShoTxNam.Text = P_RemQuots(ShoTxNam.Text)
        ShoTxCty.Text = P_RemQuots(ShoTxCty.Text)
        ShoTxSta.Text = P_RemQuots(ShoTxSta.Text)
        ShoTxDat.Text = P_RemQuots(ShoTxDat.Text)
        ShoTxClss.Text = P_RemQuots(ShoTxClss.Text)

        ' Checks run in box order and each failure exits at once, so only the first bad box gets a
        ' code.
        f_ShoBoxErr = 0
        If Len(ShoTxNam.Text) > 50 Then
            f_ShoBoxErr = 1
            Exit Sub
        End If

        If Len(ShoTxCty.Text) > 30 Then
            f_ShoBoxErr = 2
            Exit Sub
        End If

        If Len(ShoTxSta.Text) > 30 Then
            f_ShoBoxErr = 3
            Exit Sub
        End If

        If Not IsDate(ShoTxDat.Text) Then
            f_ShoBoxErr = 4
            Exit Sub
        End If

        ' AndAlso keeps CDbl from running on text that is not numeric, and the bound keeps the
        ' Integer assignment below from overflowing.
        If Not (IsNumeric(ShoTxClss.Text) AndAlso Math.Abs(CDbl(ShoTxClss.Text)) < Integer.MaxValue) Then
            f_ShoBoxErr = 5
            Exit Sub
        Else
            Dim ClsMax As Integer
            ' Val reads the number, Abs drops the sign and assigning to Integer rounds: "-12"
            ' gives 12, while "0.4" gives 0 and fails the 1 to 150 range with code 5.1.
            ClsMax = Math.Abs(Val(ShoTxClss.Text))
            If ClsMax > 150 Or ClsMax < 1 Then
                f_ShoBoxErr = 5.1
                Exit Sub
            End If

            ' Check for Exhibitors  entered with a class number > ClsMax
            pTmp_da = New OleDb.OleDbDataAdapter("SELECT * FROM Entries_tbl WHERE ClassNo > " & ClsMax, pShowConn)
            pTmp_da.Fill(pShowDS, "TmpDatSet")
            pTmp_dv = New DataView(pShowDS.Tables("TmpDatSet"))
            ' with an fill error, the table may not exsist.  Turn off error message.
            On Error Resume Next
            If pTmp_dv.Count > 0 Then
                f_ShoBoxErr = 5.2
                ' The temporary table is removed only when entries were found; when none are,
                ' TmpDatSet stays in pShowDS.
                pShowDS.Tables.Remove("TmpDatSet")
                pTmp_da.Dispose()
            Else
            End If
        End If

    End Sub
    Private Sub ShowBoxErrIcon2()
        Dim strErrMsg As String
        strErrMsg = "Text entry is too long"
        With ErrorProvider2
            ' The code picks the box: 1 to 3 share the length message, and 5, 5.1 and 5.2 all mark
            ' the class-count box.
            Select Case f_ShoBoxErr
                Case 1   ' ***** Name of Show Text Box
                    .SetError(ShoTxNam, strErrMsg)
                Case 2   ' ***** Show City Text Box
                    .SetError(ShoTxCty, strErrMsg)
                Case 3   ' ***** Show State Text Box
                    .SetError(ShoTxSta, strErrMsg)
                Case 4   ' ***** Show Date Text Box
                    .SetError(ShoTxDat, "Value does not qualify as a date")
                Case 5   ' ***** Show Class Count Text Box
                    .SetError(ShoTxClss, "Must be a numeric value")
                Case 5.1   ' ***** Show Class Count Text Box
                    .SetError(ShoTxClss, "Class number out of range")
                Case 5.2   ' ***** Show Class Count Text Box
                    .SetError(ShoTxClss, "Exhibitors exsist in higher classes")
            End Select
        End With

    End Sub
    Private Sub BoxesI_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles _
        ShoTxNam.KeyPress, ShoTxCty.KeyPress, ShoTxSta.KeyPress, ShoTxDat.KeyPress, ShoTxClss.KeyPress

        ' make RETURN act like TAB
        If e.KeyChar = Chr(Keys.Return) Then
            ' Moves focus to the next control in tab order instead of leaving Return in the box.
            SendKeys.Send("{tab}")
        Else
            ' otherwise make sure that there is no hang over error icon
            ErrorProvider2.Clear()
        End If
    End Sub
End Class
