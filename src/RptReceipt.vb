''' <summary>
''' Lays out a receipt report grouped by fee type, driven by report events. When each fee group
''' header initializes, it reads the current group's InvType and SumOfExtended, makes the
''' group-invoice controls visible again, then renames the heading, relabels the columns and hides
''' controls according to the type. Each record fetch sets a DQ marker on payout rows, and the group
''' footer can show a payout alert. ReportStart resets the page counter that each page footer prints
''' and then advances.
''' </summary>
Public Class RptReceipt

    Dim pageno As Integer

    Private Sub FeeGroup_Initialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles FeeGroup.Initialize

        Dim vSum, vGroupName, vFGName   As Object

        vSum = GetCurrentDBValue("SumOfExtended")
        vGroupName = GetCurrentDBValue("InvType")

        ' A null type falls through every Case below, so the heading reads "-Error-" with all
        ' controls visible.
        If IsDBNull(vGroupName) Then vGroupName = "-Error-"

        ' Set all of the Controls on a Group Invoice VISIBLE
        IOS1.Visible = True
        IOS4.Visible = True
        IOS5.Visible = True
        IOS6.Visible = True
        SecTotLabl.Visible = True
        GrpSub.Visible = True
        QtyLabl.Visible = True
        AmtLabl.Visible = True
        Ext1Labl.Visible = True
        Ext2Labl.Visible = True
        PaidLabl.Visible = True

        ' Any value not listed keeps its raw text as the heading, and Desc1 and Desc2 keep
        ' whatever text they held before.
        Select Case vGroupName

            Case "aaRiders"

                vGroupName = "Riders"

                ' Set all of the Controls on a Group Invoice INVISIBLE
                IOS1.Visible = False
                IOS4.Visible = False
                IOS5.Visible = False
                IOS6.Visible = False
                SecTotLabl.Visible = False
                GrpSub.Visible = False
                QtyLabl.Visible = False
                AmtLabl.Visible = False
                Ext1Labl.Visible = False
                Ext2Labl.Visible = False
                PaidLabl.Visible = False

                Desc1.Text = "Class"
                Desc2.Text = "Exhibitor Name"

            Case "Class"

                vGroupName = "Class Fees"
                Desc1.Text = "Class"
                Desc2.Text = "Description"

            Case "Extra"

                vGroupName = "Grounds Fees"
                Desc1.Text = "Description"
                Desc2.Text = ""

            Case "Pay"

                vGroupName = "Payouts"
                Desc1.Text = "Class"
                Desc2.Text = "Place"
                PaidLabl.Visible = False

        End Select

        GroupDec.Text = vGroupName
        ' The invoice total comes from pChkOutBalAmt, not from this group's data, so every group
        ' shows the same total.
        vFGName = Format(pChkOutBalAmt, "###0.00")

        ' A null sum prints as 0.00.
        If IsDBNull(vSum) Then vSum = 0
        vSum = Convert.ToDecimal(vSum)
        GrpSub.Value = Format(vSum, "#,##0.00")
        If IsDBNull(vFGName) Then vFGName = 0
        vFGName = Convert.ToDecimal(vFGName)
        InvTot.Text = Format(vFGName, "#,##0.00")

    End Sub

    Private Sub Orders_DataFetch(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DataFetch

        IOS7DQ.Value = ""
        If GetCurrentDBValue("InvType") = "Pay" Then
            If Not IsDBNull(GetCurrentDBValue("InvTime")) Then
                ' Only an exact text match sets the marker; any other time leaves it blank from
                ' the reset above.
                If GetCurrentDBValue("InvTime") = "59:59.999" Then IOS7DQ.Value = "DQ"
            End If
        End If

    End Sub

    Private Sub FeeGroupFooter_Initialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles FeeGroupFooter.Initialize

        Dim vGroupName As Object

        vGroupName = GetCurrentDBValue("InvType")

        Select Case vGroupName
            Case "Pay"

                ' The alert's visibility copies pNotAllClsEnded; footers for other types leave it
                ' unchanged.
                PayoutAlertL.Visible = pNotAllClsEnded

        End Select

    End Sub

    Private Sub This_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        pageno = 1
        RptLogo.Visible = pUseLogo
    End Sub

    Private Sub PageFooter_Initialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageFooter.Initialize
        lblPageNo.Text = "Page " + pageno.ToString + " of " + MaxPages.ToString
        ' The counter advances after printing, so the first footer reads "Page 1 of" MaxPages.
        pageno = pageno + 1
    End Sub

End Class
