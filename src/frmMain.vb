' Builds a MySQL administration window whose connection settings, selected chronicle and row limit
' all come from the controls of frmOptions. On load it shows the connection details, runs two
' count queries into the info labels, fills the account list up to the configured limit, and then
' sets tooltips from the label text those queries produced. Selecting accounts copies a name into
' the username label. Two buttons compute an MD5 hex digest of typed text and run a typed SQL
' statement, each one independently of the load path.
Imports MySql.Data.MySqlClient
Imports System.Text
Imports System.Security.Cryptography

Public Class frmMain

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '--------------------------------------
        'DATABASE INFORMATION------------------
        'Labels--------------------------------
        ConnectIP.Text = frmOptions.connectIP.Text
        ConnectUsername.Text = frmOptions.connectUsername.Text
        ConnectDatabase.Text = frmOptions.connectDatabase.Text

        ' Checks the radio buttons in a fixed order, so the first checked one decides the label;
        ' if none is checked, the label keeps its designer text.
        If frmOptions.usingChronicle1.Checked = True Then
            usingChronicle.Text = "1"
        ElseIf frmOptions.usingChronicle2.Checked = True Then
            usingChronicle.Text = "2"
        ElseIf frmOptions.usingChronicle3.Checked = True Then
            usingChronicle.Text = "3"
        ElseIf frmOptions.usingChronicle4.Checked = True Then
            usingChronicle.Text = "4"
        ElseIf frmOptions.usingChronicle5.Checked = True Then
            usingChronicle.Text = "5"
        ElseIf frmOptions.usingChronicleInterlude.Checked = True Then
            usingChronicle.Text = "Interlude"
        ElseIf frmOptions.usingChronicleKamael.Checked = True Then
            usingChronicle.Text = "Kamael"
        ElseIf frmOptions.usingChronicleHellbound.Checked = True Then
            usingChronicle.Text = "Hellbound"
        ElseIf frmOptions.usingChronicleGraciaPart1.Checked = True Then
            usingChronicle.Text = "Gracia Part 1"
        ElseIf frmOptions.usingChronicleGraciaPart2.Checked = True Then
            usingChronicle.Text = "Gracia Part 2"
        End If

        ' One connection object is shared by the three queries below; each block opens it and
        ' closes it in Finally, and that close is what lets the next block call Open again.
        Dim MySqlConnection As MySqlConnection = New MySqlConnection((New MySqlConnectionStringBuilder With {.Server = frmOptions.connectIP.Text, .UserID = frmOptions.connectUsername.Text, .Password = frmOptions.connectPassword.Text, .Database = frmOptions.connectDatabase.Text}).ConnectionString)

        '-----------------------------------------
        'Database Information Labels:
        'Players Online
        Dim myPlayersOnline As String
        myPlayersOnline = infoPlayersOnline.Text
        Dim PlayersOnlineQuery As String = "SELECT count(*) As Online FROM characters where online='1'"
        Dim PlayersOnlineCmd As MySqlCommand = New MySqlCommand(PlayersOnlineQuery, MySqlConnection)
        Try
            MySqlConnection.Open()
            Dim PlayersOnlineReader As MySqlDataReader = PlayersOnlineCmd.ExecuteReader()
            While PlayersOnlineReader.Read()
                ' count(*) yields a single row, so the loop runs once and adds the count to
                ' whatever text the label already held.
                myPlayersOnline += PlayersOnlineReader.GetValue(0).ToString
            End While
            PlayersOnlineReader.Close()
            infoPlayersOnline.Text = myPlayersOnline
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error running query", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            MySqlConnection.Close()
        End Try

        'Accounts Created
        Dim MyAccountsCreated As String
        MyAccountsCreated = infoAccountsCreated.Text
        Dim AccountsCreatedQuery As String = "SELECT count(*) FROM accounts"
        Dim AccountsCreatedCmd As MySqlCommand = New MySqlCommand(AccountsCreatedQuery, MySqlConnection)
        Try
            MySqlConnection.Open()
            Dim AccountsCreatedReader As MySqlDataReader = AccountsCreatedCmd.ExecuteReader()
            While AccountsCreatedReader.Read()
                MyAccountsCreated += AccountsCreatedReader.GetValue(0).ToString
            End While
            AccountsCreatedReader.Close()
            infoAccountsCreated.Text = MyAccountsCreated
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error running query", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            MySqlConnection.Close()
        End Try

        '------------------------------
        'ACCOUNT----------------------
        Dim ListAccountsQuery As String
        ListAccountsQuery = "SELECT * FROM accounts LIMIT @limit"
        Dim ListAccountsCMD As MySqlCommand = New MySqlCommand(ListAccountsQuery, MySqlConnection)
        Dim ListAccountsReader As MySqlDataReader
        Try
            ' CInt throws if the FloodProtection text is not a whole number; the Catch reports it,
            ' and Finally closes a connection that was never opened.
            ListAccountsCMD.Parameters.AddWithValue("@limit", CInt(frmOptions.FloodProtection.Text))
            MySqlConnection.Open()
            ListAccountsReader = ListAccountsCMD.ExecuteReader()
            While ListAccountsReader.Read()
                ' With SELECT *, column 0 is whatever the accounts table lists first, so the list
                ' content depends on the table's column order.
                Dim items = ListAccountsReader.GetValue(0).ToString()
                ListBoxAccounts.Items.Add(items)
            End While
            ListAccountsReader.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error running query", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            MySqlConnection.Close()
        End Try
        ' Shows the configured limit, not the number of rows actually added; a table with fewer
        ' rows lists fewer names.
        AccountCounter.Text() = frmOptions.FloodProtection.Text

        ' Runs after the queries so the tooltips quote the updated label text; if a query failed,
        ' they quote the label's earlier text.
        ToolTip1.SetToolTip(Label2, "There are " & infoPlayersOnline.Text & " Players Online")
        ToolTip1.SetToolTip(infoPlayersOnline, "There are " & infoPlayersOnline.Text & " Players Online")
        ToolTip1.SetToolTip(Label4, "There are " & infoAccountsCreated.Text & " accounts created")
        ToolTip1.SetToolTip(infoAccountsCreated, "There are " & infoAccountsCreated.Text & " accounts created")


    End Sub

    Private Sub ListBoxAccounts_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxAccounts.SelectedIndexChanged
        ' With nothing selected, the upper bound is -1 and VB creates an empty array, so both
        ' loops are skipped and the label stays unchanged.
        Dim MyResults(ListBoxAccounts.SelectedItems.Count - 1) As String
        Dim countlist As Integer
        For countlist = 0 To ListBoxAccounts.SelectedItems.Count - 1
            MyResults(countlist) = ListBoxAccounts.SelectedItems(countlist).ToString
        Next
        Dim countresults As Integer
        ' Each pass overwrites the label, so only the last selected item remains; for the
        ' selections "a", "b" the label ends as "b".
        For countresults = 0 To MyResults.Length - 1
            infoAccountUsername.Text = MyResults(countresults)
        Next
    End Sub

    Private Sub MD5Encrypt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MD5Encrypt.Click
        'Encrypt a string to MD5 32 characters
        Dim toEncrypt As String = MD5Text.Text
        Dim utf8 As New UTF8Encoding()
        Dim md5 As New MD5CryptoServiceProvider()
        Dim hashedBytes As Byte() = md5.ComputeHash(utf8.GetBytes(toEncrypt))
        ' MD5 gives 16 bytes, and BitConverter renders them as hyphen-separated uppercase pairs;
        ' removing the hyphens and lowercasing gives 32 hex characters, e.g. bytes 0A FF become
        ' "0A-FF" and then "0aff".
        MD5Encrypted.Text = BitConverter.ToString(hashedBytes).Replace("-", "").ToLower()
    End Sub

    Private Sub SendQueryToDatabase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SendQueryToDatabase.Click
        ' Only a fully empty box is rejected; text made only of spaces still goes to the server.
        If SendQuery.Text = "" Then
            MessageBox.Show("You need to write a query first!")
        Else
            ' A new connection is built from the current option values, so changes made in
            ' frmOptions after load take effect here.
            Dim MySqlConnection As MySqlConnection = New MySqlConnection((New MySqlConnectionStringBuilder With {.Server = frmOptions.connectIP.Text, .UserID = frmOptions.connectUsername.Text, .Password = frmOptions.connectPassword.Text, .Database = frmOptions.connectDatabase.Text}).ConnectionString)
            Dim SendQueryMyText As String
            SendQueryMyText = SendQuery.Text
            Dim SendQueryCmd As MySqlCommand = New MySqlCommand(SendQueryMyText, MySqlConnection)
            Try
                MySqlConnection.Open()
                ' ExecuteNonQuery runs any statement; rows from a SELECT are discarded, and the
                ' success message means only that no exception was raised.
                SendQueryCmd.ExecuteNonQuery()
                MessageBox.Show("Query has been successfully sended!", "", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Error sending Query", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                MySqlConnection.Close()
            End Try
        End If
    End Sub


End Class
