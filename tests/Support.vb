Imports System.Reflection

' The stand-in database of stubs/mariadb, as the tests reach it, and the forms as the program joins them.
Friend Module Support

    Public Const Host As String = "127.0.0.1", User As String = "l2j", Password As String = "l2jpass", Database As String = "l2jdb"

    ''' <summary>Runs one statement on the stand-in database; the values go in as @p0, @p1 ...</summary>
    Public Function Sql(ByVal statement As String, ByVal ParamArray values As Object()) As Object
        Using connection As New MySqlConnection("server=" & Host & ";uid=" & User & ";pwd=" & Password & ";database=" & Database & ";")
            connection.Open()
            Dim command As New MySqlCommand(statement, connection)
            For i As Integer = 0 To values.Length - 1
                command.Parameters.AddWithValue("@p" & i, values(i))
            Next
            Return command.ExecuteScalar()
        End Using
    End Function

    ''' <summary>The options window of My.Forms, shown, with the stand-in's details typed in.</summary>
    Public Function OpenOptions() As frmOptions
        Dim options As frmOptions = My.Forms.frmOptions
        options.Show()
        options.connectIP.Text = Host
        options.connectUsername.Text = User
        options.connectPassword.Text = Password
        options.connectDatabase.Text = Database
        Return options
    End Function

    ''' <summary>Closes the forms of My.Forms, so the next test starts with new ones.</summary>
    Public Sub CloseForms()
        My.Forms.frmMain = Nothing
        My.Forms.frmOptions = Nothing
        Application.DoEvents()
    End Sub
End Module

''' <summary>
''' Closes each message box that the forms show, keeping its caption and text, while the test
''' runs; after the given seconds it closes every open form, so that no test hangs.
''' </summary>
Friend NotInheritable Class MessageBoxes
    Implements IDisposable

    Public ReadOnly Shown As New List(Of String)
    Private WithEvents Ticker As New Timer With {.Interval = 50}
    Private ReadOnly Deadline As Date

    Public Sub New(Optional ByVal seconds As Integer = 30)
        Deadline = Date.Now.AddSeconds(seconds)
        Ticker.Start()
    End Sub

    Private Sub Ticker_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Ticker.Tick
        For Each form As Form In Application.OpenForms.Cast(Of Form).ToList()
            If form.GetType().Name = "MessageBoxForm" Then
                Dim text As FieldInfo = form.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                Shown.Add(form.Text & "|" & CStr(text.GetValue(form)))
                form.Close()
            ElseIf Date.Now > Deadline Then
                form.Close()
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Ticker.Dispose()
    End Sub
End Class
