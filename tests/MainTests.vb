''' <summary>
''' Opens the main window through the options window and checks what it shows: counts and connection
''' details, a failed query, a rejected password, the account list, MD5 digests and the free-query
''' tab. Each test inserts only its own rows and reads the message boxes as caption|text.
''' </summary>
Public Class MainTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit makes a new instance for each test, so every test starts with both tables empty.
    ''' </summary>
    Public Sub New()
        Sql("DELETE FROM accounts")
        Sql("DELETE FROM characters")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseForms()
    End Sub

    ''' <summary>The main window as Connect to Database opens it, with the slider at 100 records.</summary>
    Private Function OpenMain() As frmMain
        Dim options As frmOptions = OpenOptions()
        ' The main window then shows this chronicle as Kamael.
        options.usingChronicleKamael.Checked = True
        options.ConnectServer.PerformClick()
        Return My.Forms.frmMain
    End Function

    <Fact>
    Public Sub DatabaseInformationShowsTheConnectionAndTheCounts()
        ' Two of the three characters are online, so expect 2 players and 3 accounts.
        For Each online As Integer In {1, 0, 1}
            Sql("INSERT INTO characters (online) VALUES (@p0)", online)
        Next
        For Each login As String In {"alice", "bob", "carol"}
            Sql("INSERT INTO accounts (login) VALUES (@p0)", login)
        Next
        Using boxes As New MessageBoxes()
            Dim main As frmMain = OpenMain()
            Assert.Empty(boxes.Shown)
            Assert.Equal({Host, User, Database, "Kamael", "2", "3"}, {main.ConnectIP.Text, main.ConnectUsername.Text, main.ConnectDatabase.Text, main.usingChronicle.Text, main.infoPlayersOnline.Text.Trim(), main.infoAccountsCreated.Text.Trim()})
            Assert.Equal("There are " & main.infoPlayersOnline.Text & " Players Online", main.ToolTip1.GetToolTip(main.infoPlayersOnline))
            ' The accounts tooltip sits on Label4, not on the count label.
            Assert.Equal("There are " & main.infoAccountsCreated.Text & " accounts created", main.ToolTip1.GetToolTip(main.Label4))
        End Using
    End Sub

    <Fact>
    Public Sub AFailedQueryShowsItsErrorAndTheNextQueriesStillRun()
        Sql("INSERT INTO accounts (login) VALUES (@p0)", "alice")
        ' Only the characters query fails, so the test sees whether the accounts queries after it
        ' still run.
        Sql("RENAME TABLE characters TO characters_away")
        Try
            Using boxes As New MessageBoxes()
                Dim main As frmMain = OpenMain()
                Assert.Equal({"Error running query|Table 'l2jdb.characters' doesn't exist"}, boxes.Shown)
                Assert.Equal("", main.infoPlayersOnline.Text.Trim())
                Assert.Equal("1", main.infoAccountsCreated.Text.Trim())
                Assert.Equal({"alice"}, main.ListBoxAccounts.Items.Cast(Of String))
            End Using
        Finally
            ' This runs even when an assert fails; without it, every later constructor's DELETE
            ' FROM characters would fail.
            Sql("RENAME TABLE characters_away TO characters")
        End Try
    End Sub

    <Fact>
    Public Sub APasswordWithASemicolonReachesTheServerAsItIs()
        Using boxes As New MessageBoxes()
            Dim options As frmOptions = OpenOptions()
            ' The whole value, semicolon included, must reach the server, which rejects it with
            ' Access denied.
            options.connectPassword.Text = "wrong;pass"
            options.ConnectServer.PerformClick()
            Dim main As frmMain = My.Forms.frmMain
            main.TabControl1.SelectedTab = main.TabPage2
            main.SendQuery.Text = "SELECT 1"
            main.SendQueryToDatabase.PerformClick()
            ' Three boxes come from the queries the window runs on opening and one from the
            ' hand-sent query; only the captions are compared.
            Assert.Equal({"Error running query", "Error running query", "Error running query", "Error sending Query"}, boxes.Shown.Select(Function(shown) shown.Split("|"c)(0)))
            Assert.All(boxes.Shown, Sub(shown) Assert.Contains("Access denied for user 'l2j'", shown))
        End Using
    End Sub

    <Fact>
    Public Sub AccountTabListsAtMostTheFloodProtectionNumberAndSelectsAName()
        For i As Integer = 1 To 105
            Sql("INSERT INTO accounts (login) VALUES (@p0)", "account" & i.ToString("000"))
        Next
        Using boxes As New MessageBoxes()
            Dim main As frmMain = OpenMain()
            ' There are 105 rows but only 100 are listed, the slider's default record count.
            Assert.Equal(100, main.ListBoxAccounts.Items.Count)
            Assert.All(main.ListBoxAccounts.Items.Cast(Of String), Sub(login) Assert.StartsWith("account", login))
            Assert.Equal("100", main.AccountCounter.Text)
            main.ListBoxAccounts.SelectedIndex = 4
            Assert.Equal(main.ListBoxAccounts.Items(4), main.infoAccountUsername.Text)
            Assert.Empty(boxes.Shown)
        End Using
    End Sub

    <Fact>
    Public Sub MD5EncryptShowsThe32CharacterDigest()
        Using boxes As New MessageBoxes()
            Dim main As frmMain = OpenMain()
            Dim digests As New List(Of String)
            For Each text As String In {"abc", ""}
                main.MD5Text.Text = text
                main.MD5Encrypt.PerformClick()
                digests.Add(main.MD5Encrypted.Text)
            Next
            ' These are the standard MD5 hex digests; empty input is hashed, not refused.
            Assert.Equal({"900150983cd24fb0d6963f7d28e17f72", "d41d8cd98f00b204e9800998ecf8427e"}, digests)
        End Using
    End Sub

    <Fact>
    Public Sub SendQueryRunsTheSqlOrSaysWhyNot()
        Using boxes As New MessageBoxes()
            Dim main As frmMain = OpenMain()
            ' PerformClick raises Click only when the button can be selected, which needs its tab
            ' showing.
            main.TabControl1.SelectedTab = main.TabPage2
            For Each query As String In {"", "INSERT INTO accounts (login) VALUES ('sent')", "INSERT INTO nowhere VALUES (1)"}
                main.SendQuery.Text = query
                main.SendQueryToDatabase.PerformClick()
            Next
            ' Boxes without a caption start with |; the last one carries the server's error.
            Assert.Equal({"|You need to write a query first!", "|Query has been successfully sended!", "Error sending Query|Table 'l2jdb.nowhere' doesn't exist"}, boxes.Shown)
            ' The constructor emptied the table, so ExecuteScalar returns the one inserted login.
            Assert.Equal("sent", Sql("SELECT login FROM accounts"))
        End Using
    End Sub
End Class
