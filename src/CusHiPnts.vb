' A form shows a 15-by-10 grid of numbered labels, one per class, lets the user pick classes, and
' writes each class's selected state to BadPoints_tbl. SetStage1 builds the grid on load. It greys
' out labels beyond pTotClassUsed and paints Maroon the labels of classes that have not ended. The
' label BackColor holds the selection state: Khaki is chosen, Sienna is unchosen, and Maroon
' ignores clicks. f_CurChce counts the Khaki labels and is echoed in Chosen. DoneBut reads the
' colours back into the database.
Imports System.Data.OleDb
Public Class CusHiPnts
    ''' <summary>
    ''' Running count of Khaki labels, kept in step by every handler that changes a colour.
    ''' </summary>
    Dim f_CurChce As Integer
    Dim f_LblAray As ArrayList = New ArrayList()
    ''' <summary>
    ''' Class names indexed by class number, so index 0 goes unused and the upper bound is
    ''' pTotClassUsed.
    ''' </summary>
    Dim f_ClsNamArayM() As String

    Private Sub BadHiPnts_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Reset the shared results first, so closing the form without Done leaves pCusDlgRet
        ' False.
        pCusDlgRet = False
        pCusDivRepDecTxt = ""

        SetStage1()

    End Sub


    Private Sub DoneBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DoneBut.Click


        pTmp_da = New OleDbDataAdapter("SELECT * FROM BadPoints_tbl", pShowConn)
        pTmp_da.Fill(pShowDS, "BadPontsDS")

        pTmp_dv = New DataView(pShowDS.Tables("BadPontsDS"))

        'go through the classes and record the selected state of each class
        For j As Integer = 1 To pTotClassUsed
            Dim SelState As Boolean = False

            'check the color of the label to see if it's been selected
            Select Case CType(f_LblAray.Item(j - 1), Label).BackColor
                Case Color.Khaki
                    SelState = True
            End Select

            ' Narrow the view to class j's row and set BdSelected on the first match.
            pTmp_dv.RowFilter = "BdClass_No = " & j
            pTmp_dv.Item(0)("BdSelected") = SelState
        Next

        pTmp_dv.RowFilter = ""
        ' The mapping makes Update on the whole dataset write to this table, and the command
        ' builder derives the update commands from the SELECT.
        pTmp_da.TableMappings.Add("Table", "BadPontsDS")
        Dim cb As OleDbCommandBuilder = New OleDbCommandBuilder(pTmp_da)

        Try
            pTmp_da.Update(pShowDS)
        Catch ex As Exception
            MsgBox("Update Custom Points dataset failed;    " & ex.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
        End Try

        f_LblAray.Clear()

        cb.Dispose()
        ' Dropping the table means the next Fill starts fresh instead of merging into old rows.
        pShowDS.Tables.Remove("BadPontsDS")
        pTmp_dv.Dispose()
        pTmp_da.Dispose()

        If f_CurChce > 0 Then pCusDlgRet = True

        Me.Close()
    End Sub
    Private Sub Clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Clear.Click
        Dim i As Integer


        For i = 0 To pTotClassUsed - 1
            ' Only Khaki labels are reset; Maroon and LightGray labels keep their colour.
            Select Case CType(f_LblAray.Item(i), Label).BackColor
                Case Color.Khaki
                    CType(f_LblAray.Item(i), Label).BackColor = Color.Sienna
            End Select
        Next
        f_CurChce = 0
        Me.Chosen.Text = f_CurChce
    End Sub

    Private Sub SelAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelAll.Click

        Dim i As Integer

        For i = 0 To pTotClassUsed - 1
            With CType(f_LblAray.Item(i), Label)
                Select Case .BackColor
                    ' Only Sienna labels are converted, so labels that are already chosen are not
                    ' counted twice.
                    Case Color.Sienna
                        .BackColor = Color.Khaki
                        f_CurChce = f_CurChce + 1
                End Select
            End With

        Next

        Me.Chosen.Text = f_CurChce

    End Sub
    Sub LabelClickEventProc(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim clkLbl As Label = CType(sender, Label)

        With clkLbl
            ' Maroon is tested first, so classes that have not ended cannot be chosen; Case Else
            ' covers Sienna.
            Select Case .BackColor
                Case Color.Maroon
                    Exit Select
                Case Color.Khaki
                    .BackColor = Color.Sienna
                    f_CurChce = f_CurChce - 1
                    Exit Select
                Case Else
                    .BackColor = Color.Khaki
                    f_CurChce = f_CurChce + 1
                    Exit Select
            End Select
        End With
        Me.Chosen.Text = f_CurChce

    End Sub
    Private Sub LabelHoverEventProc(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim hoverLbl As Label = CType(sender, Label)
        Dim LclStr As String

        'due to labels confusing windoze with &character, need to convert any & to &&
        LclStr = Replace(f_ClsNamArayM(Val(hoverLbl.Text)), "&", "&&")
        Me.LabDesc.Text = "Class " & hoverLbl.Text & "," & ControlChars.CrLf & LclStr

    End Sub
    Private Sub MultiClass_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.MouseHover
        Me.LabDesc.Text = ""
    End Sub

    Private Sub SetStage1()
        Dim xpos As Integer = 0
        Dim ypos As Integer = 16
        Dim baseypos As Integer = 45
        Dim bnum As Integer = 1
        Dim i, j As Integer
        Dim CurLbl As Label

        ReDim f_ClsNamArayM(pTotClassUsed)

        f_CurChce = 0
        For i = 1 To 15

            For j = 1 To 10

                CurLbl = New Label
                With CurLbl
                    ' ypos is the horizontal coordinate and xpos the vertical one. Each inner loop
                    ' fills one column of 10 labels, 25 pixels apart, and columns are 32 pixels
                    ' apart. For example, label 11 lands at (48,45).
                    .Location = New Point(ypos, baseypos + xpos)
                    .Size = New System.Drawing.Size(27, 17)
                    .Name = "LBL_" & bnum.ToString
                    .Text = bnum.ToString
                    .BorderStyle = BorderStyle.FixedSingle
                    .TextAlign = ContentAlignment.MiddleCenter

                    .BackColor = Color.Sienna
                    AddHandler .Click, AddressOf LabelClickEventProc
                    AddHandler .MouseHover, AddressOf LabelHoverEventProc

                End With
                bnum = bnum + 1

                Me.Controls.Add(CurLbl)
                f_LblAray.Add(CurLbl)
                xpos = xpos + 25


            Next
            xpos = 0
            baseypos = 45
            ypos = ypos + 32
        Next

        P_FillArayWithClasNam(f_ClsNamArayM)

        'Go through array from pTotClassUsed+1 to 150 and disable these buttons
        For i = pTotClassUsed To (f_LblAray.Count - 1)
            CurLbl = f_LblAray.Item(i)
            CurLbl.Enabled = False
            CurLbl.BackColor = Color.LightGray
        Next

        'Mark any boxes that are associated with classes that have not ended
        pTmp_da = New OleDbDataAdapter("SELECT ClassNo, ClassEnded FROM Class_tbl WHERE ClassEnded = False", pShowConn)
        pTmp_da.Fill(pShowDS, "BadPtClsEnded")

        pTmp_dv = New DataView(pShowDS.Tables("BadPtClsEnded"))

        For j = 0 To (pTmp_dv.Count - 1)
            ' The view is unfiltered, so its count matches the table rows; ClassNo minus 1 gives
            ' the label index.
            i = pShowDS.Tables("BadPtClsEnded").Rows(j).Item("ClassNo") - 1
            Dim Lbox As Label
            Lbox = CType(f_LblAray.Item(i), Label)
            ' Disabled labels stay grey even when their class has not ended.
            If Lbox.BackColor <> Color.LightGray Then Lbox.BackColor = Color.Maroon

        Next

        pShowDS.Tables.Remove("BadPtClsEnded")
        pTmp_dv.Dispose()
        pTmp_da.Dispose()

        Me.Chosen.Text = f_CurChce

    End Sub

    Private Sub DescTxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DescTxt.Click
        Dim LclTxt As String = InputBox("Enter description text for report", "Horse Show Assistant")

        ' An empty entry, which is also what Cancel returns, keeps the previous description.
        If LclTxt <> "" Then pCusDivRepDecTxt = LclTxt

    End Sub

End Class
