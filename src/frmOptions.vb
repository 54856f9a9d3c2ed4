' Runs an options dialog where the user enters MySQL connection details, tests them, saves part of
' them to user settings and opens the main form. The Load handler fills the host, username and
' database boxes from My.Settings, and the save button writes those same three back, so they carry
' over between sessions. The test button builds a connection string from all four boxes. It
' reports the outcome through a message box, a status label and the colours of a spinning
' indicator. A trackbar maps its position to a record count shown in a text box.
Imports MySql.Data.MySqlClient

Public Class frmOptions

    ''' <summary>
    ''' Declares the Win32 Sleep function from kernel32, which suspends the calling thread for the
    ''' given number of milliseconds.
    ''' </summary>
    Private Declare Sub Sleep Lib "kernel32" (ByVal dwMilliseconds As Integer)

    Private Sub TestConnection_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TestConnection.Click
        ' Holds the form's thread for three seconds before the attempt, so the dialog neither
        ' repaints nor responds to input during that wait.
        Sleep(3000)

        ' The builder assembles the string from the four text boxes and quotes values as needed,
        ' so characters such as a semicolon in the password do not break the key/value format.
        Dim LoginTestServer As String = (New MySqlConnectionStringBuilder With {.Server = connectIP.Text, .UserID = connectUsername.Text, .Password = connectPassword.Text, .Database = connectDatabase.Text}).ConnectionString

        Try
            Dim ConnectionTest As New MySqlConnection(LoginTestServer)
            ' Opening is the actual test; nothing is queried, so on success the connection is
            ' closed at once and the indicator turns green.
            ConnectionTest.Open()
            ConnectionTest.Close()
            MessageBox.Show("Connection to the database is successful")
            DatabaseChecker.Text = "Connection to the database is successful"
            SpinningProgress1.ActiveSegmentColour = Color.DarkGreen
            SpinningProgress1.TransistionSegmentColour = Color.Green
        Catch EX As MySqlException
            ' Only MySqlException is caught, such as bad credentials or an unreachable host; the
            ' same message goes to the popup and the status label, and the indicator turns red as
            ' the tooltip legend describes.
            MessageBox.Show(EX.Message)
            DatabaseChecker.Text = EX.Message
            SpinningProgress1.ActiveSegmentColour = Color.DarkRed
            SpinningProgress1.TransistionSegmentColour = Color.Red
        End Try

    End Sub

    Private Sub frmOptions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Only these three values are restored; they are the same ones Button1_Click writes, and
        ' the password box starts empty.
        connectIP.Text = My.Settings.HostIP
        connectUsername.Text = My.Settings.Username
        connectDatabase.Text = My.Settings.Database

        ToolTip1.SetToolTip(BarFloodProtection, "Flood Protection: The records he must load on each Editor.")
        ToolTip1.SetToolTip(databaseL2JDot, "Remember that L2JDot is only for Chronicle: Interlude")
        ToolTip1.SetToolTip(GroupBox3, "NOT WORKING YET")
        ToolTip1.SetToolTip(GroupBox4, "NOT WORKING YET")
        ToolTip1.SetToolTip(SpinningProgress1, "Blue: Not connect to database" & vbNewLine & "Red: Connect Fail" & vbNewLine & "Green: Connected to Database")

    End Sub


    Private Sub BarFloodProtection_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles BarFloodProtection.Scroll
        ' Trackbar positions 0 to 31 each map to a fixed count. The steps are 100 up to position 9
        ' (1000), then 500 up to position 13, 1000 up to 20 and 5000 up to 28, after which the
        ' last three are 75000, 90000 and 100000. For example, position 12 gives 2500. The integer
        ' is converted implicitly to its string form for Text, and a position outside 0 to 31
        ' leaves the text unchanged.
        If BarFloodProtection.Value = 0 Then
            FloodProtection.Text = 100
        ElseIf BarFloodProtection.Value = 1 Then
            FloodProtection.Text = 200
        ElseIf BarFloodProtection.Value = 2 Then
            FloodProtection.Text = 300
        ElseIf BarFloodProtection.Value = 3 Then
            FloodProtection.Text = 400
        ElseIf BarFloodProtection.Value = 4 Then
            FloodProtection.Text = 500
        ElseIf BarFloodProtection.Value = 5 Then
            FloodProtection.Text = 600
        ElseIf BarFloodProtection.Value = 6 Then
            FloodProtection.Text = 700
        ElseIf BarFloodProtection.Value = 7 Then
            FloodProtection.Text = 800
        ElseIf BarFloodProtection.Value = 8 Then
            FloodProtection.Text = 900
        ElseIf BarFloodProtection.Value = 9 Then
            FloodProtection.Text = 1000
        ElseIf BarFloodProtection.Value = 10 Then
            FloodProtection.Text = 1500
        ElseIf BarFloodProtection.Value = 11 Then
            FloodProtection.Text = 2000
        ElseIf BarFloodProtection.Value = 12 Then
            FloodProtection.Text = 2500
        ElseIf BarFloodProtection.Value = 13 Then
            FloodProtection.Text = 3000
        ElseIf BarFloodProtection.Value = 14 Then
            FloodProtection.Text = 4000
        ElseIf BarFloodProtection.Value = 15 Then
            FloodProtection.Text = 5000
        ElseIf BarFloodProtection.Value = 16 Then
            FloodProtection.Text = 6000
        ElseIf BarFloodProtection.Value = 17 Then
            FloodProtection.Text = 7000
        ElseIf BarFloodProtection.Value = 18 Then
            FloodProtection.Text = 8000
        ElseIf BarFloodProtection.Value = 19 Then
            FloodProtection.Text = 9000
        ElseIf BarFloodProtection.Value = 20 Then
            FloodProtection.Text = 10000
        ElseIf BarFloodProtection.Value = 21 Then
            FloodProtection.Text = 15000
        ElseIf BarFloodProtection.Value = 22 Then
            FloodProtection.Text = 20000
        ElseIf BarFloodProtection.Value = 23 Then
            FloodProtection.Text = 25000
        ElseIf BarFloodProtection.Value = 24 Then
            FloodProtection.Text = 30000
        ElseIf BarFloodProtection.Value = 25 Then
            FloodProtection.Text = 35000
        ElseIf BarFloodProtection.Value = 26 Then
            FloodProtection.Text = 40000
        ElseIf BarFloodProtection.Value = 27 Then
            FloodProtection.Text = 45000
        ElseIf BarFloodProtection.Value = 28 Then
            FloodProtection.Text = 50000
        ElseIf BarFloodProtection.Value = 29 Then
            FloodProtection.Text = 75000
        ElseIf BarFloodProtection.Value = 30 Then
            FloodProtection.Text = 90000
        ElseIf BarFloodProtection.Value = 31 Then
            FloodProtection.Text = 100000
        End If

    End Sub

    Private Sub ConnectServer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConnectServer.Click
        ' Or evaluates all four comparisons, and any blank box blocks the main form; the fields
        ' are only checked for being empty, with no connection attempt, before frmMain's default
        ' instance is shown.
        If connectIP.Text = "" Or connectPassword.Text = "" Or connectUsername.Text = "" Or connectDatabase.Text = "" Then
            MessageBox.Show("Please fillin your Database Host/IP, Username, Password, Database Name")
        Else : frmMain.Show()
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Save persists these values to the user settings, so the Load handler finds them again
        ' after a restart.
        My.Settings.HostIP = connectIP.Text
        My.Settings.Username = connectUsername.Text
        My.Settings.Database = connectDatabase.Text
        My.Settings.Save()

        MessageBox.Show("The settings has been saved!")

    End Sub
End Class
