' A search dialog that turns one search word into an OR-joined filter over whichever fields are
' checked. It hands the word and filter to the rest of the program through the shared variables
' pSWhold, pSW, pSrchFltr, pIdidSearch and pDidSrchWithNil. The OK button is enabled only while at
' least one box is checked. If the class-number field is checked and the word is not numeric, the
' dialog stays open and a timer blinks PicBox1 as a warning.
Option Explicit On

Imports System.Windows.Forms
Imports System

Public Class SearchDlg

    Dim f_NotNum As Boolean
    Dim f_Activated As Boolean


    Private Sub SearchDlg_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated

        If f_Activated Then Exit Sub
        f_Activated = True

        SrchTxt.Text = pSWhold

        ' Activated runs each time the dialog regains focus, so a flag limits these defaults to
        ' the first activation after the dialog opens.
        ExhNumChk.Checked = True    'Default 

        OKcom.Enabled = True

        SrchTxt.Focus()

    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKcom.Click

        Dim m_Criteria As String = ""
        Dim [xOr] As String = " OR "

        pSWhold = SrchTxt.Text      'Store it for next time
        pSW = pSWhold
        pSrchFltr = ""

        ' Single quotes are doubled so the word stays inside each quoted LIKE literal, so O'Neil
        ' becomes O''Neil.
        Dim m_SW As String = Replace(pSW, "'", "''")

        If ExhNameChk.Checked = True Then
            m_Criteria = m_Criteria & "ShowExhNam LIKE '*" & m_SW & "*'" & [xOr]
        End If

        If ExhNumChk.Checked = True Then
            m_Criteria = m_Criteria & "ShowExhNo LIKE '*" & m_SW & "*'" & [xOr]
        End If

        If HorNamChk.Checked = True Then
            m_Criteria = m_Criteria & "HorseName LIKE '*" & m_SW & "*'" & [xOr]
        End If

        If RegChk.Checked = True Then
            m_Criteria = m_Criteria & "RegNo LIKE '*" & m_SW & "*'" & [xOr]
        End If

        If ClasChk.Checked = True Then
            ' Exiting here skips setting DialogResult, so the dialog stays open and pSrchFltr
            ' stays empty, although pSWhold and pSW were already updated.
            If Not IsNumeric(pSW) Then
                f_NotNum = True
                Timer1.Start()
                Exit Sub
            Else
                ' The class number is compared numerically and written with InvariantCulture, so
                ' the decimal separator is always a dot whatever the locale; "12" gives ClassNo =
                ' 12.
                m_Criteria = m_Criteria & "ClassNo  = " & CDbl(pSW).ToString(System.Globalization.CultureInfo.InvariantCulture) & [xOr]
            End If
        End If

        If MemChk.Checked = True Then
            m_Criteria = m_Criteria & "MemberNumber  LIKE '*" & m_SW & "*'" & [xOr]
        End If

        If ExhPhChk.Checked = True Then
            m_Criteria = m_Criteria & "ExhibitorPhone LIKE '*" & m_SW & "*'" & [xOr]
        End If

        If OwnNamChk.Checked = True Then
            m_Criteria = m_Criteria & "OwnerName LIKE '*" & m_SW & "*'" & [xOr]
        End If

        If OwnStaChk.Checked = True Then
            m_Criteria = m_Criteria & "OwnerState LIKE '*" & m_SW & "*'" & [xOr]
        End If

        If AmatChk.Checked = True Then
            m_Criteria = m_Criteria & "AmateurNo LIKE '*" & m_SW & "*'" & [xOr]
        End If

        If MiscChk.Checked = True Then
            m_Criteria = m_Criteria & "MiscID LIKE '*" & m_SW & "*'" & [xOr]
        End If

        If EmailChk.Checked = True Then
            m_Criteria = m_Criteria & "Email LIKE '*" & m_SW & "*'" & [xOr]
        End If

        If pSW <> "" Then
            ' This drops the final four characters, the trailing " OR ", so "A OR B OR " becomes
            ' "A OR B". An empty word leaves the filter empty.
            pSrchFltr = Mid(m_Criteria, 1, Len(m_Criteria) - 4)
        End If

        pIdidSearch = True

        If pSW = "" Then pDidSrchWithNil = True

        Me.DialogResult = DialogResult.OK

        Me.Close()

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CanCom.Click

        Me.DialogResult = DialogResult.Cancel

        Me.Close()

    End Sub

    ''' <summary>
    ''' Each tick toggles the picture: a visible picture is hidden, and a hidden one is shown again
    ''' while f_NotNum is set. Once the flag clears, the timer stops on the first tick that finds
    ''' the picture hidden.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        If PicBox1.Visible = True Then
            PicBox1.Visible = False
            Exit Sub
        End If

        If f_NotNum = True Then
            PicBox1.Visible = True
            Exit Sub
        End If

        Timer1.Stop()

    End Sub

    Private Sub ClasChk_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClasChk.CheckedChanged
        ' Clearing the flag here is the only way the blinking stops.
        f_NotNum = False
    End Sub

    Private Sub CatchCheckBxs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles ExhNameChk.Click, ExhNumChk.Click, HorNamChk.Click, RegChk.Click, ClasChk.Click, _
    MemChk.Click, ExhPhChk.Click, OwnNamChk.Click, OwnStaChk.Click, AmatChk.Click, MiscChk.Click, _
    EmailChk.Click, PicBox1.Click

        ' PicBox1 shares this handler, so clicking the warning picture also re-checks the OK
        ' state.
        OKcom.Enabled = False

        Dim CkVal As Integer

        ' Converting True to Integer gives -1, so each subtraction adds one and CkVal counts the
        ' checked boxes; two checked boxes give 2.
        CkVal -= ExhNameChk.Checked
        CkVal -= ExhNumChk.Checked
        CkVal -= HorNamChk.Checked
        CkVal -= RegChk.Checked

        CkVal -= ClasChk.Checked
        CkVal -= MemChk.Checked
        CkVal -= ExhPhChk.Checked

        CkVal -= OwnNamChk.Checked
        CkVal -= OwnStaChk.Checked

        CkVal -= AmatChk.Checked
        CkVal -= MiscChk.Checked
        CkVal -= EmailChk.Checked

        If CkVal > 0 Then OKcom.Enabled = True

    End Sub

    Private Sub SrchTxt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SrchTxt.KeyPress
        ' Enter submits the search, and Handled stops the key from reaching the text box.
        If e.KeyChar = ChrW(Keys.Return) Then
            OKcom.PerformClick()
            e.Handled = True
        End If
    End Sub

End Class
