' Stand-in for the report controls of the dbAutoTrack.DataReports report library (dbATControl and the
' label, text box, line, shape, picture, check box and page break placed on report sections) and their enums.
' Positions and sizes are in the designers' units, 1/96 inch, relative to the section.
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports DR = dbAutoTrack.DataReports

Namespace Global.dbAutoTrack.DataReports

    Public MustInherit Class dbATControl
        Public Property Name As String
        Public Property Parent As Section
        Public Property Left As Single
        Public Property Top As Single
        Public Property Width As Single
        Public Property Height As Single
        Public Property Visible As Boolean = True
        Public Property BorderTopColor As Color
        Public Property BorderBottomColor As Color
        Public Property BorderLeftColor As Color
        Public Property BorderRightColor As Color

        ''' <summary>What the control draws when its section is laid out at (x, y), with the control's
        ''' state and the report's current row as of now; Nothing when it draws nothing.</summary>
        Friend MustOverride Function Snap(ByVal x As Single, ByVal y As Single, ByVal rpt As Design.dbATReport) As Action(Of Graphics)

        ''' <summary>A pen for a line style; Nothing for a transparent line. 0 (style not set) is solid.</summary>
        Protected Shared Function MakePen(ByVal c As Color, ByVal w As Single, ByVal st As DR.LineStyle) As Pen
            If st = LineStyle.Transparent Then Return Nothing
            If st = LineStyle.BoldDot OrElse st = LineStyle.BoldDashDotDot Then w *= 2
            If st = LineStyle.Double Then w *= 3
            Dim p As New Pen(If(c.IsEmpty, Color.Black, c), Math.Max(w, 1))
            Select Case st
                Case LineStyle.Dot, LineStyle.Dotted, LineStyle.BoldDot : p.DashStyle = DashStyle.Dot
                Case LineStyle.Dash : p.DashStyle = DashStyle.Dash
                Case LineStyle.DashDotDot, LineStyle.BoldDashDotDot : p.DashStyle = DashStyle.DashDotDot
                Case LineStyle.rptLSDashDot : p.DashStyle = DashStyle.DashDot
                Case LineStyle.Double : p.CompoundArray = New Single() {0, 1 / 3.0F, 2 / 3.0F, 1}
            End Select
            Return p
        End Function
    End Class

    ''' <summary>Fixed text.</summary>
    Public Class dbATLabel
        Inherits dbATControl
        Private Shared ReadOnly PlainFont As New Font("Arial", 10)
        Private fontIn As Font, fontOut As Font   ' TextFont and the same in world units (1/96 inch) for drawing
        Public Property Text As String = ""
        Public Property ForeColor As Color = Color.Black
        Public Property TextFont As Font
        Public Property TextAlign As ContentAlignment = ContentAlignment.TopLeft
        Public Property WordWrap As Boolean = True
        Public Property BorderTopStyle As BorderLineStyle
        Public Property BorderBottomStyle As BorderLineStyle
        Public Property BorderLeftStyle As BorderLineStyle
        Public Property BorderRightStyle As BorderLineStyle

        ''' <summary>The text shown now.</summary>
        Friend Overridable Function Shown(ByVal rpt As Design.dbATReport) As String
            Return Text
        End Function

        Friend Overrides Function Snap(ByVal x As Single, ByVal y As Single, ByVal rpt As Design.dbATReport) As Action(Of Graphics)
            Dim r As New RectangleF(x + Left, y + Top, Width, Height)
            If fontIn IsNot If(TextFont, PlainFont) Then
                fontIn = If(TextFont, PlainFont)
                fontOut = New Font(fontIn.FontFamily, fontIn.SizeInPoints * 96 / 72, fontIn.Style, GraphicsUnit.World)
            End If
            Dim s As String = Shown(rpt), f As Font = fontOut, c As Color = ForeColor
            Dim sf As New StringFormat
            Dim i As Integer = Array.IndexOf(New Integer() {1, 2, 4, 16, 32, 64, 256, 512, 1024}, CInt(TextAlign))   ' ContentAlignment, row by row
            sf.Alignment = CType(i Mod 3, StringAlignment) : sf.LineAlignment = CType(i \ 3, StringAlignment)
            If Not WordWrap Then sf.FormatFlags = StringFormatFlags.NoWrap
            ' the sides drawn (top, right, bottom, left); Empty = no border
            Dim sides() As Color = {Side(BorderTopStyle, BorderTopColor), Side(BorderRightStyle, BorderRightColor),
                                    Side(BorderBottomStyle, BorderBottomColor), Side(BorderLeftStyle, BorderLeftColor)}
            Return Sub(g As Graphics)
                       If s <> "" Then
                           Using b As New SolidBrush(c) : g.DrawString(s, f, b, r, sf) : End Using
                       End If
                       Dim pts() As PointF = {New PointF(r.Left, r.Top), New PointF(r.Right, r.Top), New PointF(r.Right, r.Bottom), New PointF(r.Left, r.Bottom)}
                       For k As Integer = 0 To 3
                           If Not sides(k).IsEmpty Then
                               Using p As New Pen(sides(k), 1) : g.DrawLine(p, pts(k), pts((k + 1) Mod 4)) : End Using
                           End If
                       Next
                   End Sub
        End Function

        Private Shared Function Side(ByVal st As BorderLineStyle, ByVal c As Color) As Color
            If st <> BorderLineStyle.Solid OrElse (Not c.IsEmpty AndAlso c.A = 0) Then Return Color.Empty
            Return If(c.IsEmpty, Color.Black, c)
        End Function
    End Class

    ''' <summary>Text from the current row's DataField (formatted by OutputFormat), else its Value, else its Text.</summary>
    Public Class dbATTextBox
        Inherits dbATLabel
        Public Property DataField As String = ""
        Public Property OutputFormat As String = ""
        Public Property Value As Object
        Public Property CanShrink As Boolean   ' kept; sections keep their designed height
        Public Property CanGrow As Boolean     ' kept; text is clipped to the box

        Friend Overrides Function Shown(ByVal rpt As Design.dbATReport) As String
            Dim v As Object
            If DataField <> "" Then
                v = rpt.GetCurrentDBValue(DataField)
            ElseIf Value IsNot Nothing Then
                v = Value
            Else
                Return Text
            End If
            If IsDBNull(v) Then Return ""
            If OutputFormat <> "" Then Return Format(v, OutputFormat)
            Return CStr(v)
        End Function
    End Class

    ''' <summary>A box, ticked when the current row's Boolean DataField is True.</summary>
    Public Class dbATCheckBox
        Inherits dbATControl
        Public Property DataField As String = ""

        Friend Overrides Function Snap(ByVal x As Single, ByVal y As Single, ByVal rpt As Design.dbATReport) As Action(Of Graphics)
            Dim v As Object = If(DataField = "", DBNull.Value, rpt.GetCurrentDBValue(DataField))
            Dim ticked As Boolean = Not IsDBNull(v) AndAlso CBool(v)
            Dim s As Single = Math.Min(Math.Min(Width, Height), 12)
            Dim r As New RectangleF(x + Left, y + Top + (Height - s) / 2, s, s)
            Return Sub(g As Graphics)
                       g.DrawRectangle(Pens.Black, r.X, r.Y, r.Width, r.Height)
                       If ticked Then g.DrawLines(Pens.Black, New PointF() {New PointF(r.X + s * 0.2F, r.Y + s * 0.5F), New PointF(r.X + s * 0.42F, r.Y + s * 0.75F), New PointF(r.X + s * 0.8F, r.Y + s * 0.25F)})
                   End Sub
        End Function
    End Class

    ''' <summary>A line from (X1, Y1) to (X2, Y2) in section coordinates.</summary>
    Public Class dbATLine
        Inherits dbATControl
        Public Property X1 As Single
        Public Property Y1 As Single
        Public Property X2 As Single
        Public Property Y2 As Single
        Public Property LineWeight As Single = 1
        Public Property LineStyle As DR.LineStyle
        Public Property LineColor As Color = Color.Black

        Friend Overrides Function Snap(ByVal x As Single, ByVal y As Single, ByVal rpt As Design.dbATReport) As Action(Of Graphics)
            Dim c As Color = LineColor, w As Single = LineWeight, st As DR.LineStyle = LineStyle
            Dim a As New PointF(x + X1, y + Y1), b As New PointF(x + X2, y + Y2)
            Return Sub(g As Graphics)
                       Dim p As Pen = MakePen(c, w, st)
                       If p IsNot Nothing Then g.DrawLine(p, a, b) : p.Dispose()
                   End Sub
        End Function
    End Class

    ''' <summary>A rectangle outline.</summary>
    Public Class dbATShape
        Inherits dbATControl
        Public Property LineWeight As Single = 1
        Public Property LineStyle As DR.LineStyle
        Public Property LineColor As Color = Color.Black

        Friend Overrides Function Snap(ByVal x As Single, ByVal y As Single, ByVal rpt As Design.dbATReport) As Action(Of Graphics)
            Dim c As Color = LineColor, w As Single = LineWeight, st As DR.LineStyle = LineStyle
            Dim r As New RectangleF(x + Left, y + Top, Width, Height)
            Return Sub(g As Graphics)
                       Dim p As Pen = MakePen(c, w, st)
                       If p IsNot Nothing Then g.DrawRectangle(p, r.X, r.Y, r.Width, r.Height) : p.Dispose()
                   End Sub
        End Function
    End Class

    ''' <summary>An image (org logo, stars) sized by SizeMode and placed by PictureAlignment in its box.</summary>
    Public Class dbATPicture
        Inherits dbATControl
        Public Property Image As Image
        Public Property SizeMode As DR.SizeMode
        Public Property PictureAlignment As DR.PictureAlignment
        Public Property DataField As String = ""   ' only ever set to "" (unbound)

        Friend Overrides Function Snap(ByVal x As Single, ByVal y As Single, ByVal rpt As Design.dbATReport) As Action(Of Graphics)
            If Image Is Nothing Then Return Nothing
            Dim img As Image = Image, m As DR.SizeMode = SizeMode, al As DR.PictureAlignment = PictureAlignment
            Dim r As New RectangleF(x + Left, y + Top, Width, Height)
            Return Sub(g As Graphics)
                       ' natural size in 1/96 inch (an image made in memory has no resolution under Mono: 96 dpi);
                       ' 0 (mode not set) and CenterImage keep it, clipped to the box
                       Dim w As Single = img.Width * 96.0F / If(img.HorizontalResolution > 0, img.HorizontalResolution, 96)
                       Dim h As Single = img.Height * 96.0F / If(img.VerticalResolution > 0, img.VerticalResolution, 96)
                       Select Case m
                           Case DR.SizeMode.Stretch, DR.SizeMode.StretchImage : w = r.Width : h = r.Height
                           Case DR.SizeMode.Zoom, DR.SizeMode.ScaleUp
                               Dim k As Single = Math.Min(r.Width / w, r.Height / h) : w *= k : h *= k
                       End Select
                       Dim dx As Single = 0, dy As Single = 0   ' 0 (alignment not set) is top left
                       Select Case al
                           Case DR.PictureAlignment.Center, DR.PictureAlignment.MiddleCenter : dx = (r.Width - w) / 2 : dy = (r.Height - h) / 2
                           Case DR.PictureAlignment.CenterTop : dx = (r.Width - w) / 2
                           Case DR.PictureAlignment.BottomCenter : dx = (r.Width - w) / 2 : dy = r.Height - h
                           Case DR.PictureAlignment.TopRight : dx = r.Width - w
                       End Select
                       Dim st As Drawing2D.GraphicsState = g.Save()
                       g.SetClip(r, CombineMode.Intersect)
                       g.DrawImage(img, r.X + dx, r.Y + dy, w, h)
                       g.Restore(st)
                   End Sub
        End Function
    End Class

    ''' <summary>Starts a new page after the section that holds it (all uses sit at the foot of a report header).</summary>
    Public Class dbATPageBreak
        Inherits dbATControl
        Friend Overrides Function Snap(ByVal x As Single, ByVal y As Single, ByVal rpt As Design.dbATReport) As Action(Of Graphics)
            Return Nothing
        End Function
    End Class

    Public Enum LineStyle   ' 0 (not set) is solid
        Dot = 1
        Dotted
        Dash
        DashDotDot
        rptLSDashDot
        [Double]
        Transparent
        BoldDot
        BoldDashDotDot
    End Enum

    Public Enum BorderLineStyle   ' 0 (not set) is no border
        Solid = 1
    End Enum

    Public Enum SizeMode   ' 0 (not set) keeps the image's size
        Stretch = 1
        Zoom
        StretchImage
        CenterImage
        ScaleUp
    End Enum

    Public Enum PictureAlignment   ' 0 (not set) is top left
        Center = 1
        MiddleCenter
        CenterTop
        TopRight
        BottomCenter
    End Enum

End Namespace
