Imports System.IO
Imports GARVEBEX
Imports NPOI.HSSF.UserModel

<Collection("UI")>
Public Class ClassesTests
    ''' <summary>Class_tbl rows as "no name fee multi paymulti div timed".</summary>
    Private Shared Function Classes(ByVal ParamArray nos() As Integer) As String()
        Return nos.Select(Function(n)
                              Dim r = EntrySteps.ShowRows("SELECT * FROM Class_tbl WHERE ClassNo = " & n)(0)
                              ' CDbl makes fees and multipliers print as 12.5 or 0 rather than
                              ' with trailing zeros, and CBool prints the timed flag as True or
                              ' False.
                              Return String.Join(" ", {r("ClassNo"), r("ClassName"), CDbl(r("ClassFee")), CDbl(r("ClassMulti")), CDbl(r("ClassPayMulti")), r("ClassDiv"), CBool(r("ClassIsTimed"))})
                          End Function).ToArray()
    End Function

    ''' <summary>Opens Edit Classes (F5 button), runs steps on the dialog, then OK.</summary>
    Private Shared Sub InEditClasses(ByVal steps As Action(Of EditClasses), ParamArray more() As Action(Of Form))
        ' Run from the dialog's message loop, not the harness's timer tick: Mono fires no tick
        ' while one is running, so the dialogs these steps open would go unanswered.
        Dim all As New List(Of Action(Of Form)) From {Sub(f) f.BeginInvoke(New MethodInvoker(Sub()
                                                                                                 steps(CType(f, EditClasses))
                                                                                                 ' OK is clicked from the same posted call, so it
                                                                                                 ' runs only after every step has run.
                                                                                                 CType(f, EditClasses).OkBut.PerformClick()
                                                                                             End Sub))}
        ' The answers in more come after the EditClasses one, for the dialogs and questions the
        ' steps raise, in that order.
        all.AddRange(more)
        Ui.Answer(all.ToArray())
        Ui.Run(Sub() App.MainForm.ClassesButt.PerformClick())
    End Sub

    ''' <summary>A workbook with one sheet "Classes": a header row, then the given rows.</summary>
    Private Shared Function Workbook(ByVal dir As String, ByVal ParamArray rows()() As Object) As String
        Dim wb As New HSSFWorkbook
        Dim sh = wb.CreateSheet("Classes")
        ' Row 0 carries the column headings, and the given rows follow from row 1.
        Dim all = {New Object() {"Class", "Fee", "PointX", "PayX", "Div", "Timed"}}.Concat(rows).ToArray()
        For i = 0 To all.Length - 1
            Dim xr = sh.CreateRow(i)
            For j = 0 To all(i).Length - 1
                ' Strings become text cells and every other value becomes a numeric cell, so 10 or
                ' 1.5 is stored as a number. A row shorter than the heading leaves its last cells
                ' absent.
                If TypeOf all(i)(j) Is String Then xr.CreateCell(j).SetCellValue(CStr(all(i)(j))) Else xr.CreateCell(j).SetCellValue(CDbl(all(i)(j)))
            Next
        Next
        Dim path = dir & "classes.xls"
        Using fs As New FileStream(path, FileMode.Create)
            wb.Write(fs)
        End Using
        ' With no rows given, the file holds only the heading row; the export test uses such a
        ' file as its target.
        Return path
    End Function

    ''' <summary>Import in Edit Classes: pick the file, its first sheet, OK, confirm Yes.</summary>
    Private Shared Sub Import(ByVal xls As String)
        ' ImportClass is shown (and so found first) while its Load still waits on the file
        ' dialog: the file dialog is answered next, then the sheet is picked once Load has
        ' listed the sheets.
        InEditClasses(Sub(d) d.ImportBut.PerformClick(),
                      Sub(f)
                          Dim ic = CType(f, ImportClass)
                          Dim t As New System.Windows.Forms.Timer With {.Interval = 50}
                          ' The timer polls every 50 ms until Load has listed the sheets. It stops
                          ' itself before picking, so the first sheet and OK are applied once.
                          AddHandler t.Tick, Sub()
                                                 If ic.SheetsList.Items.Count = 0 Then Return
                                                 t.Stop()
                                                 ic.SheetsList.SelectedIndex = 0
                                                 ic.OKBut.PerformClick()
                                             End Sub
                          t.Start()
                      End Sub,
                      Ui.FilePick(xls),
                      Ui.Press("Yes"))
    End Sub

    <Fact>
    Public Sub EditClasses()
        App.NewShow(App.Fresh())
        InEditClasses(Sub(d)
                          EntrySteps.EditCell(d.Grid_C, 0, "ClassName", "Halter")
                          EntrySteps.EditCell(d.Grid_C, 0, "ClassFee", "12.5")
                          EntrySteps.EditCell(d.Grid_C, 1, "ClassDiv", "4")
                          d.Grid_C.Rows(1).Cells("ClassIsTimed").Value = True
                      End Sub)
        ' Only the edited cells change. The defaults are name Blank, fee 0, both multipliers 1,
        ' division 1 and untimed, while class 2 gets division 4 and is timed.
        Assert.Equal({"1 Halter 12.5 1 1 1 False", "2 Blank 0 1 1 4 True", "3 Blank 0 1 1 1 False"}, Classes(1, 2, 3))
    End Sub

    <Fact>
    Public Sub EndedClassesLockedClearAllAndUntimedClassesLoseTimes()
        App.NewShow(App.Fresh())
        ' Class 3 is ended with fee 20 and name Old, and timed classes 4 and 5 each get one entry
        ' time.
        EntrySteps.ShowExec("UPDATE Class_tbl SET ClassEnded = 1, ClassFee = 20, ClassName = 'Old' WHERE ClassNo = 3")
        EntrySteps.ShowExec("UPDATE Class_tbl SET ClassIsTimed = 1 WHERE ClassNo IN (4, 5)")
        EntrySteps.ShowExec("INSERT INTO Entries_tbl (ShowExhNo, ClassNo, EvntTime) VALUES ('1', 4, '00:01:05.000'), ('1', 5, '00:01:06.000')")
        Dim locked As Boolean
        InEditClasses(Sub(d)
                          ' Row index 2 is class 3, so this reads whether an ended class's fee
                          ' cell is read-only.
                          locked = d.Grid_C.Rows(2).Cells("ClassFee").ReadOnly
                          ' Untiming class 4 (row 3) clears its entry time on OK, while class 5
                          ' keeps 00:01:06.000.
                          d.Grid_C.Rows(3).Cells("ClassIsTimed").Value = False
                      End Sub)
        Assert.True(locked)
        Assert.Equal({"4 ", "5 00:01:06.000"}, EntrySteps.ShowRows("SELECT ClassNo, EvntTime FROM Entries_tbl ORDER BY ClassNo").Cast(Of DataRow).Select(Function(r) r(0) & " " & If(IsDBNull(r(1)), "", r(1))))
        ' Clear All asks twice, and both questions are answered Yes.
        InEditClasses(Sub(d) d.ClearAllBut.PerformClick(), Ui.Press("Yes"), Ui.Press("Yes"))
        ' Names reset to Blank everywhere, but ended class 3 keeps its fee of 20.
        Assert.Equal({"1 Blank 0 1 1 1 False", "3 Blank 20 1 1 1 False", "5 Blank 0 1 1 1 False"}, Classes(1, 3, 5))
    End Sub

    <Fact>
    Public Sub ImportClassesFromExcel()
        Dim dir = App.Fresh()
        App.NewShow(dir)
        Import(Workbook(dir, {"Halter", 10, 2, 1.5, 3, "Y"}, {"Trail", 15, 1, 1, 2, ""}))
        ' Y marks Halter timed and an empty cell leaves Trail untimed. Class 3, absent from the
        ' sheet, gets the name - - - Blank - - - with default values.
        Assert.Equal({"1 Halter 10 2 1.5 3 True", "2 Trail 15 1 1 2 False", "3 - - - Blank - - - 0 1 1 1 False"}, Classes(1, 2, 3))
    End Sub

    <Fact>
    Public Sub ImportChecksValuesAndKeepsEndedClassesFees()
        Dim dir = App.Fresh()
        App.NewShow(dir)
        EntrySteps.ShowExec("UPDATE Class_tbl SET ClassEnded = 1, ClassFee = 20 WHERE ClassNo = 2")
        ' No file chosen cancels the import: no "Replace all" question, nothing written.
        InEditClasses(Sub(d) d.ImportBut.PerformClick(), Sub(f) Return, Sub(f) Ui.Click(f, "Cancel"))
        Assert.Equal({"1 Blank 0 1 1 1 False", "2 Blank 20 1 1 1 False"}, Classes(1, 2))
        ' Each row exercises a check: fee -5, PointX 0, PayX x, division 45 and N for timed. Trail
        ' lands on ended class 2, and the last row has an empty name and no Timed cell.
        Import(Workbook(dir, {"Halter", -5, 0, "x", 45, "N"}, {"Trail", 15, 3, 3, 2, "Y"}, {"", 1.234, 2, 2, 0}))
        ' Ended class 2 takes the name Trail and division 2 but keeps fee 20, with multipliers 1
        ' and untimed. The unnamed row becomes - - - Blank - - -, its fee rounded from 1.234 to
        ' 1.23 and division 0 raised to 1.
        Assert.Equal({"1 Halter 0 1 1 1 False", "2 Trail 20 1 1 2 False", "3 - - - Blank - - - 1.23 2 2 1 False"}, Classes(1, 2, 3))
    End Sub

    <Fact>
    Public Sub ExportClassesToExcel()
        Dim dir = App.Fresh()
        App.NewShow(dir)
        EntrySteps.ShowExec("UPDATE Class_tbl SET ClassName = 'Halter', ClassFee = 10, ClassDiv = 3, ClassIsTimed = 1 WHERE ClassNo = 1")
        ' A heading-only workbook gives the export an existing file to write into, picked and
        ' confirmed Yes below.
        Dim xls = Workbook(dir)
        InEditClasses(Sub(d) d.ExportBut.PerformClick(), Ui.FilePick(xls), Ui.Press("Yes"))
        Dim wb As HSSFWorkbook
        Using fs As New FileStream(xls, FileMode.Open)
            wb = New HSSFWorkbook(fs)
        End Using
        ' The export adds a second sheet beside Classes, and its name starts with Class_Desc_.
        Assert.Equal(2, wb.NumberOfSheets)
        Dim sh = wb.GetSheetAt(1)
        Assert.StartsWith("Class_Desc_", sh.SheetName)
        ' LastRowNum counts from 0, so 150 means a heading row plus 150 class rows.
        Assert.Equal(150, sh.LastRowNum)
        ' A missing cell reads as an empty string, which is how the untimed Blank class shows an
        ' empty Timed column.
        Dim cells = Function(i As Integer) String.Join(" ", Enumerable.Range(0, 6).Select(Function(c) If(sh.GetRow(i).GetCell(c) Is Nothing, "", sh.GetRow(i).GetCell(c).ToString())))
        Assert.Equal({"Class Fee PointX PayX Div Timed", "Halter 10 1 1 3 Y", "Blank 0 1 1 1 "}, {cells(0), cells(1), cells(2)})
    End Sub

    <Fact>
    Public Sub EditDivisionNames()
        App.NewShow(App.Fresh())
        Dim drawn As Boolean
        Ui.Answer(Sub(f)
                      Dim d = CType(f, EditDivs)
                      drawn = Ui.DrawsText(d.Label15)
                      EntrySteps.EditCell(d.Grid_Div, 0, "DivNam", "Western")
                      d.DonButt.PerformClick()
                  End Sub)
        Ui.Run(Sub() App.MainForm.EditDivNamMenuItem.PerformClick())
        Assert.True(drawn, "The heading shows no text")
        ' DivID < 3 takes divisions 1 and 2, and only the first was renamed.
        Dim r = EntrySteps.ShowRows("SELECT DivNam FROM DivNams_tbl WHERE DivID < 3 ORDER BY DivID")
        Assert.Equal({"Western", "Division 2"}, r.Cast(Of DataRow).Select(Function(x) CStr(x(0))))
    End Sub

    <Fact>
    Public Sub EditGroundsFeeCatalogue()
        App.NewShow(App.Fresh())
        Ui.Answer(Sub(f)
                      Dim d = CType(f, EditFees)
                      EntrySteps.EditCell(d.Grid_F, 0, "FeeDesc", "Stall")
                      EntrySteps.EditCell(d.Grid_F, 0, "FeeAmt", "7.5")
                      d.DonButt.PerformClick()
                  End Sub)
        Ui.Run(Sub() App.MainForm.EditShowFeesMenuItem.PerformClick())
        Dim r = EntrySteps.ShowRows("SELECT FeeDesc, FeeAmt FROM FeeNams_tbl WHERE FeeID < 3 ORDER BY FeeID")
        ' Fee 1 is renamed Stall at 7.5, while fee 2 keeps its default name and amount 0.
        Assert.Equal({"Stall 7.5", "Fee 2 0"}, r.Cast(Of DataRow).Select(Function(x) x(0) & " " & CDbl(x(1))))
    End Sub

    <Fact>
    Public Sub CellChecksPutBackOrRewriteBadEntries()
        ShowWith("101/1")
        InEditClasses(Sub(d)
                          ' Division 45 is put back to 1, multiplier -1.256 is stored as 1.26 and
                          ' fee abc as 0, while the name still saves.
                          EntrySteps.EditCell(d.Grid_C, 0, "ClassDiv", "45")
                          EntrySteps.EditCell(d.Grid_C, 0, "ClassMulti", "-1.256")
                          EntrySteps.EditCell(d.Grid_C, 0, "ClassFee", "abc")
                          EntrySteps.EditCell(d.Grid_C, 0, "ClassName", "Halter")
                      End Sub)
        Assert.Equal({"1 Halter 0 1.26 1 1 False"}, Classes(1))
        Ui.Answer(Sub(f)
                      ' An empty division name is put back to Division 1.
                      EntrySteps.EditCell(CType(f, EditDivs).Grid_Div, 0, "DivNam", "")
                      CType(f, EditDivs).DonButt.PerformClick()
                  End Sub,
                  Sub(f)
                      ' A 35-character description and a non-numeric amount are both put back, to
                      ' Fee 1 and 0.
                      EntrySteps.EditCell(CType(f, EditFees).Grid_F, 0, "FeeDesc", New String("x"c, 35))
                      EntrySteps.EditCell(CType(f, EditFees).Grid_F, 0, "FeeAmt", "abc")
                      CType(f, EditFees).DonButt.PerformClick()
                  End Sub,
                  Sub(f)
                      ' A quantity of -2.6 is stored as 3.
                      CheckoutTests.AddFee(CType(f, AddExhFees), 0, "-2.6")
                      CType(f, AddExhFees).DonButt.PerformClick()
                  End Sub)
        ' The three menu items open their dialogs in turn, and the answers above are given in the
        ' same order.
        Ui.Run(Sub()
                   App.MainForm.EditDivNamMenuItem.PerformClick()
                   App.MainForm.EditShowFeesMenuItem.PerformClick()
                   App.MainForm.GndsFees.PerformClick()
               End Sub)
        ' The query joins division 1, fee 1 and the Fees_tbl rows, and one expected value means
        ' one fee row: the one just added with the stored quantity.
        Assert.Equal("Division 1:Fee 1:0:3", Col(pCurShowName, "SELECT d.DivNam, f.FeeDesc, f.FeeAmt, q.FeeQty FROM DivNams_tbl d, FeeNams_tbl f, Fees_tbl q WHERE d.DivID = 1 AND f.FeeID = 1"))
    End Sub
End Class
