Imports GARVEBEX

<Collection("UI")>
Public Class CheckoutTests
    ''' <summary>
    ''' Exhibitor 101 (shown on Main, added last) in classes 1 ($20), 2 ($15) and 3 (no fee), with
    ''' 2 stalls at $30 (two equal charges) and 1 shavings at $8; class 1 ended with $25 paid to 101. Exhibitor 900 has
    ''' grounds fees only (3 shavings).
    ''' </summary>
    Private Shared Sub Setup()
        ' Exhibitor 102 enters class 1 only, so 102 holds the one entry that checkout never marks
        ' paid.
        ShowWith("102/1", "101/1", "101/2", "101/3")
        Fees()
        ' Four fee rows in FeeRecID order: two stalls and one shavings for 101, then 900's three
        ' shavings on a single row. The FeePaid check later reads them in this order. Having 900's
        ' quantity of 3 on one row is what shows FeeCnt counting quantities rather than rows.
        Exec(pCurShowName, "INSERT INTO Fees_tbl (FeeQty, FeeExhNum, FeeID) VALUES (1, '101', 1), (1, '101', 1), (1, '101', 2), (3, '900', 2)")
        SetClass(1, 20) : SetClass(2, 15)
        Schedule("PaySch_tbl", "P2", 25, 10)
        SetPayRule(False, 0, 1)
        SetPlaces(1, "101", 1, "102", 2)
        ' Only class 1 is ended, so checkout reports pNotAllClsEnded and the payout so far is the
        ' single -25.00.
        EndCls(1)
    End Sub

    Private Shared Sub Fees()
        Exec(pCurShowName, "UPDATE FeeNams_tbl SET FeeDesc = ?, FeeAmt = ? WHERE FeeID = 1", "Stall", 30)
        Exec(pCurShowName, "UPDATE FeeNams_tbl SET FeeDesc = ?, FeeAmt = ? WHERE FeeID = 2", "Shavings", 8)
    End Sub

    ''' <summary>Tools > CheckOut for the exhibitor on Main; act works the open dialog.</summary>
    Private Shared Sub Checkout(ByVal act As Action(Of CheckOut), ByVal ParamArray more() As Action(Of Form))
        ' Later runs act on the open CheckOut, and Done then closes it. These answers are queued
        ' before the click that opens the dialog. The answers in more go to the forms that act
        ' opens, such as the receipt viewer.
        Ui.Answer(Sub(f) Later(f, Sub()
                                      act(CType(f, CheckOut))
                                      CType(f, CheckOut).DonButt.PerformClick()
                                  End Sub))
        Ui.Answer(more)
        Ui.Run(Sub() App.MainForm.CheckoutButt.PerformClick())
    End Sub

    Private Shared Function Totals(ByVal c As CheckOut) As String
        ' The six totals, in a fixed order, are classes, grounds fees, payout, sheet, unpaid and
        ' balance. The tests compare the joined string.
        Return String.Join(" ", c.ClsTot.Text, c.GndFeeTot.Text, c.PayTot.Text, c.SheetTot.Text, c.Unpaid.Text, c.BalAmt.Text)
    End Function

    ''' <summary>Add Row, then the n-th fee picked on row n, and qty (if given) typed as its quantity.</summary>
    Friend Shared Sub AddFee(ByVal a As AddExhFees, ByVal n As Integer, Optional ByVal qty As String = Nothing)
        ' Row n is the newly added row only when n rows existed before, so callers pick fees on
        ' rows 0, 1 and so on, in that order.
        a.AddRow.PerformClick()
        a.Grid_AF.CurrentCell = a.Grid_AF.Rows(n).Cells("Desc")
        ' With the Description cell current, picking index n in the fee list fills the row, and
        ' closing the drop-down ends the pick.
        a.CB1.SelectedIndex = n
        a.CB1.DroppedDown = False
        If qty Is Nothing Then Return
        a.Grid_AF.CurrentCell = a.Grid_AF.Rows(n).Cells("FeeQty")
        a.Grid_AF.BeginEdit(True)
        a.Grid_AF.EditingControl.Text = qty
        ' Moving the current cell off FeeQty commits the typed quantity through the grid's cell
        ' checks.
        a.Grid_AF.CurrentCell = a.Grid_AF.Rows(n).Cells("FeeID")
    End Sub

    <Fact>
    Public Sub GroundsFeesForExhibitor()
        ShowWith("101/1")
        Fees()
        Dim tot As String = ""
        Ui.Answer(Sub(f)
                      Dim a = CType(f, AddExhFees)
                      ' Two stalls at 30 plus, after the oversized quantity is put back, one
                      ' shavings at 8 gives 2 × 30 + 8 = 68.00 over 3 items.
                      AddFee(a, 0, "2")
                      a.Grid_AF.CurrentCell = a.Grid_AF.Rows(0).Cells("FeeQty")   ' a quantity too big is put back
                      a.Grid_AF.BeginEdit(True)
                      a.Grid_AF.EditingControl.Text = "99999999999"
                      a.Grid_AF.CurrentCell = a.Grid_AF.Rows(0).Cells("FeeID")
                      AddFee(a, 1)
                      tot = a.FeeTot.Text & " " & a.ItemCnt.Text
                      a.DonButt.PerformClick()
                  End Sub)
        Ui.Run(Sub() App.MainForm.GndsFees.PerformClick())
        Assert.Equal("68.00 3", tot)
        Assert.Equal("101:1:2:False 101:2:1:False", Col(pCurShowName, "SELECT FeeExhNum, FeeID, FeeQty, FeePaid FROM Fees_tbl ORDER BY FeeID"))
    End Sub

    <Fact>
    Public Sub GroundsFeesClosedWhileAQuantityIsTyped()
        ShowWith("101/1")
        Fees()
        Ui.Answer(Sub(f)
                      Dim a = CType(f, AddExhFees)
                      AddFee(a, 0)
                      a.Grid_AF.CurrentCell = a.Grid_AF.Rows(0).Cells("FeeQty")
                      a.Grid_AF.BeginEdit(True)
                      a.Grid_AF.EditingControl.Text = "2"
                      ' No assertion follows: the test only runs the close with an edit still
                      ' open.
                      a.Close()   ' as the window's close box does
                  End Sub)
        Ui.Run(Sub() App.MainForm.GndsFees.PerformClick())
    End Sub

    <Fact>
    Public Sub GroundsFeeRowDeleted()
        ShowWith("101/1")
        Fees()
        Exec(pCurShowName, "INSERT INTO Fees_tbl (FeeQty, FeeExhNum, FeeID) VALUES (2, '101', 1), (1, '101', 2)")
        Dim heads As String = ""
        Ui.Answer(Sub(f)
                      Dim a = CType(f, AddExhFees)
                      heads = String.Join("|", a.Grid_AF.Columns.Cast(Of DataGridViewColumn).OrderBy(Function(c) c.DisplayIndex).Select(Function(c) c.HeaderText))
                      ' A click in the first cell of the stall row selects the row.
                      Dim r = a.Grid_AF.GetCellDisplayRectangle(0, 0, False)
                      Raise(a.Grid_AF, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, r.X + 5, r.Y + 5, 0))
                      ' Deleting the selected stall row leaves only the shavings row, which is the
                      ' single 101:2:1 expected below.
                      a.DelRow.PerformClick()
                      ' A row added with no fee picked is dropped by Done.
                      a.AddRow.PerformClick()
                      a.DonButt.PerformClick()
                  End Sub)
        Ui.Run(Sub() App.MainForm.GndsFees.PerformClick())
        ' Headings are taken in display order, not column order, so the check follows what the
        ' grid shows.
        Assert.Equal("FeeRecID|Quantity|Description|Amount|Sub Total|FeeExhNum|FeePaid|Fee ID", heads)
        Assert.Equal("101:2:1", Col(pCurShowName, "SELECT FeeExhNum, FeeID, FeeQty FROM Fees_tbl"))
    End Sub

    <Fact>
    Public Sub CheckoutExhibitorAndMarkPaid()
        Setup()
        Dim before As String = "", after As String = "", open, drawn As Boolean
        Checkout(Sub(c)
                     ' Worked through: classes 20 + 15 = 35, grounds 2 × 30 + 8 = 68, sheet 35 +
                     ' 68 = 103, all of it unpaid, so the balance is 103 - 25 = 78.
                     before = Totals(c) & " " & c.FeeCnt.Text & " " & c.PayCnt.Text
                     drawn = {c.ExNum, c.Label6, c.Label7, c.Label9}.All(AddressOf Ui.DrawsText)
                     open = pNotAllClsEnded
                     ' Marking both classes and extras paid, then updating, drops unpaid to 0.00
                     ' and leaves the balance at the payout alone, -25.00.
                     c.PaidClasCBx.Checked = True
                     c.PaidXtraCBx.Checked = True
                     c.UptPaid.PerformClick()
                     after = Totals(c)
                 End Sub)
        ' Classes 35, grounds 68, payout -25 (class 2 and 3 still open), balance = unpaid - payout.
        Assert.Equal("35.00 68.00 -25.00 103.00 103.00 78.00 3 3", before)
        Assert.True(open)
        Assert.True(drawn, "A caption shows no text")
        Assert.Equal("35.00 68.00 -25.00 103.00 0.00 -25.00", after)
        ' All three of 101's entries are paid and 102's class 1 entry is not; True/False text is
        ' mapped to 1/0 for the comparison.
        Assert.Equal("101:1 101:1 101:1 102:0", Col(pCurShowName, "SELECT ShowExhNo, ClassPaid FROM Entries_tbl ORDER BY ShowExhNo").Replace("True", "1").Replace("False", "0"))
        ' In insert order, the three rows of 101 are paid and 900's row is untouched.
        Assert.Equal("1 1 1 0", Col(pCurShowName, "SELECT FeePaid FROM Fees_tbl ORDER BY FeeRecID").Replace("True", "1").Replace("False", "0"))
    End Sub

    <Fact>
    Public Sub CheckoutTotalsCountOnlyUnpaidFees()
        Setup()
        Dim marked As String = "", partly As String = "", feeOnly As String = ""
        Checkout(Sub(c)
                     ' The no-fee class is not marked unpaid.
                     marked = String.Join(" ", c.Grid_Cls.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("ClassNo").Value & ":" & (r.DefaultCellStyle.BackColor = Color.PaleTurquoise)))
                     c.PaidClasCBx.Checked = True
                     ' With only the classes paid, unpaid falls to the grounds fees of 68.00 and
                     ' the balance to 68 - 25 = 43.00. The paid-classes box is then disabled while
                     ' the extras box stays enabled.
                     c.UptPaid.PerformClick()
                     partly = Totals(c) & " " & c.PaidClasCBx.Enabled & " " & c.PaidXtraCBx.Enabled
                     ' An exhibitor with grounds fees only is picked from the list.
                     c.ExhNoClsCB.SelectedItem = "900"
                     ' For 900 there are no classes or payout, and 3 shavings at 8 come to 24.00.
                     ' FeeCnt shows 3 for that one row.
                     feeOnly = Totals(c) & " " & c.ClasCnt.Text & " " & c.FeeCnt.Text
                 End Sub)
        Assert.Equal("1:True 2:True 3:False", marked)
        Assert.Equal("35.00 68.00 -25.00 103.00 68.00 43.00 False True", partly)
        Assert.Equal("0.00 24.00 0.00 24.00 24.00 24.00 0 3", feeOnly)
    End Sub

    <Fact>
    Public Sub PrintReceipt()
        Setup()
        Dim texts As New List(Of String)
        ' texts is filled through the Viewer answer, and the asserts below search it.
        Checkout(Sub(c) c.ReceiptButt.PerformClick(), Viewer(texts))
        Assert.Contains("Receipt Statement", texts)
        Assert.Contains("Stall", texts) : Assert.Contains("68.00", texts) : Assert.Contains("-25.00", texts)
        ' The receipt's total is the checkout balance.
        Assert.Contains("78.00", texts)
        ' The receipt leaves no rows behind in InvRpt_tbl.
        Assert.Empty(Rows(pCurShowName, "SELECT * FROM InvRpt_tbl"))
    End Sub
End Class
