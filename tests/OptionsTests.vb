Imports System.Reflection

''' <summary>
''' Checks the options window on its own: the slider-to-record-count mapping, saving settings
''' without the password, the timed connection test with its colours and messages, and the rule that
''' Connect needs all four fields. Dispose drops the My.Forms instances so each test gets new
''' windows.
''' </summary>
Public Class OptionsTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseForms()
    End Sub

    <Fact>
    Public Sub FloodProtectionSliderSetsTheRecordCount()
        Dim options As frmOptions = OpenOptions()
        Dim counts As New List(Of String)
        For Each position As Integer In {0, 10, 30, 31}
            options.BarFloodProtection.Value = position
            ' Setting Value raises no Scroll event, so the protected OnScroll is invoked to run
            ' the window's Scroll handler.
            GetType(TrackBar).GetMethod("OnScroll", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(options.BarFloodProtection, {EventArgs.Empty})
            counts.Add(options.FloodProtection.Text)
        Next
        Assert.Equal({"100", "1500", "90000", "100000"}, counts)
    End Sub

    <Fact>
    Public Sub SaveSettingsKeepsHostUserAndDatabaseButNotThePassword()
        ' A new host on each run, so a value saved by an earlier run cannot pass.
        Dim host As String = "host-" & Guid.NewGuid().ToString("N")
        Dim options As frmOptions = OpenOptions()
        options.connectIP.Text = host
        options.connectDatabase.Text = "saved_db"
        Using boxes As New MessageBoxes()
            options.Button1.PerformClick()
            Assert.Equal({"|The settings has been saved!"}, boxes.Shown)
        End Using
        ' This is a separate settings object, so the check reads the stored values rather than
        ' My.Settings.
        Dim stored As New My.MySettings()
        Assert.Equal({host, User, "saved_db"}, {stored.HostIP, stored.Username, stored.Database})

        ' The window is reopened from scratch: the saved fields return and the password field
        ' starts empty.
        CloseForms()
        options = My.Forms.frmOptions
        options.Show()
        Assert.Equal({host, User, "", "saved_db"}, {options.connectIP.Text, options.connectUsername.Text, options.connectPassword.Text, options.connectDatabase.Text})
    End Sub

    <Fact>
    Public Sub TestConnectionWaitsThenReportsSuccessOrTheMySqlError()
        Dim options As frmOptions = OpenOptions()
        Using boxes As New MessageBoxes()
            Dim watch As Diagnostics.Stopwatch = Diagnostics.Stopwatch.StartNew()
            options.TestConnection.PerformClick()
            ' The button reports only after at least three seconds.
            Assert.InRange(watch.ElapsedMilliseconds, 3000, 6000)
            Assert.Equal("Connection to the database is successful", options.DatabaseChecker.Text)
            ' Success tints the spinner dark green and green.
            Assert.Equal({Drawing.Color.DarkGreen, Drawing.Color.Green}, {options.SpinningProgress1.ActiveSegmentColour, options.SpinningProgress1.TransistionSegmentColour})
            ' Each test gives its connection back, so a second test opens no new one on the server.
            Dim connections As Long = Sql("SELECT COUNT(*) FROM information_schema.PROCESSLIST WHERE USER = @p0", User)
            options.TestConnection.PerformClick()
            Assert.Equal(connections, Sql("SELECT COUNT(*) FROM information_schema.PROCESSLIST WHERE USER = @p0", User))

            options.connectPassword.Text = "wrong;pass"
            options.TestConnection.PerformClick()
            ' A rejected login puts the MySQL authentication error into the status text, in red.
            Assert.StartsWith("Authentication to host '127.0.0.1' for user 'l2j'", options.DatabaseChecker.Text)
            Assert.Contains("Access denied", options.DatabaseChecker.Text)
            Assert.Equal({Drawing.Color.DarkRed, Drawing.Color.Red}, {options.SpinningProgress1.ActiveSegmentColour, options.SpinningProgress1.TransistionSegmentColour})
            ' Every result is also shown in a box without a caption, the failure with the same
            ' text.
            Assert.Equal({"|Connection to the database is successful", "|Connection to the database is successful", "|" & options.DatabaseChecker.Text}, boxes.Shown)
        End Using
    End Sub

    <Fact>
    Public Sub ConnectOpensTheMainWindowOnlyWithAllFourFields()
        Dim options As frmOptions = OpenOptions()
        Using boxes As New MessageBoxes()
            ' An empty password alone blocks Connect.
            options.connectPassword.Text = ""
            options.ConnectServer.PerformClick()
            Assert.Equal({"|Please fillin your Database Host/IP, Username, Password, Database Name"}, boxes.Shown)
            Assert.False(Application.OpenForms.OfType(Of frmMain).Any())

            options.connectPassword.Text = Password
            options.ConnectServer.PerformClick()
            Assert.True(Application.OpenForms.OfType(Of frmMain).Single().Visible)
            ' The box from the blocked attempt stays the only one, so connecting shows none.
            Assert.Single(boxes.Shown)
        End Using
    End Sub
End Class
