''' <summary>
''' Keeps a most-recent-first list of file paths, loaded from and saved to the registry section
''' HSAmru as FileName1, FileName2 and so on, and mirrors it as numbered items under
''' Main.RecentFilesMenuItem. The constructor reads the saved list and builds the menu; Addmru and
''' RemoveMru edit the list, then rebuild the menu and rewrite the registry. Clicking an item raises
''' mruOpenFile with its path.
''' </summary>
Public Class MruList

    Public Event mruOpenFile(ByVal file_name As String)

    ''' <summary>
    ''' Largest number of entries kept.
    ''' </summary>
    Private mruEntries As Integer
    Private mruRegFnames As New Collection
    Private mruMenuItemList As New Collection

    Public Sub New(ByVal num_entries As Integer)
        mruEntries = num_entries
        FillMruList()
        ShowMruList()
    End Sub

    Private Sub FillMruList()
        For i As Integer = 1 To mruEntries
            Dim result As String = GetSetting("Horse Show Assistant", "HSAmru", "FileName" & i, "")
            If result.Length > 0 Then
                ' Each path is also its own key, so a repeated path in the registry would make Add
                ' throw.
                mruRegFnames.Add(result, result, , )
            End If
        Next i
    End Sub

    Private Sub SaveMruList()
        ' The section is deleted only when it exists, then rewritten in full so no key left over
        ' from a longer list survives.
        Dim result As String = GetSetting("Horse Show Assistant", "HSAmru", "FileName1", "")
        If result.Length > 0 Then
            DeleteSetting("Horse Show Assistant", "HSAmru")
        End If
        For i As Integer = 1 To mruRegFnames.Count
            SaveSetting("Horse Show Assistant", "HSAmru", "FileName" & i, mruRegFnames.Item(i).ToString())
        Next i
    End Sub

    Private Sub MruItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim menu_item As ToolStripMenuItem = sender
        For i As Integer = 1 To mruRegFnames.Count
            ' Menu items were created in the same order as the paths, so the matching position
            ' gives the path.
            If mruMenuItemList(i) Is menu_item Then
                RaiseEvent mruOpenFile(mruRegFnames(i).ToString())
                Exit For
            End If
        Next i
    End Sub

    Private Sub ShowMruList()
        ' Remove the old menu items.
        For Each menu_item As ToolStripMenuItem In mruMenuItemList
            Main.RecentFilesMenuItem.DropDownItems.Remove(menu_item)
        Next menu_item
        mruMenuItemList = New Collection

        If mruRegFnames.Count > 0 Then
            Dim menu_item As New ToolStripMenuItem

            ' Add the new menu items.
            For i As Integer = 1 To mruRegFnames.Count
                ' The leading & makes the entry number its access key, so "&2 ..." opens with 2.
                menu_item = New ToolStripMenuItem("&" & CStr(i) & " " & P_GetJstFnameNoExt(mruRegFnames(i)))
                mruMenuItemList.Add(menu_item)
                AddHandler menu_item.Click, AddressOf MruItem_Click
                Main.RecentFilesMenuItem.DropDownItems.Add(menu_item)
            Next i
        End If

    End Sub

    Public Sub Addmru(ByVal filenam As String)
        Dim file_index As Integer = FindFNIndex(filenam)
        If file_index > 0 Then
            mruRegFnames.Remove(file_index)
        End If
        If mruRegFnames.Count > 0 Then
            ' Inserting before item 1 puts the newest path first; with four entries allowed, a
            ' fifth add pushes the oldest to position 5, which is then removed.
            mruRegFnames.Add(filenam, filenam, mruRegFnames(1))
        Else
            mruRegFnames.Add((filenam), (filenam))
        End If
        If mruRegFnames.Count > mruEntries Then
            mruRegFnames.Remove(mruEntries + 1)
        End If
        ShowMruList()
        SaveMruList()
    End Sub

    Public Sub RemoveMru(ByVal file_name As String)
        Dim index As Integer = FindFNIndex(file_name)
        If index > 0 Then
            mruRegFnames.Remove(index)
            ShowMruList()
            SaveMruList()
        End If
    End Sub

    Private Function FindFNIndex(ByVal file_name As String) As Integer
        For i As Integer = 1 To mruRegFnames.Count
            ' Comparison ignores case; returns a 1-based position, or 0 when the path is absent.
            If UCase(mruRegFnames(i).ToString) = UCase(file_name) Then Return i
        Next i
        Return 0
    End Function

End Class
