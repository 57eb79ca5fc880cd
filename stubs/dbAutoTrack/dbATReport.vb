' Stand-in for dbAutoTrack.DataReports.Design.dbATReport, the base class of the report library's reports:
' Generate() walks the DataSource's rows, raises the report and section events, lays the section
' instances out on pages and Document prints/previews those pages. Units are 1/96 inch, margins inches.
Imports System.Collections.Generic
Imports System.Data
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Linq
Imports DR = dbAutoTrack.DataReports

Namespace Global.dbAutoTrack.DataReports.Design

    Public Class dbATReport
        Inherits System.ComponentModel.Component
        Implements System.ComponentModel.ISupportInitialize

        Public ReadOnly Property Sections As New List(Of DR.Section)
        ''' <summary>A DataSet; its first table gives the rows, in their order.</summary>
        Public Property DataSource As Object
        Public Property MarginLeft As Single = 1
        Public Property MarginRight As Single = 1
        Public Property MarginTop As Single = 1
        Public Property MarginBottom As Single = 1
        Public Property Orientation As DR.PageOrientation
        Public Property ReportWidth As Single
        ''' <summary>Prints the pages made by the last Generate().</summary>
        Public ReadOnly Property Document As PrintDocument
        ''' <summary>The page count; final before any page footer is initialized.</summary>
        Public ReadOnly Property MaxPages As Integer

        Public Event ReportStart(ByVal sender As Object, ByVal e As System.EventArgs)
        Public Event DataFetch(ByVal sender As Object, ByVal e As System.EventArgs)

        ' One page: what its placed section instances draw, and the row current when it was last filled.
        Friend Class PageOut
            Public ReadOnly Items As New List(Of Action(Of Graphics))
            Public Row As Integer
        End Class

        Private rows As New List(Of DataRow), cur As Integer = -1
        Private pages As List(Of PageOut), page As PageOut, pageFull As Boolean
        Private y, bodyTop, bodyBottom As Single
        Private hdrs As List(Of DR.GroupHeader), ftrs As List(Of DR.GroupFooter), det As DR.Detail, ph As DR.PageHeader

        ''' <summary>The current row's value of a column (DBNull as is); DBNull when there is no row.</summary>
        Public Function GetCurrentDBValue(ByVal fieldName As String) As Object
            If cur < 0 Then Return DBNull.Value
            Return rows(cur)(fieldName)
        End Function

        Public Sub Generate()
            rows.Clear() : cur = -1
            If DataSource IsNot Nothing Then
                For Each r As DataRow In CType(DataSource, DataSet).Tables(0).Rows
                    If r.RowState <> DataRowState.Deleted Then rows.Add(r)
                Next
            End If
            pages = New List(Of PageOut) : page = Nothing : pageFull = False
            hdrs = Sections.OfType(Of DR.GroupHeader)().ToList()
            ftrs = Sections.OfType(Of DR.GroupFooter)().Reverse().ToList()   ' ftrs(g) closes hdrs(g)
            det = Sections.OfType(Of DR.Detail)().FirstOrDefault()
            ph = Sections.OfType(Of DR.PageHeader)().FirstOrDefault()
            Dim pf As DR.PageFooter = Sections.OfType(Of DR.PageFooter)().FirstOrDefault()
            RaiseEvent ReportStart(Me, System.EventArgs.Empty)

            Dim pageH As Single = If(Orientation = DR.PageOrientation.Landscape, 8.5F, 11.0F) * 96
            Dim pfTop As Single = pageH - MarginBottom * 96 - If(pf IsNot Nothing AndAlso pf.Visible, pf.Height, 0)
            bodyBottom = pfTop
            If rows.Count > 0 Then cur = 0
            Place(Sections.OfType(Of DR.ReportHeader)().FirstOrDefault())
            For i As Integer = 0 To rows.Count - 1
                Dim lvl As Integer = hdrs.Count   ' the outermost group that breaks at row i
                For g As Integer = 0 To hdrs.Count - 1
                    If i = 0 OrElse GroupKey(g, i) <> GroupKey(g, i - 1) Then lvl = g : Exit For
                Next
                If i > 0 Then
                    For g As Integer = hdrs.Count - 1 To lvl Step -1 : Place(FooterOf(g)) : Next   ' still on the group's last row
                End If
                cur = i
                RaiseEvent DataFetch(Me, System.EventArgs.Empty)
                For g As Integer = lvl To hdrs.Count - 1 : Place(hdrs(g), KeepWith(g, i)) : Next
                Place(det)
            Next
            If rows.Count > 0 Then
                For g As Integer = hdrs.Count - 1 To 0 Step -1 : Place(FooterOf(g)) : Next
            End If
            Place(Sections.OfType(Of DR.ReportFooter)().FirstOrDefault())
            If page Is Nothing Then StartPage()

            ' All pages are laid out: now the page footers, which may show "Page n of MaxPages".
            _MaxPages = pages.Count
            If pf IsNot Nothing Then
                For Each p As PageOut In pages
                    page = p : cur = p.Row
                    pf.RaiseInitialize()
                    If pf.Visible AndAlso pf.Height > 0 Then Lay(pf, pfTop)
                Next
            End If
            _Document = New ReportDocument(pages, Orientation = DR.PageOrientation.Landscape)
        End Sub

        ' The values of the fields bound inside the group headers 0..g (none bound: one group over all rows).
        Private Function GroupKey(ByVal g As Integer, ByVal i As Integer) As String
            Dim k As New System.Text.StringBuilder
            For j As Integer = 0 To g
                For Each c As DR.dbATControl In hdrs(j).Controls
                    Dim f As String = If(TypeOf c Is DR.dbATTextBox, CType(c, DR.dbATTextBox).DataField, If(TypeOf c Is DR.dbATCheckBox, CType(c, DR.dbATCheckBox).DataField, ""))
                    If f <> "" Then k.Append(rows(i)(f).ToString()).Append(ChrW(0))
                Next
            Next
            Return k.ToString()
        End Function

        Private Function FooterOf(ByVal g As Integer) As DR.GroupFooter
            Return If(g < ftrs.Count, ftrs(g), Nothing)
        End Function

        ' The height that must fit below a group header for GroupKeepTogether (its group starting at row i).
        Private Function KeepWith(ByVal g As Integer, ByVal i As Integer) As Single
            If det Is Nothing OrElse Not det.Visible Then Return 0
            Select Case hdrs(g).GroupKeepTogether
                Case DR.GroupKeepTogether.FirstDetail
                    Return det.Height
                Case DR.GroupKeepTogether.All
                    Dim n As Integer = 1
                    Do While i + n < rows.Count AndAlso GroupKey(g, i + n) = GroupKey(g, i) : n += 1 : Loop
                    Dim f As DR.GroupFooter = FooterOf(g)
                    Dim all As Single = n * det.Height + If(f IsNot Nothing AndAlso f.Visible, f.Height, 0)
                    Return If(hdrs(g).Height + all <= bodyBottom - MarginTop * 96 - If(ph IsNot Nothing AndAlso ph.Visible, ph.Height, 0), all, det.Height)
            End Select
            Return 0
        End Function

        ' One instance of a section: its Initialize, then (visible, not zero height) a snapshot on the page.
        Private Sub Place(ByVal sec As DR.Section, Optional ByVal keep As Single = 0)
            If sec Is Nothing Then Return
            sec.RaiseInitialize()
            If Not sec.Visible Then Return
            Dim gh As DR.GroupHeader = TryCast(sec, DR.GroupHeader)
            Dim before As Boolean = gh IsNot Nothing AndAlso gh.NewPage = DR.NewPage.Before   ' even at zero height
            If sec.Height <= 0 AndAlso Not before Then Return
            If page Is Nothing OrElse pageFull OrElse (before AndAlso y > bodyTop) OrElse (y + sec.Height + keep > bodyBottom AndAlso y > bodyTop) Then StartPage()
            If sec.Height <= 0 Then Return
            Lay(sec, y)
            y += sec.Height
            pageFull = sec.Controls.Exists(Function(c) TypeOf c Is DR.dbATPageBreak AndAlso c.Visible)
        End Sub

        ' A new page with its page header (Initialize, snapshot, OnPrint).
        Private Sub StartPage()
            page = New PageOut With {.Row = cur}
            pages.Add(page) : pageFull = False
            y = MarginTop * 96
            If ph IsNot Nothing Then
                ph.RaiseInitialize()
                If ph.Visible AndAlso ph.Height > 0 Then Lay(ph, y) : y += ph.Height
                ph.RaiseOnPrint()
            End If
            bodyTop = y
        End Sub

        ' Snapshots the section's back colour and visible controls, as they are now, onto the page at top.
        Private Sub Lay(ByVal sec As DR.Section, ByVal top As Single)
            Dim x As Single = MarginLeft * 96
            page.Row = cur
            If sec.BackColor.A > 0 Then
                Dim r As New RectangleF(x, top, ReportWidth, sec.Height), c As Color = sec.BackColor
                page.Items.Add(Sub(g As Graphics)
                                   Using b As New SolidBrush(c) : g.FillRectangle(b, r) : End Using
                               End Sub)
            End If
            For Each c As DR.dbATControl In sec.Controls
                If c.Visible Then
                    Dim d As Action(Of Graphics) = c.Snap(x, top, Me)
                    If d IsNot Nothing Then page.Items.Add(d)
                End If
            Next
        End Sub

        ' Letter paper; draws page n on the n-th PrintPage of each print run. PrintViewer draws the pages
        ' through DrawPage directly, as Mono's printing refuses to run without an installed printer.
        Friend Class ReportDocument
            Inherits PrintDocument
            Private ReadOnly pages As List(Of PageOut)
            Private n As Integer
            Friend ReadOnly Landscape As Boolean

            Friend Sub New(ByVal pages As List(Of PageOut), ByVal landscape As Boolean)
                Me.pages = pages : Me.Landscape = landscape
                DefaultPageSettings.PaperSize = New PaperSize("Letter", 850, 1100)
                DefaultPageSettings.Landscape = landscape
            End Sub

            Friend ReadOnly Property PageCount As Integer
                Get
                    Return pages.Count
                End Get
            End Property

            ''' <summary>Draws page i (from 0), the paper's top left corner at the graphics' origin.</summary>
            Friend Sub DrawPage(ByVal g As Graphics, ByVal i As Integer)
                ' 1 unit = 1/96 inch by a world scale (libgdiplus ignores PageScale); fonts are in world units
                g.PageUnit = GraphicsUnit.Pixel
                g.ScaleTransform(g.DpiX / 96, g.DpiY / 96)
                For Each d As Action(Of Graphics) In pages(i).Items : d(g) : Next
            End Sub

            Protected Overrides Sub OnBeginPrint(ByVal e As PrintEventArgs)
                n = 0
                MyBase.OnBeginPrint(e)
            End Sub

            Protected Overrides Sub OnPrintPage(ByVal e As PrintPageEventArgs)
                MyBase.OnPrintPage(e)
                ' a printer's origin is its printable area; move it back to the paper's corner
                e.Graphics.PageUnit = GraphicsUnit.Pixel
                If Not PrintController.IsPreview Then e.Graphics.TranslateTransform(-e.PageSettings.HardMarginX * e.Graphics.DpiX / 100, -e.PageSettings.HardMarginY * e.Graphics.DpiY / 100)
                DrawPage(e.Graphics, n)
                n += 1
                e.HasMorePages = n < pages.Count
            End Sub
        End Class

        ' Nothing to defer: properties are read when Generate() runs.
        Private Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Private Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
