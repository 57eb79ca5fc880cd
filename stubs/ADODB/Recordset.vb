' Stand-in for ADODB.Recordset, ADODB.Fields and ADODB.Field (Microsoft ActiveX Data Objects, COM):
' a whole table held in memory. Jet's text driver: a CSV file read with TextFieldParser, its
' columns named by the Schema.ini the code writes. Jet's Excel driver: a sheet of the connection's
' workbook, first row = column names (HDR=YES); AddNew/Update write the row into the sheet and save
' the workbook.
Imports System.IO
Imports System.Text.RegularExpressions
Imports NPOI.SS.UserModel

Namespace Global.ADODB

    Public Class Recordset
        Private f_Names() As String
        Private f_Rows As List(Of Object())
        Private f_Pos As Integer
        Private f_Conn As Connection
        Private f_Sheet As ISheet           ' the Excel table, Nothing for CSV
        Private f_First As Integer          ' sheet row of data row 0

        ' Source: "SELECT * FROM <table>" or a bare table name such as "[Sheet1$]".
        Public Sub Open(ByVal Source As String, ByVal ActiveConnection As Connection, ByVal CursorType As CursorTypeEnum, ByVal LockType As LockTypeEnum)
            ' Only a whole table is read, named bare or after SELECT * FROM, and any other text is
            ' taken as a table name, where ADO would run the SQL. CursorType and LockType are
            ' ignored: every table sits in memory and can be moved through and changed in both
            ' directions.
            Dim m As Match = Regex.Match(Source, "^\s*select\s+\*\s+from\s+(.+?)\s*$", RegexOptions.IgnoreCase)
            Dim tbl As String = If(m.Success, m.Groups(1).Value, Source).Trim().Trim("["c, "]"c)
            If ActiveConnection.Book Is Nothing Then
                OpenText(ActiveConnection, tbl)
            Else
                OpenSheet(ActiveConnection, tbl.TrimEnd("$"c))
            End If
        End Sub

        Private Sub OpenText(ByVal cn As Connection, ByVal tbl As String)
            Dim hdr As Boolean = cn.HasHeader
            Dim names As New List(Of String)
            Dim rows As New List(Of Object())
            ' Schema.ini section [<file>]: ColNameHeader = True|False, ColN=<name> <type> [Width n].
            Dim ini As String = Path.Combine(cn.DataSource, "Schema.ini")
            If File.Exists(ini) Then
                Dim inSect As Boolean = False
                For Each ln As String In File.ReadAllLines(ini)
                    ln = ln.Trim()
                    If ln.StartsWith("[") Then
                        inSect = String.Equals(ln.Trim("["c, "]"c), tbl, StringComparison.OrdinalIgnoreCase)
                    ElseIf inSect AndAlso ln.Contains("=") Then
                        Dim key As String = ln.Substring(0, ln.IndexOf("="c)).Trim()
                        Dim val As String = ln.Substring(ln.IndexOf("="c) + 1).Trim()
                        If key.Equals("ColNameHeader", StringComparison.OrdinalIgnoreCase) Then
                            hdr = val.Equals("True", StringComparison.OrdinalIgnoreCase)
                        ElseIf Regex.IsMatch(key, "^col\d+$", RegexOptions.IgnoreCase) Then
                            Dim n As Integer = CInt(key.Substring(3))
                            While names.Count < n : names.Add(Nothing) : End While
                            ' Only the column name is kept. The type after it, and keys such as
                            ' Format, are not used, so every CSV value comes back as String and
                            ' fields are always split on commas, where Jet converts and splits
                            ' them as Schema.ini says.
                            names(n - 1) = val.Split(" "c)(0)
                        End If
                    End If
                Next
            End If
            Using p As New Microsoft.VisualBasic.FileIO.TextFieldParser(Path.Combine(cn.DataSource, tbl))
                p.SetDelimiters(",")
                p.HasFieldsEnclosedInQuotes = True
                Dim first As Boolean = hdr
                Do Until p.EndOfData
                    Dim flds() As String = p.ReadFields()
                    If flds Is Nothing Then Continue Do
                    For i As Integer = names.Count To flds.Length - 1 : names.Add(Nothing) : Next
                    If first Then
                        For i As Integer = 0 To flds.Length - 1
                            If names(i) Is Nothing AndAlso flds(i) <> "" Then names(i) = flds(i)
                        Next
                        first = False
                    Else
                        ' Jet gives an empty field as Null.
                        rows.Add(Array.ConvertAll(flds, Function(f) If(f = "", DBNull.Value, CObj(f))))
                    End If
                Loop
            End Using
            For i As Integer = 0 To names.Count - 1
                If names(i) Is Nothing Then names(i) = "F" & (i + 1)
            Next
            For i As Integer = 0 To rows.Count - 1
                Dim r(names.Count - 1) As Object
                For j As Integer = 0 To r.Length - 1
                    r(j) = If(j < rows(i).Length, rows(i)(j), DBNull.Value)
                Next
                rows(i) = r
            Next
            Load(names.ToArray(), rows, cn, Nothing)
        End Sub

        ' The table starts at A1; HDR=YES takes its first row as the column names.
        Private Sub OpenSheet(ByVal cn As Connection, ByVal tbl As String)
            Dim sh As ISheet = cn.Book.GetSheet(tbl)
            If sh Is Nothing Then Throw New ArgumentException("The Microsoft Jet database engine could not find the object '" & tbl & "$'.")
            Dim top As Integer = If(cn.HasHeader, 1, 0)
            Dim ncol As Integer = 0
            For r As Integer = 0 To sh.LastRowNum
                If sh.GetRow(r) IsNot Nothing Then ncol = Math.Max(ncol, CInt(sh.GetRow(r).LastCellNum))
            Next
            Dim names(ncol - 1) As String
            For c As Integer = 0 To ncol - 1
                Dim v As Object = If(cn.HasHeader, CellValue(sh.GetRow(0), c), DBNull.Value)
                names(c) = If(IsDBNull(v), "F" & (c + 1), CStr(v))
            Next
            Dim rows As New List(Of Object())
            For r As Integer = top To sh.LastRowNum
                Dim vals(ncol - 1) As Object
                For c As Integer = 0 To ncol - 1
                    vals(c) = CellValue(sh.GetRow(r), c)
                Next
                rows.Add(vals)
            Next
            Load(names, rows, cn, sh)
            f_First = top
        End Sub

        Private Shared Function CellValue(ByVal row As IRow, ByVal c As Integer) As Object
            Dim cell As ICell = If(row Is Nothing, Nothing, row.GetCell(c))
            If cell Is Nothing Then Return DBNull.Value
            Dim t As CellType = cell.CellType
            If t = CellType.Formula Then t = cell.CachedFormulaResultType
            Select Case t
                Case CellType.Numeric
                    If DateUtil.IsCellDateFormatted(cell) Then Return cell.DateCellValue
                    Return cell.NumericCellValue
                Case CellType.String : Return cell.StringCellValue
                Case CellType.Boolean : Return cell.BooleanCellValue
                Case Else : Return DBNull.Value
            End Select
        End Function

        Friend Sub Load(ByVal names() As String, ByVal rows As List(Of Object()), ByVal cn As Connection, ByVal sh As ISheet)
            f_Names = names
            f_Rows = rows
            f_Conn = cn
            f_Sheet = sh
            f_Pos = 0
        End Sub

        Public ReadOnly Property EOF() As Boolean
            Get
                Return f_Pos >= f_Rows.Count
            End Get
        End Property

        Public Sub MoveNext()
            ' There is no EOF check: ADO raises an error when MoveNext is called with EOF already
            ' True, while this stub just moves further on.
            f_Pos += 1
        End Sub

        Public Sub MoveFirst()
            f_Pos = 0
        End Sub

        Public Sub MoveLast()
            f_Pos = f_Rows.Count - 1
        End Sub

        Public ReadOnly Property Fields() As Fields
            Get
                Return New Fields(Me)
            End Get
        End Property

        Friend ReadOnly Property Names() As String()
            Get
                Return f_Names
            End Get
        End Property

        Friend ReadOnly Property CurrentRow() As Object()
            Get
                Return f_Rows(f_Pos)
            End Get
        End Property

        ' A new empty row at the end becomes the current row.
        Public Sub AddNew()
            Dim r(f_Names.Length - 1) As Object
            For i As Integer = 0 To r.Length - 1 : r(i) = DBNull.Value : Next
            f_Rows.Add(r)
            f_Pos = f_Rows.Count - 1
        End Sub

        ' Writes the current row into the sheet and saves the workbook.
        Public Sub Update()
            ' A CSV table gets nothing written, so an added row lives only in this in-memory copy,
            ' where Jet's text driver appends it to the file.
            If f_Sheet Is Nothing Then Return
            Dim xr As IRow = If(f_Sheet.GetRow(f_First + f_Pos), f_Sheet.CreateRow(f_First + f_Pos))
            For i As Integer = 0 To f_Names.Length - 1
                Dim v As Object = f_Rows(f_Pos)(i)
                If IsDBNull(v) OrElse v Is Nothing Then
                    If xr.GetCell(i) IsNot Nothing Then xr.RemoveCell(xr.GetCell(i))
                ElseIf TypeOf v Is Boolean Then
                    xr.CreateCell(i).SetCellValue(CBool(v))
                ElseIf TypeOf v IsNot String AndAlso IsNumeric(v) Then
                    xr.CreateCell(i).SetCellValue(CDbl(v))
                Else
                    xr.CreateCell(i).SetCellValue(CStr(v))
                End If
            Next
            f_Conn.Save()
        End Sub

        Public Sub Close()
            f_Rows = Nothing
            f_Sheet = Nothing
        End Sub
    End Class

    Public Class Fields
        Private f_Rs As Recordset

        Friend Sub New(ByVal rs As Recordset)
            f_Rs = rs
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return f_Rs.Names.Length
            End Get
        End Property

        ' By position or by column name.
        Default Public ReadOnly Property Item(ByVal Index As Object) As Field
            Get
                If TypeOf Index Is String Then
                    Dim i As Integer = Array.FindIndex(f_Rs.Names, Function(n) String.Equals(n, CStr(Index), StringComparison.OrdinalIgnoreCase))
                    ' An unknown name throws IndexOutOfRangeException here, where ADO, reached
                    ' through COM interop, raises a COMException.
                    If i < 0 Then Throw New IndexOutOfRangeException("Item cannot be found in the collection: " & CStr(Index))
                    Return New Field(f_Rs, i)
                End If
                Return New Field(f_Rs, CInt(Index))
            End Get
        End Property
    End Class

    Public Class Field
        Private f_Rs As Recordset
        Private f_Ix As Integer

        Friend Sub New(ByVal rs As Recordset, ByVal ix As Integer)
            f_Rs = rs
            f_Ix = ix
        End Sub

        Public Property Value() As Object
            Get
                Return f_Rs.CurrentRow(f_Ix)
            End Get
            Set(ByVal v As Object)
                f_Rs.CurrentRow(f_Ix) = v
            End Set
        End Property
    End Class

End Namespace
