Imports System.Collections.Concurrent
Imports System.Threading

''' <summary>
''' Test helper: every test runs its WinForms work on one shared UI thread, and the modal dialogs
''' and message boxes that the program opens are answered, in order, by the handlers queued with
''' Answer. A modal form with no handler waiting is cancelled and reported by the next Run.
''' </summary>
Friend Module Ui
    Private ReadOnly Work As New BlockingCollection(Of Action)
    Private ReadOnly Answers As New Queue(Of Action(Of Form))
    Private ReadOnly Seen As New List(Of Form)
    Private ReadOnly Unexpected As New List(Of String)
    Private UiThread As Thread
    Private Stuck As Boolean   ' a Run timed out and still holds the UI thread, so later ones fail at once
    Private Poll As System.Windows.Forms.Timer

    ''' <summary>Runs act on the UI thread and rethrows what it throws.</summary>
    Sub Run(ByVal act As Action)
        SyncLock Work
            If UiThread Is Nothing Then
                UiThread = New Thread(AddressOf Loop1) With {.IsBackground = True}
                UiThread.SetApartmentState(ApartmentState.STA)
                UiThread.Start()
            End If
        End SyncLock
        Dim err As Exception = Nothing
        Dim done As New ManualResetEventSlim
        Work.Add(Sub()
                     Try
                         act()
                         Application.DoEvents()
                     Catch ex As Exception
                         err = ex
                     End Try
                     done.Set()
                 End Sub)
        If Not done.Wait(TimeSpan.FromMinutes(If(Stuck, 0, 2))) Then
            Dim msg = If(Stuck, "UI thread still held by an earlier test", "UI work did not finish")
            Stuck = True
            Throw New TimeoutException(msg)
        End If
        Dim lost As String = String.Join("; ", Unexpected)
        Unexpected.Clear()
        Answers.Clear()
        If err IsNot Nothing Then Throw New Exception(err.ToString(), err)
        If lost <> "" Then Throw New Exception("Unanswered dialog: " & lost)
    End Sub

    ''' <summary>Queues handlers for the next modal forms, in the order they open.</summary>
    Sub Answer(ByVal ParamArray handlers() As Action(Of Form))
        For Each h In handlers
            Answers.Enqueue(h)
        Next
    End Sub

    Private Sub Loop1()
        Try
        Poll = New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler Poll.Tick, AddressOf OnPoll
        Poll.Start()
        For Each a In Work.GetConsumingEnumerable()
            ' Mono's libgdiplus can corrupt its heap when the finalizer thread frees fonts while this
            ' thread draws, so finalizers run before the work, and test.runsettings makes the young
            ' generation big enough that no collection starts them during it.
            GC.Collect()
            GC.WaitForPendingFinalizers()
            a()
        Next
        Catch ex As Exception
            End Try
    End Sub

    Private Sub OnPoll(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.Modal AndAlso f.Visible AndAlso Not Seen.Contains(f) Then
                Seen.Add(f)
                AddHandler f.VisibleChanged, AddressOf Unsee
                If Answers.Count > 0 Then
                    Try
                        Answers.Dequeue()(f)
                    Catch ex As Exception
                        Unexpected.Add(f.Text & ": " & ex.Message)
                        f.DialogResult = DialogResult.Cancel
                    End Try
                Else
                    Unexpected.Add(f.GetType().Name & " " & f.Text & " " & MessageOf(f))
                    f.DialogResult = DialogResult.Cancel
                End If
                Exit For
            End If
        Next
    End Sub

    ' A dialog component (e.g. Main's SaveFileDialog1) reuses its form, so a closed one is new again,
    ' even when it opens again before the next tick.
    Private Sub Unsee(ByVal sender As Object, ByVal e As EventArgs)
        Dim f = CType(sender, Form)
        If f.Visible Then Return
        Seen.Remove(f)
        RemoveHandler f.VisibleChanged, AddressOf Unsee
    End Sub

    ''' <summary>The text of a message box form (Mono keeps it in a private field).</summary>
    Function MessageOf(ByVal f As Form) As String
        Dim fi = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Return If(fi Is Nothing, "", CStr(fi.GetValue(f)))
    End Function

    ''' <summary>Whether c draws anything but its background (Mono draws no line of text taller than a label's box).</summary>
    Function DrawsText(ByVal c As Control) As Boolean
        Using bmp As New Bitmap(c.Width, c.Height)
            c.DrawToBitmap(bmp, New Rectangle(Point.Empty, bmp.Size))
            Return Enumerable.Range(0, bmp.Width * bmp.Height).Any(Function(p) bmp.GetPixel(p Mod bmp.Width, p \ bmp.Width) <> bmp.GetPixel(0, 0))
        End Using
    End Function

    ''' <summary>Clicks the first button on f whose text is caption (ignoring "&amp;").</summary>
    Sub Click(ByVal f As Control, ByVal caption As String)
        For Each c As Control In f.Controls
            If TypeOf c Is Button AndAlso c.Text.Replace("&", "") = caption Then
                CType(c, Button).PerformClick()
                Return
            End If
            If c.HasChildren Then Click(c, caption)
        Next
    End Sub

    ''' <summary>A handler that answers a file dialog with path.</summary>
    Function FilePick(ByVal path As String) As Action(Of Form)
        Return Sub(f)
                   Dim box = AllControls(f).OfType(Of ComboBox).First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown)
                   box.Text = path
                   Dim ok = AllControls(f).OfType(Of Button).First(Function(b) b.Text.Replace("&", "") = "Save" OrElse b.Text.Replace("&", "") = "Open")
                   ok.PerformClick()
               End Sub
    End Function

    ''' <summary>A handler that clicks caption on the modal form (a message box's OK, Yes or No).</summary>
    Function Press(ByVal caption As String, Optional ByVal seen As List(Of String) = Nothing) As Action(Of Form)
        Return Sub(f)
                   If seen IsNot Nothing Then seen.Add(MessageOf(f))
                   Click(f, caption)
               End Sub
    End Function

    ''' <summary>A key pressed and let go, handed to the focused control of f as Mono's message loop does.</summary>
    Sub Key(ByVal f As Form, ByVal k As Keys)
        For Each msg In {&H100, &H101}
            Dim c = AllControls(f).FirstOrDefault(Function(x) x.Focused)
            If c Is Nothing Then Exit Sub       ' the key took the focus to the next control, not yet set
            Dim m = Message.Create(c.Handle, msg, New IntPtr(k), IntPtr.Zero)
            If msg = &H101 OrElse c.PreProcessControlMessage(m) <> PreProcessControlState.MessageProcessed Then c.WindowTarget.OnMessage(m)
        Next
    End Sub

    Function AllControls(ByVal c As Control) As IEnumerable(Of Control)
        Dim l As New List(Of Control)
        For Each k As Control In c.Controls
            l.Add(k)
            l.AddRange(AllControls(k))
        Next
        Return l
    End Function
End Module
