'Runs the program's jobs, all on one thread as My.Application is one per thread, and prints "N passed, N failed".
Module Program
    ''' <summary>
    ''' Test adds to these counters, and Main's exit code depends only on failed.
    ''' </summary>
    Private passed, failed As Integer
    
    ''' <summary>
    ''' My.Application.Run starts a Windows Forms message loop, which needs a single-threaded
    ''' apartment.
    ''' </summary>
    <STAThread()>
    Function Main() As Integer
        'A new, empty folder for user.config, as at the first start.
        Environment.SetEnvironmentVariable("XDG_DATA_HOME", IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName()))
        ' The order matters: this job must read the empty folder before the next job saves
        ' anything.
        Test("settings are read with their defaults", AddressOf SettingsAreReadWithTheirDefaults)
        Test("a changed setting is saved and read back on the next start", AddressOf ChangedSettingIsReadBackOnTheNextStart)
        ' This runs after AMSPort was saved, so the later check also depends on that earlier save.
        Test("closing the main window saves the settings", AddressOf ClosingTheMainWindowSavesTheSettings)
        Console.WriteLine(passed & " passed, " & failed & " failed")
        ' With 2 passed and 1 failed, this returns 1.
        Return If(failed = 0, 0, 1)
    End Function
    
    Private Sub Test(ByVal name As String, ByVal job As Action)
        Try
            ' Any exception, including those thrown by Check, counts as one failure and does not
            ' stop the later jobs.
            job()
            passed += 1
        Catch ex As Exception
            failed += 1
            Console.WriteLine("FAILED " & name & ": " & ex.Message)
        End Try
    End Sub
    
    Private Sub Check(ByVal ok As Boolean, ByVal what As String)
        If Not ok Then Throw New Exception(what)
    End Sub
    
    ''' <summary>
    ''' Pass Nothing as changed to check every setting.
    ''' </summary>
    Private Sub CheckDefaults(ByVal settings As My.MySettings, ByVal changed As String)
        For Each setting As Configuration.SettingsProperty In settings.Properties
            ' Values are compared as text, so a Boolean False matches a default stored as "False".
            If setting.Name <> changed Then Check(CStr(settings(setting.Name)) = CStr(setting.DefaultValue), setting.Name)
        Next
    End Sub
    
    Sub SettingsAreReadWithTheirDefaults()
        Check(My.Settings.Properties.Count = 26, "26 settings")
        Check(My.Settings.AMSURL = "gateway.example" AndAlso My.Settings.AMSPort = "8081" AndAlso My.Settings.COMPort = "COM4" AndAlso Not My.Settings.WriteToLog, "AMSURL, AMSPort, COMPort, WriteToLog")
        CheckDefaults(My.Settings, Nothing)
    End Sub
    
    Sub ChangedSettingIsReadBackOnTheNextStart()
        My.Settings.AMSPort = "9191"
        My.Settings.Save()
        ' A new instance loads from the stored file rather than from the values My.Settings holds
        ' in memory.
        Dim nextStart As New My.MySettings()
        Check(nextStart.AMSPort = "9191", "AMSPort")
        CheckDefaults(nextStart, "AMSPort")
    End Sub
    
    Sub ClosingTheMainWindowSavesTheSettings()
        My.Settings.COMPort = "COM7"
        AddHandler Windows.Forms.Application.Idle, AddressOf CloseMainWindow
        ' Run blocks until the main window closes, and the check below expects COMPort to have
        ' been saved by then.
        My.Application.Run(New String() {})
        Check(New My.MySettings().COMPort = "COM7", "COMPort")
    End Sub
    
    Private Sub CloseMainWindow(ByVal sender As Object, ByVal e As EventArgs)
        ' Idle fires again and again, so the handler is removed first so that Close runs only
        ' once.
        RemoveHandler Windows.Forms.Application.Idle, AddressOf CloseMainWindow
        My.Application.OpenForms(0).Close()
    End Sub
End Module
