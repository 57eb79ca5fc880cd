Imports GARVEBEX

''' <summary>
''' Test helper: reads and writes the program's data files with SQL through its own P_GetOleDBConn.
''' </summary>
Friend Module OrgDb
    Function OrgFile(ByVal dir As String) As String
        Return dir & "BELTADOR ns.org"
    End Function

    Sub Exec(ByVal file As String, ByVal sql As String, ByVal ParamArray vals() As Object)
        Dim c = P_GetOleDBConn(file, M)
        Try
            Dim cmd = c.CreateCommand()
            cmd.CommandText = sql
            For Each v In vals
                Dim p = cmd.CreateParameter()
                p.Value = v
                cmd.Parameters.Add(p)
            Next
            cmd.ExecuteNonQuery()
        Finally
            c.Close()
        End Try
    End Sub

    Function Rows(ByVal file As String, ByVal sql As String) As DataRowCollection
        Dim c = P_GetOleDBConn(file, M)
        Try
            Dim cmd = c.CreateCommand()
            cmd.CommandText = sql
            Dim t As New DataTable
            t.Load(cmd.ExecuteReader())
            Return t.Rows
        Finally
            c.Close()
        End Try
    End Function

    ''' <summary>Adds a member (and its horses) to an org file.</summary>
    Sub AddMember(ByVal file As String, ByVal num As String, ByVal nam As String, ByVal birthday As Object, ByVal ParamArray horses() As String)
        Exec(file, "INSERT INTO Members_tbl (MemNum, MemNam, MemAdd_1, MemCity, MemState, MemZip, MemPoints, MemStartDat, MemFeeBal, MemBirthday) " &
             "VALUES (?, ?, '1 Road', 'Town', 'TX', '75001', 10, ?, 15, ?)", num, nam, New Date(2020, 3, 4), birthday)
        For Each h In horses
            Exec(file, "INSERT INTO Horses_tbl (MemNumH, MemHNam) VALUES (?, ?)", num, h)
        Next
    End Sub

    Function ShortDate(ByVal d As Date) As String
        Return Format(d, "Short Date")
    End Function

    ''' <summary>
    ''' A dialog handler that runs act after the handler has returned (posted to the form), so
    ''' that the dialogs act opens are answered too. What act throws is kept for Check. Xvfb has no
    ''' window manager, so a shown dialog is never activated; the form's Activated handlers (which
    ''' several dialogs need) are raised here as activation would.
    ''' </summary>
    Function Later(Of T As Form)(ByVal act As Action(Of T)) As Action(Of Form)
        Return Sub(f)
                   f.BeginInvoke(New Action(Sub()
                                                Try
                                                    GetType(Form).GetMethod("OnActivated", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {EventArgs.Empty})
                                                    act(CType(f, T))
                                                Catch ex As Exception
                                                    Failed.Add(ex)
                                                    If f.Visible Then f.Close()
                                                End Try
                                            End Sub))
               End Sub
    End Function

    Private ReadOnly Failed As New List(Of Exception)

    ''' <summary>Rethrows the first failure of a Later handler.</summary>
    Sub Check()
        If Failed.Count > 0 Then
            Dim ex = Failed(0)
            Failed.Clear()
            Throw New Exception(ex.ToString(), ex)
        End If
    End Sub
End Module

<Collection("UI")>
Public Class MembersTests
    ''' <summary>Opens the membership screen (F4 button) and runs act on it, then Done.</summary>
    Private Shared Sub OnMemForm(ByVal act As Action(Of MemForm), ByVal ParamArray more() As Action(Of Form))
        Ui.Answer(Later(Of MemForm)(Sub(m)
                                        act(m)
                                        m.DoneBut.PerformClick()
                                    End Sub))
        Ui.Answer(more)
        Ui.Run(Sub() App.MainForm.MembersButt.PerformClick())
        Check()
    End Sub

    <Fact>
    Public Sub J18_BrowseFindsByNameAndNumberAndShowsAge()
        Dim dir = App.Fresh()
        Dim org = OrgFile(dir)
        AddMember(org, "A1", "Ann Smith", ShortDate(Today.AddYears(-30).AddDays(-1)))
        AddMember(org, "B2", "Bob Jones", DBNull.Value)
        AddMember(org, "C3", "Cy Young", DBNull.Value)
        Dim seen As New List(Of String)
        ' Finds move down the list: Mono's grid keeps the earlier row selected too and lists the
        ' lowest one first.
        OnMemForm(Sub(m)
                      seen.Add(m.ExhCntLb.Text & "|" & m.Tm.Text & "|" & m.Tn.Text & "|" & m.AgeLbl.Text)
                      m.FindNamBut.PerformClick()
                      seen.Add(m.Tm.Text & "|" & m.Tn.Text & "|" & m.AgeLbl.Text)
                      m.FindNumBx.Text = "c3"
                      m.FindNumBut.PerformClick()
                      seen.Add(m.Tm.Text & "|" & m.Tn.Text)
                  End Sub,
                  Sub(f)
                      Dim d = CType(f, FindMemNamDlg)
                      d.FindNamBx.Text = "jon"
                      d.FndBut.PerformClick()
                      d.Grid_FM.Rows(0).Selected = True
                      d.OKBut.PerformClick()
                  End Sub)
        Assert.Equal({"3|A1|Ann Smith|Age: 30", "B2|Bob Jones|Age: ", "C3|Cy Young"}, seen)
    End Sub

    <Fact>
    Public Sub J19_AddMember()
        Dim dir = App.Fresh()
        OnMemForm(Sub(m)
                      m.AddNew2.PerformClick()
                      m.Tm.Text = "M7"
                      m.Tn.Text = "Cara Lee"
                      m.Ta1.Text = "9 Lane"
                      m.Tc.Text = "Austin"
                      m.Ts.Text = "TX"
                      m.Tz.Text = "78701"
                      m.Tpt.Text = "-4"
                      m.Tbth.Text = ShortDate(New Date(2001, 2, 3))
                      m.OKBut.PerformClick()
                  End Sub)
        Dim r = Rows(OrgFile(dir), "SELECT * FROM Members_tbl")
        Assert.Equal(1, r.Count)
        Assert.Equal({"M7", "Cara Lee", "Austin", "78701", ShortDate(New Date(2001, 2, 3))},
                     {r(0)("MemNum"), r(0)("MemNam"), r(0)("MemCity"), r(0)("MemZip"), r(0)("MemBirthday")})
        Assert.Equal(4.0, CDbl(r(0)("MemPoints")))
        Assert.Equal(Today, CDate(r(0)("MemStartDat")).Date)
    End Sub
End Class
