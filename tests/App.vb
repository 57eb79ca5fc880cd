Imports System.IO
Imports GARVEBEX

''' <summary>
''' Test helper: starts the program's main form once, as the program does, and gives each test a
''' fresh program folder made from the shipped data templates.
''' </summary>
Friend Module App
    Private Started As Boolean
    Private ReadOnly Templates As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "x").TrimEnd("x"c)

    ''' <summary>The program's main form (its default instance, which the program's code uses).</summary>
    ReadOnly Property MainForm As Main
        Get
            Return GARVEBEX.My.MyProject.Forms.Main
        End Get
    End Property

    ''' <summary>
    ''' Shows Main (once), closes any open show, and points the program folder at a new temporary
    ''' copy of the templates. Returns that folder (with a trailing separator).
    ''' </summary>
    Function Fresh() As String
        Dim dir As String = Path.Combine(Path.GetTempPath(), "garvebex-" & Guid.NewGuid().ToString("N")) & Path.DirectorySeparatorChar
        Directory.CreateDirectory(dir)
        For Each f In {"Base ns.dat", "BELTADOR ns.org", "BELTADOR Sch.dat"}
            File.Copy(Templates & f, dir & f)
        Next
        Ui.Run(Sub()
                   If Not Started Then
                       ' The program takes its folder from the base directory, which a started exe
                       ' ends with a separator and the test host does not.
                       Dim setup = CType(GetType(AppDomain).GetProperty("SetupInformationNoCopy", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(AppDomain.CurrentDomain), AppDomainSetup)
                       setup.ApplicationBase = Templates
                       ' Mono's file dialog reopens the folder it last used, and stops on a message
                       ' of its own when that folder is gone; start the test run without that memory.
                       File.Delete(Path.Combine(Environment.GetEnvironmentVariable("HOME"), ".mono", "mwf_config"))
                       MainForm.Show()
                       Started = True
                   End If
                   If pCurShowName <> "" Then MainForm.CloseMenuItem.PerformClick()
                   pBELTADORPath = dir
                   P_GetOrgData()
               End Sub)
        Return dir
    End Function

    ''' <summary>Makes and opens a new show in dir through File > New.</summary>
    Function NewShow(ByVal dir As String) As String
        Dim show As String = dir & "Test.beltador"
        Ui.Answer(Ui.FilePick(show))
        Ui.Run(Sub() MainForm.NewMenuItem.PerformClick())
        Return show
    End Function

    Private ReadOnly OpenerDir As String = Path.Combine(Path.GetTempPath(), "garvebex-opener-" & Guid.NewGuid().ToString("N"))

    ''' <summary>
    ''' Puts first on PATH a desktop opener, an xdg-open script that only writes down the file or link
    ''' it is given (see Opened).
    ''' </summary>
    Sub FakeOpener()
        If Not Directory.Exists(OpenerDir) Then
            Directory.CreateDirectory(OpenerDir)
            File.WriteAllText(OpenerDir & "/xdg-open", "#!/bin/sh" & vbLf & "printf %s ""$1"" > ""$0.tmp"" && mv ""$0.tmp"" ""$0.seen""" & vbLf)
            Diagnostics.Process.Start("/bin/chmod", "+x """ & OpenerDir & "/xdg-open""").WaitForExit()
            Environment.SetEnvironmentVariable("PATH", OpenerDir & ":" & Environment.GetEnvironmentVariable("PATH"))
        End If
        File.Delete(OpenerDir & "/xdg-open.seen")
    End Sub

    ''' <summary>What the fake opener was given, once it has run ("" when it is not started).</summary>
    Function Opened() As String
        Dim seen = OpenerDir & "/xdg-open.seen"
        For i = 1 To 50
            If File.Exists(seen) Then Return File.ReadAllText(seen)
            Threading.Thread.Sleep(100)
        Next
        Return ""
    End Function
End Module
