' Edits the organization's name, address, contact details, membership fee and logo, which are kept
' in shared p-prefixed variables. Load copies those variables into the text boxes and shows the
' logo. OK runs CheckTxtBoxesO and stops on the first error, which ShowBoxErrIcon4 then flags. If
' the input is valid, OK copies the boxes back into the variables and writes them, along with the
' logo settings, to the first row of OrgData_tbl through an OleDb adapter. The logo is picked and
' previewed separately, and its path and use flag are stored only when OK saves.
Imports System.Data
Imports System.Data.OleDb


Public Class OrgDataBELTADOR

    ''' <summary>
    ''' 0 means valid, 1 to 9 name the box whose text is too long, and 10 means the fee is not
    ''' numeric. CheckTxtBoxesO sets it, and OKBut_Click and ShowBoxErrIcon4 read it.
    ''' </summary>
    Private f_OrgErr As Double
    Private f_TmpConnB As OleDbConnection


    ''' <summary>
    ''' Fills the controls from the shared variables. A fee of 25 shows as "25.00".
    ''' </summary>
    Private Sub OrgDataBELTADOR_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ErrorProvider4.Clear()

        LogoErrLbl.Visible = False

        RegToVal.Text = pRegNam
        OTxtNa.Text = pOrgName
        OTxtAd1.Text = pOrgAdd1
        OTxtAd2.Text = pOrgAdd2
        OTxtCt.Text = pOrgCity
        OTxtSt.Text = pOrgState
        OTxtZp.Text = pOrgZip
        OTxtPh.Text = pOrgPhone
        OTxtFx.Text = pOrgFax
        OTxtEm.Text = pOrgEmail
        OTxtMf.Text = Format(pOrgMemFee, "###0.00")

        LogoChkBx.Checked = pUseLogo

        'check for valid image file
        If P_CheckLogo() = True Then
            ' Image.FromFile keeps the file open until the image is disposed, which is why
            ' SetLogo_Click disposes the old image before loading another.
            LogoPic.Image = Image.FromFile(pOrgLogoPath)
        Else
            LogoErrLbl.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Closes the connection if OK processing stopped before its own Close call.
    ''' </summary>
    Private Sub OrgDataBELTADOR_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Leave
        If Not f_TmpConnB Is Nothing Then
            If f_TmpConnB.State = ConnectionState.Open Then
                f_TmpConnB.Close()
            End If
        End If
    End Sub

    Private Sub OKBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKBut.Click

        Call CheckTxtBoxesO()

        ' Only the first failing box is reported, and neither the variables nor the table are
        ' changed.
        If f_OrgErr > 0 Then
            Call ShowBoxErrIcon4()
            Exit Sub
        End If

        f_TmpConnB = P_GetOleDBConn(pBELTADORPath & "BELTADOR ns.org", M)

        Dim tmpOrgdat As New DataSet
        pTmp_da = New OleDbDataAdapter("SELECT * from OrgData_tbl", f_TmpConnB)
        pTmp_da.Fill(tmpOrgdat, "ORGDatSet")

        pOrgName = OTxtNa.Text
        pOrgAdd1 = OTxtAd1.Text
        pOrgAdd2 = OTxtAd2.Text
        pOrgCity = OTxtCt.Text
        pOrgState = OTxtSt.Text
        pOrgZip = OTxtZp.Text
        pOrgPhone = OTxtPh.Text
        pOrgFax = OTxtFx.Text
        pOrgEmail = OTxtEm.Text
        ' CDbl reads the text with the current culture, so "1,234.50" saves as 1234.5.
        ' Math.Abs turns "-12.50" into 12.5, so the fee is never stored negative.
        pOrgMemFee = Math.Abs(CDbl(OTxtMf.Text))

        ' Expects the organization record as the first row. An empty table makes Rows(0) throw.
        With tmpOrgdat.Tables("ORGDatSet").Rows(0)
            .Item("OrgName") = pOrgName
            .Item("OrgAdd1") = pOrgAdd1
            .Item("OrgAdd2") = pOrgAdd2
            .Item("OrgCity") = pOrgCity
            .Item("OrgState") = pOrgState
            .Item("OrgZip") = pOrgZip
            .Item("OrgPhone") = pOrgPhone
            .Item("OrgEmail") = pOrgEmail
            .Item("OrgFax") = pOrgFax
            .Item("OrgMemFee") = pOrgMemFee

            ' These two come from SetLogo_Click and LogoChkBx rather than from the text boxes.
            .Item("OrgLogo") = pOrgLogoPath
            .Item("UseLogo") = pUseLogo
        End With

        'now update the organization data file with any changes
        Try
            ' The command builder derives the UPDATE from the SELECT, which requires the table to
            ' have a primary key or unique column.
            Dim tmpCB As New OleDbCommandBuilder(pTmp_da)
            pTmp_da.UpdateCommand = tmpCB.GetUpdateCommand
            pTmp_da.Update(tmpOrgdat.Tables("ORGDatSet"))
            tmpCB.Dispose()
        Catch ex As Exception
            ' The shared variables already hold the new values even when this update fails.
            MsgBox("Update Org. data dataset failed;  " & ex.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
        End Try
        tmpOrgdat.Clear()
        tmpOrgdat.Dispose()

        f_TmpConnB.Close()

        Me.Close()

    End Sub

    Private Sub CanButt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CanButt.Click
        Me.Close()
    End Sub

    Private Sub CheckTxtBoxesO()

        f_OrgErr = 0

        If Len(OTxtNa.Text) > 50 Then
            f_OrgErr = 1
            Exit Sub
        End If


        If Len(OTxtAd1.Text) > 40 Then
            f_OrgErr = 2
            Exit Sub
        End If

        If Len(OTxtAd2.Text) > 40 Then
            f_OrgErr = 3
            Exit Sub
        End If

        If Len(OTxtCt.Text) > 30 Then
            f_OrgErr = 4
            Exit Sub
        End If


        If Len(OTxtSt.Text) > 30 Then
            f_OrgErr = 5
            Exit Sub
        End If

        If Len(OTxtZp.Text) > 15 Then
            f_OrgErr = 6
            Exit Sub
        End If
        If Len(OTxtPh.Text) > 20 Then
            f_OrgErr = 7
            Exit Sub
        End If
        If Len(OTxtFx.Text) > 20 Then
            f_OrgErr = 8
            Exit Sub
        End If
        If Len(OTxtEm.Text) > 40 Then
            f_OrgErr = 9
            Exit Sub
        End If
        ' An empty fee box is not numeric, so it gives code 10.
        If Not IsNumeric(OTxtMf.Text) Then
            f_OrgErr = 10
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' The icon stays until the next non-Enter keypress in any of the ten boxes clears the
    ''' provider.
    ''' </summary>
    Private Sub ShowBoxErrIcon4()

        Dim ttxt As String
        ttxt = "Text is too long"

        With ErrorProvider4
            Select Case f_OrgErr
                Case 1
                    .SetError(OTxtNa, ttxt)
                Case 2
                    .SetError(OTxtAd1, ttxt)
                Case 3
                    .SetError(OTxtAd2, ttxt)
                Case 4
                    .SetError(OTxtCt, ttxt)
                Case 5
                    .SetError(OTxtSt, ttxt)
                Case 6
                    .SetError(OTxtZp, ttxt)
                Case 7
                    .SetError(OTxtPh, ttxt)
                Case 8
                    .SetError(OTxtFx, ttxt)
                Case 9
                    .SetError(OTxtEm, ttxt)
                Case 10
                    .SetError(OTxtMf, "Must be a numeric value")
            End Select
        End With

    End Sub

    ''' <summary>
    ''' Shared by all ten text boxes. Enter moves focus to the next control, and any other key
    ''' clears every error icon.
    ''' </summary>
    Private Sub OTxtEm_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles OTxtMf.KeyPress, OTxtFx.KeyPress, OTxtEm.KeyPress, OTxtZp.KeyPress, OTxtCt.KeyPress, OTxtSt.KeyPress, OTxtAd1.KeyPress, OTxtAd2.KeyPress, OTxtPh.KeyPress, OTxtNa.KeyPress

        If e.KeyChar = Chr(13) Then
            SendKeys.Send("{tab}")
        Else
            ErrorProvider4.Clear()
        End If

    End Sub


    Private Sub SetLogo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetLogo.Click
        Dim tfile As String
        tfile = ""
        LogoErrLbl.Visible = False

        'start browse from current path
        With OpenLogoDlg
            ' Opens the dialog at the current logo file.
            .FileName = pOrgLogoPath
            .Filter = "JPEG Files (*.jpeg)|*.jpg;*.jpeg|Image Files (*.bmp)|*.bmp| All Files (*.*)|*.*"
            .FilterIndex = 1
            If .ShowDialog = DialogResult.OK Then
                tfile = .FileName
            End If
        End With
        If tfile <> "" Then
            ' Disposing the old image releases its file before a new one is loaded. If the chosen
            ' file is missing, the box stays empty and the error label shows.
            Dim oldImg As Image = LogoPic.Image
            LogoPic.Image = Nothing
            If oldImg IsNot Nothing Then oldImg.Dispose()
            Try
                If P_FileExists(tfile) Then
                    pOrgLogoPath = tfile
                    LogoPic.Image = Image.FromFile(pOrgLogoPath)
                Else
                    LogoErrLbl.Visible = True
                End If
            Catch ex As Exception
                MsgBox("Open image file failed;  " & ex.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
                LogoErrLbl.Visible = True
            End Try
        End If


    End Sub

    ''' <summary>
    ''' Changes the shared flag at once, so it holds even if Cancel is pressed. Only OK writes it to
    ''' the table.
    ''' </summary>
    Private Sub LogoChkBx_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LogoChkBx.CheckedChanged
        pUseLogo = LogoChkBx.Checked
    End Sub
End Class
