' Stand-in for dbAutoTrack.DataReports.Viewer.PrintViewer, the report library's preview control: shows
' the Document's pages one under another, with a bar to print, go to a page and zoom. Each page is
' drawn straight onto the screen, so a preview needs no printer (Mono's printing, preview included,
' refuses to run when no printer is installed).
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Windows.Forms

Namespace Global.dbAutoTrack.DataReports.Viewer

    Public Class PrintViewer
        Inherits UserControl
        Private doc As PrintDocument
        Private ReadOnly pages As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .AutoScroll = True, .FlowDirection = FlowDirection.TopDown, .WrapContents = False}
        Private ReadOnly pageNo As New ToolStripLabel
        Private zoom As Single = 0.75F, shown As Integer

        Public Sub New()
            Dim bar As New ToolStrip With {.Dock = DockStyle.Top}
            bar.Items.Add("Print", Nothing, Sub() PrintAll())
            bar.Items.Add(New ToolStripSeparator)
            bar.Items.Add("<<", Nothing, Sub() Go(0))
            bar.Items.Add("<", Nothing, Sub() Go(shown - 1))
            bar.Items.Add(pageNo)
            bar.Items.Add(">", Nothing, Sub() Go(shown + 1))
            bar.Items.Add(">>", Nothing, Sub() Go(pages.Controls.Count - 1))
            bar.Items.Add(New ToolStripSeparator)
            bar.Items.Add("Zoom +", Nothing, Sub() SetZoom(zoom * 1.25F))
            bar.Items.Add("Zoom -", Nothing, Sub() SetZoom(zoom * 0.8F))
            Controls.Add(pages)
            Controls.Add(bar)
        End Sub

        Public Property Document As PrintDocument
            Get
                Return doc
            End Get
            Set(ByVal value As PrintDocument)
                doc = value
                pages.Controls.Clear()
                Dim rd As Design.dbATReport.ReportDocument = TryCast(doc, Design.dbATReport.ReportDocument)
                For i As Integer = 0 To If(rd Is Nothing, 0, rd.PageCount) - 1
                    pages.Controls.Add(New PageBox With {.Doc = rd, .Index = i, .Margin = New Padding(12)})
                Next
                SetZoom(zoom)
                Go(0)
            End Set
        End Property

        Private Sub Go(ByVal p As Integer)
            If pages.Controls.Count = 0 Then pageNo.Text = "" : Return
            shown = Math.Max(0, Math.Min(p, pages.Controls.Count - 1))
            pages.ScrollControlIntoView(pages.Controls(shown))
            pageNo.Text = "Page " & (shown + 1) & " of " & pages.Controls.Count
        End Sub

        Private Sub SetZoom(ByVal z As Single)
            zoom = z
            For Each c As PageBox In pages.Controls   ' zoom 1 = paper size at 96 dpi
                Dim w As Single = If(c.Doc.Landscape, 11, 8.5F) * 96 * z
                c.Size = New Size(CInt(w), CInt(w * If(c.Doc.Landscape, 8.5F / 11, 11 / 8.5F)))
            Next
        End Sub

        Private Sub PrintAll()
            If doc Is Nothing Then Return
            Try
                doc.Print()
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Print")
            End Try
        End Sub


        ' One page, drawn to fit the box.
        Private Class PageBox
            Inherits Control
            Public Doc As Design.dbATReport.ReportDocument, Index As Integer

            Public Sub New()
                DoubleBuffered = True
                ResizeRedraw = True   ' a zoom redraws the whole page at the new size
                BackColor = Color.White
            End Sub

            ' SetZoom alone sizes the page: the form's autoscale (under Mono's font wider, not taller) would cut off its foot.
            Protected Overrides Sub ScaleCore(ByVal dx As Single, ByVal dy As Single)
            End Sub

            Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
                Dim k As Single = Width / (If(Doc.Landscape, 11, 8.5F) * e.Graphics.DpiX)
                e.Graphics.ScaleTransform(k, k)
                Doc.DrawPage(e.Graphics, Index)
            End Sub
        End Class
    End Class

End Namespace
