''' <summary>
''' Opens maximized; PrintViewer1 shows nothing until its Document is assigned.
''' </summary>
Public Class Rpt_Viewer

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

End Class
