' Fills each detail row of the results report with a member name and three judge values looked up
' from the databases, shades alternating rows, and numbers the pages. The DataFetch handler fills
' the shared dataset, filters it with a DataView, writes the text boxes, then removes the
' temporary table. Page numbering relies on ReportStart resetting the counter before any footer
' initializes.
Imports System.Data.OleDb

Public Class RptMosRsltSht
    Inherits dbAutoTrack.DataReports.Design.dbATReport
    ''' <summary>
    ''' Flips on each detail section only while pShadeRows is set, so shading alternates row by row.
    ''' </summary>
    Private altRow As Boolean
    Private pageno As Integer

    Private Sub MosRsltDetail_DataFetch(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DataFetch
        Dim Clss As String
        Dim MemNam As String = ""

        If Not IsDBNull(GetCurrentDBValue("MemberNumber")) Then      'get member name
            Dim MemNum As String = GetCurrentDBValue("MemberNumber")
            pMemConn = P_GetOleDBConn(pBELTADORPath & "BELTADOR ns.org", M)
            pTmp_da = New OleDbDataAdapter("SELECT * FROM Members_tbl", pMemConn)
            pTmp_da.Fill(pShowDS, "FndMemNam")
            pTmp_dv = New DataView(pShowDS.Tables("FndMemNam"))
            ' The whole members table is loaded and the member number is matched here as a quoted
            ' string.
            pTmp_dv.RowFilter = "MemNum = '" & MemNum & "'"
            If pTmp_dv.Count = 0 Then
                ' No matching member shows "---", while a null member number leaves the name
                ' empty.
                MemNam = "---"
            Else
                On Error Resume Next
                MemNam = pTmp_dv(0)("MemNam")
            End If
            ' Removing the table lets the next row's Fill create "FndMemNam" afresh instead of
            ' adding rows to the old table.
            pShowDS.Tables.Remove("FndMemNam")
            pTmp_dv.RowFilter = ""
            pTmp_dv.Dispose()
            pMemConn.Close()
        End If
        Dt8.Value = MemNam
        'use exhibitor number to find judges, may change
        Dim J1 As String = "--"
        Dim J2 As String = "--"
        Dim J3 As String = "--"

        Dim ExhNo As String = GetCurrentDBValue("ShowExhNo") 'get exh to use to find judges
        Clss = GetCurrentDBValue("PrintClassM")

        ' History rows for the class come from the parameterised query, and the exhibitor number
        ' is matched in the view.
        pTmp_da = New OleDbDataAdapter("SELECT * FROM MosRsltHist_tbl WHERE MosRsltClass = ?", pShowConn)
        pTmp_da.SelectCommand.Parameters.AddWithValue("?", Clss)
        pTmp_da.Fill(pShowDS, "TmpRS")
        pTmp_dv = New DataView(pShowDS.Tables("TmpRS"))
        pTmp_dv.RowFilter = "MosRsltExhNo = '" & ExhNo & "'"
        If pTmp_dv.Count > 0 Then
            On Error Resume Next
            J1 = pTmp_dv(0)("Jud1")
            ' A judge stored as "0" prints "---", and with no history row the "--" defaults
            ' remain.
            If J1 = "0" Then J1 = "---"
            J2 = pTmp_dv(0)("Jud2")
            If J2 = "0" Then J2 = "---"
            J3 = pTmp_dv(0)("Jud3")
            If J3 = "0" Then J3 = "---"
        End If
        Dt11.Value = J1
        Dt12.Value = J2
        Dt13.Value = J3

        pShowDS.Tables.Remove("TmpRS")
        pTmp_dv.RowFilter = ""
        pTmp_dv.Dispose()

    End Sub

#Region " Report Designer Generated Code "

    Private Sub Detail_Initialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Initialize
        If Not pShadeRows Then Exit Sub
        If altRow Then
            Me.Detail.BackColor = pHSAgray
            altRow = False
        Else
            Me.Detail.BackColor = System.Drawing.Color.Transparent
            altRow = True
        End If
    End Sub

    Private Sub This_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        pageno = 1
    End Sub

    Private Sub PageFooter_Initialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageFooter.Initialize
        ' The first footer reads "Page 1 of " plus MaxPages, after which the counter becomes 2.
        lblPageNo.Text = "Page " & pageno.ToString & " of " & MaxPages.ToString
        pageno += 1
    End Sub

    Private Sub PageHeader_OnPrint(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.OnPrint
        pLstClsPrtd = pClass2Print
    End Sub
#End Region

End Class
