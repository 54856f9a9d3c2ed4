''' <summary>
''' Runs the whole program through My.Application.Run while a 50 ms timer watches the open forms,
''' recording the splash texts and then, once the splash has gone, the options fields, before
''' closing that window so Run returns.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub StartShowsTheSplashThenTheOptionsWithTheSavedSettings()
        ' These are set in memory only, and the options window must show them.
        My.Settings.HostIP = "db.example"
        My.Settings.Username = "gm"
        My.Settings.Database = "l2jgs"
        Dim splash As String = Nothing, options As String = Nothing
        Dim started As Date = Date.Now
        Dim watcher As New Timer With {.Interval = 50}
        AddHandler watcher.Tick,
            Sub()
                For Each form As Form In Application.OpenForms.Cast(Of Form).ToList()
                    Dim credits As Credits = TryCast(form, Credits)
                    Dim main As frmOptions = TryCast(form, frmOptions)
                    If credits IsNot Nothing AndAlso credits.Visible Then
                        splash = credits.ApplicationTitle.Text & "|" & credits.Version.Text & "|" & credits.Copyright.Text
                    ElseIf main IsNot Nothing AndAlso main.Visible AndAlso Not Application.OpenForms.OfType(Of Credits).Any() Then
                        options = main.connectIP.Text & "|" & main.connectUsername.Text & "|" & main.connectPassword.Text & "|" & main.connectDatabase.Text
                        main.Close()
                    ElseIf Date.Now > started.AddSeconds(30) Then
                        form.Close()
                    End If
                Next
            End Sub
        watcher.Start()
        My.Application.Run(New String() {})
        watcher.Dispose()
        CloseForms()

        Assert.Equal("L2J Database Editor|Version: 1.0|Copyright © DalnoNor", splash)
        ' The saved fields come back while the password field stays empty.
        Assert.Equal("db.example|gm||l2jgs", options)
    End Sub
End Class
