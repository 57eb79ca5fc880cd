Partial Public Class RptShowEnd
    Inherits dbAutoTrack.DataReports.Design.dbATReport
    Friend WithEvents MPE2 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents MPC2 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents MPE1 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents ClassTieCnt As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents MPE3 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents MPC3 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents MPC4 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents MPE4 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents MPE7 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents MPC7 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents MPC8 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents MPE8 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents MPE10 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLine9 As dbAutoTrack.DataReports.dbATLine
    Friend WithEvents Org3 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents Org2 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents Org1 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents RptLogo As dbAutoTrack.DataReports.dbATPicture
    Friend WithEvents Org6 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents Org4 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents Org5 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel3 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DV1 As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents DbATShape1 As dbAutoTrack.DataReports.dbATShape
    Private WithEvents PageFooter As dbAutoTrack.DataReports.PageFooter
End Class
