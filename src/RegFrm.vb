Public Class RegFrm
    ''' <summary>
    ''' Connection opened by Write2Org for the organisation database; the Leave handler also closes
    ''' it if it is still open.
    ''' </summary>
    Private f_TmpConnC As OleDb.OleDbConnection
    ''' <summary>
    ''' In demo mode the name and key boxes stay editable for entry; otherwise the form shows the
    ''' stored registered name with a masked key, locks both boxes and enables only the unregister
    ''' button.
    ''' </summary>
    Private Sub RegFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RegNamBx.Select()
        If pDemMod Then
            RegNamBx.Focus()
        Else
            RegNamBx.Text = pRegNam
            RegKeyBx.Text = "****-****-****-****-****"
            RegNamBx.Enabled = False
            RegKeyBx.Enabled = False
            UnReg.Enabled = True
            OKcom.Enabled = False
        End If
    End Sub

    Private Sub RegFrm_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Leave
        ' Checking for Nothing first lets the form be left before any database write without
        ' throwing.
        If Not f_TmpConnC Is Nothing AndAlso f_TmpConnC.State = ConnectionState.Open Then f_TmpConnC.Close()
    End Sub

    Private Sub RegNamBx_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegNamBx.TextChanged
        ' OK is enabled only when the key has more than 10 characters and the name has 10 to 35
        ' characters; for example, a 9-character name keeps OK disabled whatever the key. Both
        ' TextChanged handlers run this same test, so editing either box re-evaluates it.
        If Len(RegKeyBx.Text) > 10 And Len(RegNamBx.Text) > 9 And Len(RegNamBx.Text) < 36 Then
            OKcom.Enabled = True
        Else
            OKcom.Enabled = False
        End If
    End Sub

    Private Sub RegKeyBx_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegKeyBx.TextChanged
        If Len(RegKeyBx.Text) > 10 And Len(RegNamBx.Text) > 9 And Len(RegNamBx.Text) < 36 Then
            OKcom.Enabled = True
        Else
            OKcom.Enabled = False
        End If
    End Sub

    Private Sub OKcom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKcom.Click
        Dim wRegKey As String, wRegNum As String
        ' Dashes are stripped before decoding, so the key can be typed with or without its
        ' grouping.
        wRegKey = RegKeyBx.Text.Replace("-", "")
        wRegNum = P_DecdRegNam(wRegKey)
        ' The key is accepted when the entered name begins with the string decoded from the key;
        ' for example, a decoded "Smith" matches the name "Smith Stables".
        If Mid(RegNamBx.Text, 1, Len(wRegNum)) = wRegNum Then
            'Valid registered version
            Dim wRevStr As String = ""
            Dim wErr As Boolean
            ' The name is saved to the global and to the organisation record before the key is
            ' written to the registry.
            pRegNam = RegNamBx.Text
            Write2Org(pRegNam)
            wRegKey = P_RevStr(wRegKey)
            ' Problems from the three registry writes are reported only through wRevStr, which is
            ' shown once after all of them.
            wErr = P_WriteToReg(Microsoft.Win32.RegistryHive.LocalMachine, "SOFTWARE\System Tech\System Data\", "Data link", wRegKey, wRevStr)
            wErr = P_WriteToReg(Microsoft.Win32.RegistryHive.LocalMachine, "SOFTWARE\System Tech\System Data\", "IO Modules", "A2A08-49E9C-A1B45-3D1CF-8ECCA-9CD91-8B", wRevStr)
            wErr = P_WriteToReg(Microsoft.Win32.RegistryHive.LocalMachine, "SOFTWARE\System Tech\System Data\", "Runtime", "7D80D-499AF-A062A-6DDCD-9DE29-6D688", wRevStr)
            If wRevStr <> "" Then MsgBox("[Reg access error wErr]  " & wRevStr, MsgBoxStyle.Information, "Horse Show Assistant")
            ' Called after the registry writes so that it reads the newly stored values.
            P_ChkRegVal()
            MsgBox("Registration Key Accepted", MsgBoxStyle.Information, "Horse Show Assistant")
        Else
            MsgBox("Invalid Registration Key", MsgBoxStyle.Critical, "Horse Show Assistant")
        End If
        ' The form closes whether or not the key was accepted.
        Me.Close()
    End Sub

    Private Sub CanCom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CanCom.Click
        Me.Close()
    End Sub

    Private Sub UnReg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UnReg.Click
        If MsgBox("Delete registration on this PC", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Horse Show Assistant") _
                = MsgBoxResult.Yes Then
            If MsgBox("This will toggle BELTADOR back to Demo mode;  Are you sure ?", MsgBoxStyle.Question + MsgBoxStyle.Critical + MsgBoxStyle.YesNo, "Horse Show Assistant") _
                = MsgBoxResult.Yes Then
                Dim RegKey As Microsoft.Win32.RegistryKey
                ' The key is opened for writing because a value is deleted; only "Data link" is
                ' removed, and the other two values remain.
                RegKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\System Tech\System Data\", True)
                RegKey.DeleteValue("Data link")
                RegKey.Close()
                ' The organisation record is reset first; the boxes are then cleared and unlocked,
                ' and Main's registration label and demo indicator are updated.
                Write2Org("Demo org")
                RegNamBx.Text = ""
                RegKeyBx.Text = ""
                RegNamBx.Enabled = True
                RegKeyBx.Enabled = True
                UnReg.Enabled = False
                pRegNam = "Unregistered"
                Main.RegDeclare.Text = "Registered to:  " & pRegNam
                Main.DemModLbl.Visible = True
                pDemMod = True
            End If
        End If
    End Sub

    Private Sub Write2Org(ByVal RegDatVal As String)
        f_TmpConnC = P_GetOleDBConn(pBELTADORPath & "BELTADOR ns.org", M)
        Dim RegDat As New DataSet
        pTmp_da = New OleDb.OleDbDataAdapter("SELECT RegName,OrgName from OrgData_tbl", f_TmpConnC)
        pTmp_da.Fill(RegDat, "RegDatSet")
        ' Only the first row of OrgData_tbl is changed, and this happens outside the Try block.
        With RegDat.Tables("RegDatSet").Rows(0)
            .Item("RegName") = RegDatVal
        End With
        ' The command builder generates the UPDATE statement from the adapter's SELECT text.
        Dim eCommandBuilder As New OleDb.OleDbCommandBuilder(pTmp_da)
        pTmp_da.UpdateCommand = eCommandBuilder.GetUpdateCommand
        Try
            pTmp_da.Update(RegDat.Tables("RegDatSet"))
        Catch ex As Exception
            MsgBox("Update Org Reg data dataset failed;  " & ex.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
        End Try
        RegDat.Clear()
        RegDat.Dispose()
        eCommandBuilder.Dispose()
        f_TmpConnC.Close()
        ' Because this closes the form, both the OK path and the unregister path end with the form
        ' closed.
        Me.Close()
    End Sub
End Class
