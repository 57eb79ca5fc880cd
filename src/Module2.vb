Imports System.Text.RegularExpressions

''' <summary>
''' Small helpers for paths, files, text, numbers, times and dates used across the forms.
''' </summary>
Module Module2

#Region "Paths and files"
    ''' <summary>
    ''' The folder part of a path with its closing separator ("\" or "/", whichever the path uses);
    ''' "" when the path has no folder.
    ''' </summary>
    Public Function P_GetJstPath(ByVal Path As String) As String
        Return Left(Path, Path.LastIndexOfAny(New Char() {"\"c, "/"c}) + 1)
    End Function

    ''' <summary>
    ''' The file name of a path, with its extension.
    ''' </summary>
    Public Function P_GetJstFname(ByVal Path As String) As String
        Return Mid(Path, Len(P_GetJstPath(Path)) + 1)
    End Function

    Public Function P_GetJstFnameNoExt(ByVal Path As String) As String
        Return IO.Path.GetFileNameWithoutExtension(P_GetJstFname(Path))
    End Function

    Public Function P_FileExists(ByVal Path As String) As Boolean
        Return IO.File.Exists(Path)
    End Function

    Public Function P_FolderExists(ByVal Path As String) As Boolean
        Return IO.Directory.Exists(Path)
    End Function

    ''' <summary>
    ''' Deletes a file if it is there; errors are ignored. A bare file name (no folder, as when the
    ''' caller had no second file) deletes nothing.
    ''' </summary>
    Public Sub pKill(ByVal FilePath As String)
        If P_GetJstPath(FilePath) = "" Then Exit Sub
        Try
            If IO.File.Exists(FilePath) Then IO.File.Delete(FilePath)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' True when pOrgLogoPath names an image file that can be loaded.
    ''' </summary>
    Public Function P_CheckLogo() As Boolean
        If pOrgLogoPath = "" OrElse Not IO.File.Exists(pOrgLogoPath) Then Return False
        Try
            Using l_Img As Image = Image.FromFile(pOrgLogoPath)
            End Using
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
#End Region

#Region "Values"
    ''' <summary>
    ''' Removes apostrophes, which would break the SQL text built from the entry boxes.
    ''' </summary>
    Public Function P_RemQuots(ByVal s As String) As String
        Return Replace(s, "'", "")
    End Function

    ''' <summary>
    ''' Rounds half away from zero (2.675 to 2.68) at the given number of decimals.
    ''' </summary>
    Public Function P_Wround(ByVal Value As Double, ByVal Digits As Integer) As Double
        Return CDbl(Math.Round(CDec(Value), Digits, MidpointRounding.AwayFromZero))
    End Function

    ''' <summary>
    ''' A Yes/No cell: "Y", "Yes", "True" or a non-zero number is True; blank, DBNull and 0 are
    ''' False.
    ''' </summary>
    Public Function P_ChkYesNo(ByVal Value As Object) As Boolean
        If Value Is Nothing OrElse IsDBNull(Value) Then Return False
        Dim l_S As String = Trim(CStr(Value)).ToUpper
        If IsNumeric(l_S) Then Return Val(l_S) <> 0
        Return l_S = "Y" Or l_S = "YES" Or l_S = "TRUE"
    End Function

    ''' <summary>
    ''' Nothing or DBNull becomes the empty value of the kind asked for ("" for StrType); any other
    ''' value is returned as it is.
    ''' </summary>
    Public Function P_ChkSetDBNull(ByVal Value As Object, ByVal Kind As enumObjectType) As Object
        If Value Is Nothing OrElse IsDBNull(Value) Then
            If Kind = enumObjectType.StrType Then Return ""
            Return Nothing
        End If
        Return Value
    End Function

    ''' <summary>
    ''' Turns a typed time into "00:mm:ss.fff", which IsDate and CDate accept; "" when it is not a
    ''' time under an hour. Parts are separated by ":" or ".", and the last part of three is the
    ''' fraction (5 = .5, 25 = .25, 125 = .125). With pTimeFrmt4Entry (minutes, seconds,
    ''' hundredths) two parts are minutes and seconds ("1.05" = 1:05.000); otherwise "." splits
    ''' seconds from the fraction ("65.25" = 1:05.250) and ":" still means minutes. A single number
    ''' is seconds.
    ''' </summary>
    Public Function P_FormatTimeIn(ByVal Typed As String) As String
        Dim l_M As Match = Regex.Match(Trim(Typed), "^(\d{1,3})(?:([:.])(\d{1,3}))?(?:[:.](\d{1,3}))?$")
        If Not l_M.Success Then Return ""
        Dim l_Min As Integer = 0, l_Sec As Integer, l_Frac As String = ""
        If l_M.Groups(4).Success Then
            l_Min = CInt(l_M.Groups(1).Value) : l_Sec = CInt(l_M.Groups(3).Value) : l_Frac = l_M.Groups(4).Value
        ElseIf l_M.Groups(3).Success And (pTimeFrmt4Entry Or l_M.Groups(2).Value = ":") Then
            l_Min = CInt(l_M.Groups(1).Value) : l_Sec = CInt(l_M.Groups(3).Value)
        ElseIf l_M.Groups(3).Success Then
            l_Sec = CInt(l_M.Groups(1).Value) : l_Frac = l_M.Groups(3).Value
        Else
            l_Sec = CInt(l_M.Groups(1).Value)
        End If
        ' With minutes given, seconds must be under 60; seconds alone may run over a minute.
        If l_Min > 0 And l_Sec > 59 Then Return ""
        l_Sec += l_Min * 60
        If l_Sec >= 3600 Then Return ""
        Return "00:" & Format(l_Sec \ 60, "00") & ":" & Format(l_Sec Mod 60, "00") & "." & Left(l_Frac & "000", 3)
    End Function

    ''' <summary>
    ''' Whole years from a birthday to today; "" when the value is not a date (blank or DBNull).
    ''' </summary>
    Public Function P_Age(ByVal Birthday As Object) As String
        If IsDBNull(Birthday) OrElse Not IsDate(Birthday) Then Return ""
        Dim l_Bd As Date = CDate(Birthday)
        Dim l_Age As Integer = Today.Year - l_Bd.Year
        If Today < l_Bd.AddYears(l_Age) Then l_Age -= 1
        Return CStr(l_Age)
    End Function

    ''' <summary>
    ''' Ends a grid's cell check (its CellValidating, which also handles DataError). Mono's grid
    ''' parses the typed text before it raises CellValidating and stores that afterwards, so the
    ''' text the check left in the editing box (blank as DBNull) is stored when the edit ends; a
    ''' text that does not parse raises DataError instead, and ends no edit, so it is stored here.
    ''' </summary>
    Public Sub P_KeepChecked(ByVal Grid As DataGridView, ByVal e As Object)
        Dim l_Box As Control = Grid.EditingControl
        If l_Box Is Nothing Then Exit Sub
        Dim l_Cell As DataGridViewCell = Grid.CurrentCell
        Dim l_Val As Object = If(l_Box.Text = "", DBNull.Value, l_Box.Text)
        If TypeOf e Is DataGridViewCellValidatingEventArgs Then
            If l_Box.Text = CStr(e.FormattedValue) Then Exit Sub
            Dim l_Store As DataGridViewCellEventHandler = Nothing
            l_Store = Sub(s, a)
                          RemoveHandler Grid.CellEndEdit, l_Store
                          If a.ColumnIndex = l_Cell.ColumnIndex And a.RowIndex = l_Cell.RowIndex Then l_Cell.Value = l_Val
                      End Sub
            AddHandler Grid.CellEndEdit, l_Store
        ElseIf TypeOf e.Exception.GetBaseException() Is FormatException Then     ' not the data closing
            l_Cell.Value = l_Val
            If Control.MouseButtons <> MouseButtons.None Then     ' a click
                Grid.CancelEdit()
                Grid.Focus()
                Exit Sub
            End If
            ' Mono's grid drops the move of the key that ended the edit (Tab, Enter, an arrow), and
            ' that key's release too if the box goes first; so the box stays open with the checked
            ' text until the key is let go, and the key is then done again.
            Dim l_Move As KeyEventHandler = Nothing
            l_Move = Sub(s, k)
                         RemoveHandler l_Box.KeyUp, l_Move
                         Grid.WindowTarget.OnMessage(Message.Create(Grid.Handle, &H100, New IntPtr(k.KeyData), IntPtr.Zero))
                     End Sub
            AddHandler l_Box.KeyUp, l_Move
        End If
    End Sub
#End Region

End Module
