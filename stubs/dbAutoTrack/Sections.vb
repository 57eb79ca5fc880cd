' Stand-in for the section classes of the dbAutoTrack.DataReports report library (Section and the
' seven section kinds a dbATReport is made of), with the members the report designers and handlers use.
Imports DR = dbAutoTrack.DataReports
Namespace Global.dbAutoTrack.DataReports

    ''' <summary>A band of a report; dbATReport.Generate lays out one instance of it per use.</summary>
    Public MustInherit Class Section
        Public Property Name As String
        Public Property Height As Single
        Public Property IsDirty As Boolean
        Public Property KeepTogether As Boolean   ' a section is never split across pages anyway
        Public Property BackColor As System.Drawing.Color
        Public Property Visible As Boolean = True
        Public ReadOnly Property Controls As New System.Collections.Generic.List(Of dbATControl)

        ''' <summary>Raised before each instance of the section is laid out.</summary>
        Public Event Initialize(ByVal sender As Object, ByVal e As System.EventArgs)

        Friend Sub RaiseInitialize()
            RaiseEvent Initialize(Me, System.EventArgs.Empty)
        End Sub
    End Class

    Public Class ReportHeader : Inherits Section : End Class
    Public Class ReportFooter : Inherits Section : End Class
    Public Class Detail : Inherits Section : End Class
    Public Class GroupFooter : Inherits Section : End Class
    Public Class PageFooter : Inherits Section : End Class

    Public Class PageHeader
        Inherits Section
        ''' <summary>Raised once per page after the page header has been placed on it.</summary>
        Public Event OnPrint(ByVal sender As Object, ByVal e As System.EventArgs)

        Friend Sub RaiseOnPrint()
            RaiseEvent OnPrint(Me, System.EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>Starts a group; the group breaks on the value of the DataField(s) bound to its controls.</summary>
    Public Class GroupHeader
        Inherits Section
        Public Property Index As Integer
        Public Property GroupKeepTogether As DR.GroupKeepTogether
        Public Property NewPage As DR.NewPage
    End Class

    Public Enum GroupKeepTogether
        FirstDetail = 1   ' header stays on the page of the group's first detail
        All = 2           ' the whole group on one page when it fits one page
    End Enum

    Public Enum NewPage
        Before = 1
    End Enum

    Public Enum PageOrientation
        Landscape = 1     ' 0 (not set) is portrait
    End Enum

End Namespace
