''' <summary>
''' Shows a 15-by-10 grid of numbered labels, one per class, so the user can choose which classes
''' are in a multi-class selection and save those choices to MultiSelect_tbl. SetStage builds the
''' grid when the form loads. It greys out numbers above pTotClassUsed, marks ended classes red and
''' disables OtherExhNa rows, then restores saved selections as khaki. Clicking a label toggles it
''' between khaki and green, and f_CurChce keeps the count shown in Chosen. DoneBut_Click writes one
''' Selected flag per used class and closes the form.
''' </summary>
Public Class MultiClass

    ''' <summary>
    ''' Number of khaki (selected) labels. Every click, clear and load keeps this in step with the
    ''' colours.
    ''' </summary>
    Dim f_CurChce As Integer
    Dim f_LblAray As ArrayList = New ArrayList
    ''' <summary>
    ''' Looked up by the label's number on hover, so index n holds the name of class n.
    ''' </summary>
    Dim f_ClsNamArayM() As String

    Private Sub MultiClass_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SetStage()
    End Sub

    Private Sub DoneBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DoneBut.Click

        '8/31
        pTmp_da = New OleDb.OleDbDataAdapter("SELECT * FROM MultiSelect_tbl", pShowConn)
        pTmp_da.Fill(pShowDS, "MultiDataSet")
        pTmp_dv = New DataView(pShowDS.Tables("MultiDataSet"))

        ' Label index i-1 maps to Class_No i. Each used class needs its own MultiSelect_tbl row,
        ' because Item(0) reads the first row left by the filter.
        For i = 1 To pTotClassUsed
            Dim f_Bol As Boolean = False
            If CType(f_LblAray.Item(i - 1).BackColor, Color) = Color.Khaki Then
                f_Bol = True
                ' Only ever set to True here, never reset to False.
                pMultiSelUsed = True
            End If
            pTmp_dv.RowFilter = "Class_No = " & i
            pTmp_dv.Item(0)("Selected") = f_Bol
        Next

        pTmp_dv.RowFilter = ""
        ' Maps the adapter's default source table onto MultiDataSet, so Update writes the edited
        ' rows. The command builder generates the UPDATE command from the SELECT.
        pTmp_da.TableMappings.Add("Table", "MultiDataSet")
        Dim f_Cb As New OleDb.OleDbCommandBuilder(pTmp_da)
        Try
            pTmp_da.Update(pShowDS)
        Catch f_Exp As Exception
            MsgBox("Update Multi-Select 2 dataset failed;    " & f_Exp.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
        End Try
        f_LblAray.Clear()
        f_Cb.Dispose()
        ' Removing the table lets the next Fill under this name start empty instead of appending
        ' rows.
        pShowDS.Tables.Remove("MultiDataSet")
        pTmp_dv.Dispose()
        pTmp_da.Dispose()
        Me.Close()

    End Sub

    Private Sub Clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Clear.Click
        ' Only khaki labels are reset. Red, grey and disabled labels keep their colour.
        For i = 0 To pTotClassUsed - 1
            If CType(f_LblAray.Item(i).BackColor, Color) = Color.Khaki Then f_LblAray.Item(i).BackColor = Color.DarkSeaGreen
        Next
        f_CurChce = 0
        Chosen.Text = f_CurChce
    End Sub

#Region " Label Click & Hover Events "

    Public Sub LabelClickEventProc(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim f_Label As Label = CType(sender, Label)
        With f_Label
            ' Red labels mark ended classes, so clicks on them change nothing. Disabled labels
            ' raise no Click at all.
            If .BackColor <> Color.Red Then
                If .BackColor = Color.Khaki Then
                    .BackColor = Color.DarkSeaGreen
                    f_CurChce = f_CurChce - 1
                Else
                    .BackColor = Color.Khaki
                    f_CurChce = f_CurChce + 1
                End If
            End If
        End With
        Chosen.Text = f_CurChce
    End Sub

    Private Sub LabelHoverEventProc(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim f_Label As Label = CType(sender, Label)
        ' The ampersand is doubled so the label shows it as text instead of a mnemonic prefix.
        Dim f_ClsNam As String = Replace(f_ClsNamArayM(CInt(Val(f_Label.Text))), "&", "&&")
        LabDesc.Text = "Class " & f_Label.Text & "," & Chr(13) & Chr(10) & f_ClsNam
    End Sub

#End Region

    Private Sub MultiClass_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.MouseHover
        LabDesc.Text = ""
    End Sub

    Private Sub SetStage()
        Dim f_Lbl As Label
        Dim f_YAdd As Integer = 0
        Dim f_XAdd As Integer = 16
        Dim f_YPos As Integer = 45
        Dim f_LblNo = 1
        ReDim f_ClsNamArayM(pTotClassUsed)
        f_CurChce = 0

        ' Numbers run down each column. For example, label 23 sits at column 3, row 3, which is
        ' X=16+2*32=80 and Y=45+2*25=95.
        For x = 1 To 15
            For y = 1 To 10

                f_Lbl = New System.Windows.Forms.Label

                With f_Lbl
                    .Location = New System.Drawing.Point(f_XAdd, f_YPos + f_YAdd)
                    .Size = New System.Drawing.Size(27, 17)
                    .Name = "LBL_" & f_LblNo.ToString
                    .Text = f_LblNo.ToString
                    .BorderStyle = Windows.Forms.BorderStyle.FixedSingle
                    .TextAlign = ContentAlignment.MiddleCenter
                    .BackColor = Color.DarkSeaGreen
                    AddHandler .Click, AddressOf LabelClickEventProc
                    AddHandler .MouseHover, AddressOf LabelHoverEventProc
                    f_LblNo = f_LblNo + 1
                End With

                Me.Controls.Add(f_Lbl)
                f_LblAray.Add(f_Lbl)

                f_YAdd = f_YAdd + 25
            Next
            f_YAdd = 0
            f_YPos = 45
            f_XAdd = f_XAdd + 32
        Next

        ' Disables the unused labels. With 40 classes, indexes 40 to 149 (labels 41 to 150) turn
        ' grey.
        For i = pTotClassUsed To f_LblAray.Count - 1
            f_Lbl = CType(f_LblAray.Item(i), Label)
            f_Lbl.Enabled = False : f_Lbl.BackColor = Color.LightGray
        Next i

        P_FillArayWithClasNam(f_ClsNamArayM)

        pTmp_da = New OleDb.OleDbDataAdapter("SELECT ClassNo, ClassEnded FROM Class_tbl WHERE ClassEnded = TRUE", pShowConn)
        pTmp_da.Fill(pShowDS, "MultiClsEnded")
        pTmp_dv = New DataView(pShowDS.Tables("MultiClsEnded"))

        For i As Integer = 0 To pTmp_dv.Count - 1
            ' Converts the one-based ClassNo into a zero-based index into f_LblAray.
            Dim K As Integer = pShowDS.Tables("MultiClsEnded").Rows(i).Item("ClassNo") - 1
            f_Lbl = CType(f_LblAray.Item(K), Label)
            f_Lbl.BackColor = Color.Red
        Next
        pShowDS.Tables.Remove("MultiClsEnded")

        pTmp_da = New OleDb.OleDbDataAdapter("SELECT * FROM MultiSelect_tbl", pShowConn)
        pTmp_da.Fill(pShowDS, "MultiSelData")
        pTmp_dv = New DataView(pShowDS.Tables("MultiSelData"))

        With pShowDS.Tables("MultiSelData")
            For i As Integer = 0 To pTmp_dv.Count - 1
                Dim K As Integer = .Rows(i).Item("Class_No") - 1
                f_Lbl = CType(f_LblAray.Item(K), Label)
                ' A row that is both OtherExhNa and Selected ends up khaki, disabled and counted
                ' in f_CurChce.
                If .Rows(i).Item("OtherExhNa") = True Then
                    f_Lbl.BackColor = Color.DimGray
                    f_Lbl.Enabled = False
                End If
                If .Rows(i).Item("Selected") = True Then
                    f_Lbl.BackColor = Color.Khaki
                    f_CurChce = f_CurChce + 1
                End If
            Next
            ' Empties the rows, but the MultiSelData table itself stays in pShowDS.
            .Clear()
        End With

        pTmp_dv.Dispose() : pTmp_da.Dispose()

        Chosen.Text = f_CurChce
    End Sub

End Class
