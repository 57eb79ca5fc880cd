' Declares part of the application's main Windows Forms window: the menu items, toolbar buttons,
' labels and panel exposed WithEvents, plus private fields that hold the form's state. The
' constructor builds the controls through InitializeComponent. Dispose releases the component
' container and then hands off to the base form. Declaring controls WithEvents lets handlers in
' the class attach to them with Handles clauses.
Imports GARVEBEX.Module2
Imports System.ComponentModel
Imports System.Data.OleDb
Imports System.Drawing.Printing

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Main
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend access makes these controls reachable from any code in the same assembly, not only
    ''' from this form.
    ''' </summary>
    Friend WithEvents EditDivNamMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CheckOutMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MOSMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NumSortMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents RotatJudgMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrevVerMemImpMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CSVMemImpMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OpenLogFileMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShoNam As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents ShoDate As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents clID As System.Windows.Forms.Label
    Friend WithEvents BELTADORManualToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The toolbar buttons sit beside the menu items, so one command can be exposed twice, once as
    ''' a menu item and once as a button.
    ''' </summary>
    Friend WithEvents ToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents AddButt As System.Windows.Forms.ToolStripButton
    Friend WithEvents ReportsButt As System.Windows.Forms.ToolStripButton
    Friend WithEvents MembersButt As System.Windows.Forms.ToolStripButton
    Friend WithEvents ClassesButt As System.Windows.Forms.ToolStripButton
    Friend WithEvents DeleteButt As System.Windows.Forms.ToolStripButton
    Friend WithEvents WinnersButt As System.Windows.Forms.ToolStripButton
    Friend WithEvents MOSButt As System.Windows.Forms.ToolStripButton
    Friend WithEvents ScoreButt As System.Windows.Forms.ToolStripButton
    Friend WithEvents CheckoutButt As System.Windows.Forms.ToolStripButton
    Friend WithEvents SearchButt As System.Windows.Forms.ToolStripButton
    Friend WithEvents TimeFormatToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MinSecHundrethMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SecHundrethMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MemberPointsMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' These start at 0, True and 0; the remaining scalar fields start at their type defaults of
    ''' False, 0 or Nothing.
    ''' </summary>
    Dim f_Sizer As Integer = 0
    Dim f_SizerGoBig As Boolean = True
    Dim f_Sizercnt As Integer = 0
    Dim f_FileCloseSelected As Boolean
    Dim f_TmpConn As OleDbConnection 'To Be Filled With Active MDB Connection
    Dim f_DidOwnerNam As Boolean
    Dim f_WhtBxCntr As Integer
    Dim f_JustHiLtngRows As Boolean
    Dim f_SrchHderHit As Boolean
    ''' <summary>
    ''' Each style is its own new instance, created before the constructor body runs, so changing
    ''' one does not affect the others.
    ''' </summary>
    Dim f_DGVStyle21 As DataGridViewCellStyle = New DataGridViewCellStyle
    Dim f_DGVStyle22 As DataGridViewCellStyle = New DataGridViewCellStyle
    Dim f_DGVStyle23 As DataGridViewCellStyle = New DataGridViewCellStyle
    Dim f_DGVStyle24 As DataGridViewCellStyle = New DataGridViewCellStyle
    ''' <summary>
    ''' Grid_S is not declared WithEvents, so Handles clauses cannot target it; its events would
    ''' have to be wired with AddHandler.
    ''' </summary>
    Private Grid_S As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Starts as Nothing and holds no array until one is assigned.
    ''' </summary>
    Dim f_CsvAray As String()
    Dim f_DropDwnOpen As Boolean

    ''' <summary>
    ''' Field initializers have already run when InitializeComponent is called, so the cell styles
    ''' above already exist.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes MyBase.Dispose run even if disposing the components throws, so the form's
        ' own resources are still released.
        Try
            ' The container is touched only on an explicit dispose (disposing True) and is skipped
            ' when it is Nothing.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
