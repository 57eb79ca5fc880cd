' Declares a report built on dbATReport with a page header, a detail section, a class group header
' and footer, and the labels, text boxes and lines shown in them. The parameterless constructor
' runs the base constructor and then InitializeComponent to build that layout. The container
' overload first runs the parameterless constructor, then adds the finished report to the given
' container. Dispose releases the components container only when called with disposing set to
' True, then always hands off to the base report.
Partial Public Class RptShowEnd
    Inherits dbAutoTrack.DataReports.Design.dbATReport

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    'REQUIREDbytheReportdesignerSupportfordbAutoTrackpackagedReports
    'Donotmodify
    Private WithEvents PageHeader As dbAutoTrack.DataReports.PageHeader
    Private WithEvents Detail As dbAutoTrack.DataReports.Detail
    ''' <summary>
    ''' WithEvents lets event handlers attach to these controls with a Handles clause, and Friend
    ''' lets code in the same assembly reach them.
    ''' </summary>
    Friend WithEvents Fnote As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents lblPageNo As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents EOS4 As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents EOS3 As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents EOS6 As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents EOS5 As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents EOS1 As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents EOS7 As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents EOS2 As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents DbATLine2 As dbAutoTrack.DataReports.dbATLine
    Friend WithEvents ClassGroupFooter As dbAutoTrack.DataReports.GroupFooter
    Friend WithEvents DbATLabel13 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents PerClsExhCnt As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents DbATLine5 As dbAutoTrack.DataReports.dbATLine
    Friend WithEvents DbATLabel4 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents ClassGroup As dbAutoTrack.DataReports.GroupHeader
    Friend WithEvents DbATLine6 As dbAutoTrack.DataReports.dbATLine
    Friend WithEvents CL2 As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents DbATLabel10 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents CL1 As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents DbATLabel12 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel9 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel8 As dbAutoTrack.DataReports.dbATLabel

    Private altRow As Boolean
    Private pageno As Int32

    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        ' This must be the first statement, so the layout is built before Container.Add registers
        ' the report.
        MyClass.New()

        'Required for "Add" support (Windows Forms Designer)
        Container.Add(Me)
    End Sub

    Public Sub New()
        MyBase.New()

        'Notes:
        'RequiredforthedesignerUsedbythereportdesigner
        'DoNotmoveordelete
        InitializeComponent()

    End Sub

    'Overriddentoservecleanupcode
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)

        If disposing Then
            ' The Nothing check skips disposal when no components container was ever assigned.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' This runs whether disposing is True or False.
        MyBase.Dispose(disposing)
    End Sub

End Class
