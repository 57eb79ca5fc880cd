' Runs the main form's startup sequence when it loads, then draws the tab headers itself. Loading
' stops the program early if either of two checks fails. Otherwise it reads settings, lays out the
' form's images and creates the recent-files list. It opens a show named on the command line, then
' switches SSTab1 to owner drawing so SSTab1_DrawItem paints each tab.
Imports GARVEBEX.Module1
Imports GARVEBEX.MiscFunctions
Imports System.Drawing.Imaging
Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
Imports GARVEBEX.CloseOut
Imports GARVEBEX.ExhPoints


Partial Public Class Main
    Inherits System.Windows.Forms.Form

#Region "********** NON EVENTS **********"

#Region "Inits"
    ''' <summary>
    ''' Declared WithEvents so its events can be handled here; created in Main_Load with the
    ''' argument 4.
    ''' </summary>
    Private WithEvents beltadorMruList As MruList

#End Region

#End Region

#Region "Events"

    Private Sub Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' End stops the process at once, so none of the later setup runs.
        If P_PrevInst() Then End
        pBELTADORPath = AppDomain.CurrentDomain.BaseDirectory
        If Not P_ChkExePath() Then End

        Me.Text = "Horse Show Assistant"
        Icon = My.Resources.ExeIcon

        P_CheckINI()
        P_SetTimFrmtOpt()
        P_GetMword()

        '************************************************
        'Set Tab Opns on Form Load
        '************************************************
        NumSortMenuItem.Checked = pExhNumSort
        RotatJudgMenuItem.Checked = pDoJudgeRot

        'Load secondary data from resources
        SetT1LstBxs()

        BluBox.SendToBack()
        WhtBox.SendToBack()

        DLbox.Image = My.Resources.Alert
        'Make bitmap and logo transparant
        DLbox.Image = P_MakeTransparant(CType(DLbox.Image, Bitmap))

        BluBox.Image = My.Resources.BluBox

        ' Frames Txt5 with a border: 1 px left, 2 px above, 2 px right and 2 px below. For
        ' example, if Txt5 has Left 100 and Width 50, the box spans from 99 to 152.
        With WhtBox
            .Left = Txt5.Left - 1
            .Top = Txt5.Top - 2
            .Width = Txt5.Width + 3
            .Height = Txt5.Height + 4
            .Image = My.Resources.WhtBox
        End With

        '----------- Get original flat-file data-values ------
        P_GetOrgData()

        P_ChkRegVal()
        DemModLbl.Visible = pDemMod

        'Load mru menu
        beltadorMruList = New MruList(4)

        'Retrieve programs passed command-line parameters
        'if calling program passed parameters - show Open Show Class dialog.
        If pCommandArgs <> "" Then
            ' A failed open only shows a message, and the rest of the load still runs.
            Try
                pCurShowName = pCommandArgs 'Assume the only parameter is a show name
                DoOpen()
            Catch openEx As Exception
                MsgBox("Open command-line show filename failed; " _
                     & " " & openEx.Message, _
                     MsgBoxStyle.Critical, "Horse Show Assistant")
            End Try
        End If

        SetSrchDVGStyles()

        ' From here on SSTab1 raises DrawItem for every tab.
        SSTab1.DrawMode = TabDrawMode.OwnerDrawFixed

        ToolStrip.Renderer = New CustomRenderer


    End Sub

    Private Sub SSTab1_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles SSTab1.DrawItem
        Dim g As Graphics = e.Graphics
        Dim Tp As TabPage = SSTab1.TabPages(e.Index)
        Dim br, frontBr As Brush
        Dim sf As New System.Drawing.StringFormat
        ' Moves the text 5 px down from the tab's top edge.
        Dim r As New RectangleF(e.Bounds.X, e.Bounds.Y + 5, e.Bounds.Width, e.Bounds.Height - 1)
        Dim ft As Font

        sf.Alignment = StringAlignment.Center

        Dim strTitle As String = Tp.Text

        ' Both branches use the same colours; only the selected tab's title is bold.
        If SSTab1.SelectedIndex = e.Index Then
            br = New SolidBrush(Tp.BackColor)
            frontBr = New SolidBrush(Tp.ForeColor)
            ft = New Font(SSTab1.Font, FontStyle.Bold)
        Else
            br = New SolidBrush(Tp.BackColor)
            frontBr = New SolidBrush(Tp.ForeColor)
            ft = New Font(SSTab1.Font, FontStyle.Regular)
        End If

        g.FillRectangle(br, e.Bounds)
        g.DrawString(strTitle, ft, frontBr, r, sf)
        ' The brushes, font and format are created on every draw, so they are disposed here each
        ' time.
        br.Dispose()
        frontBr.Dispose()
        ft.Dispose()
        sf.Dispose()
    End Sub

#End Region

End Class
