' Stand-in for ADODB.Connection (Microsoft ActiveX Data Objects, COM) over the two Jet 4.0 drivers
' the code opens: the text driver (Data Source = a folder, each CSV file a table, Schema.ini beside
' them) and the Excel 8.0 driver (Data Source = an .xls workbook, each sheet a table), the workbook
' being read and written with NPOI.
Imports System.IO
Imports System.Text.RegularExpressions
Imports NPOI.HSSF.UserModel

Namespace Global.ADODB

    Public Class Connection
        Private f_State As ObjectStateEnum = ObjectStateEnum.adStateClosed
        Friend DataSource As String         ' the folder (text) or the workbook file (Excel)
        Friend HasHeader As Boolean         ' HDR=
        Friend Book As HSSFWorkbook         ' Nothing for the text driver

        Public ReadOnly Property State() As ObjectStateEnum
            Get
                Return f_State
            End Get
        End Property

        Public Sub Open(ByVal ConnectionString As String, Optional ByVal UserID As String = "", Optional ByVal Password As String = "", Optional ByVal Options As Integer = -1)
            Dim props As String = ""
            DataSource = ""
            ' key=value pairs split on ";", a value may be quoted (Extended Properties="...;...").
            For Each m As Match In Regex.Matches(ConnectionString, "([^=;]+)=\s*(""[^""]*""|[^;]*)")
                Select Case m.Groups(1).Value.Trim().ToLowerInvariant()
                    Case "data source" : DataSource = m.Groups(2).Value.Trim().Trim(""""c)
                    Case "extended properties" : props = m.Groups(2).Value.Trim().Trim(""""c)
                End Select
            Next
            HasHeader = Not Regex.IsMatch(props, "HDR\s*=\s*No", RegexOptions.IgnoreCase)
            Book = Nothing
            If props.StartsWith("Excel", StringComparison.OrdinalIgnoreCase) Then
                Using fs As New FileStream(DataSource, FileMode.Open, FileAccess.Read)
                    Book = New HSSFWorkbook(fs)
                End Using
            ElseIf Not Directory.Exists(DataSource) Then
                Throw New DirectoryNotFoundException("'" & DataSource & "' is not a valid path.")
            End If
            f_State = ObjectStateEnum.adStateOpen
        End Sub

        ' Only Jet's "create table <name> (<col> <type>, ...)" on a workbook: a new sheet whose
        ' first row holds the column names, saved at once.
        Public Sub Execute(ByVal CommandText As String)
            Dim m As Match = Regex.Match(CommandText, "^\s*create\s+table\s+\[?([^\[\]\(]+?)\]?\s*\((.*)\)\s*$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            If Book Is Nothing OrElse Not m.Success Then Throw New NotSupportedException("ADODB stand-in cannot execute: " & CommandText)
            Dim hdr As NPOI.SS.UserModel.IRow = Book.CreateSheet(m.Groups(1).Value).CreateRow(0)
            Dim cols() As String = m.Groups(2).Value.Split(","c)
            For i As Integer = 0 To cols.Length - 1
                hdr.CreateCell(i).SetCellValue(cols(i).Trim().Split(" "c)(0).Trim("["c, "]"c))
            Next
            Save()
        End Sub

        ' The sheets as Jet lists them: TABLE_NAME = sheet name & "$".
        Public Function OpenSchema(ByVal Schema As SchemaEnum) As Recordset
            If Book Is Nothing Then Throw New NotSupportedException("ADODB stand-in: OpenSchema needs a workbook")
            Dim rows As New List(Of Object())
            For i As Integer = 0 To Book.NumberOfSheets - 1
                rows.Add(New Object() {Book.GetSheetName(i) & "$"})
            Next
            Dim rs As New Recordset
            rs.Load(New String() {"TABLE_NAME"}, rows, Nothing, Nothing)
            Return rs
        End Function

        Public Sub Close()
            Book = Nothing
            f_State = ObjectStateEnum.adStateClosed
        End Sub

        Friend Sub Save()
            Using fs As New FileStream(DataSource, FileMode.Create, FileAccess.Write)
                Book.Write(fs)
            End Using
        End Sub
    End Class

End Namespace
