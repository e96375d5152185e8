Imports MySql.Data.MySqlClient
Imports System.Text.RegularExpressions


''' <summary>
''' Registers a new user in a MySQL Login table from the form's Username, Password, Retype and Email
''' fields. Clicking the register button opens a fresh connection from the saved connection string,
''' checks the e-mail against a pattern, checks that the fields are filled and the two passwords
''' match, then looks the name up in Login and inserts a row only when no match exists. The password
''' is stored through HashPassword. The register button shows only when the three main fields are
''' filled and the checkbox is ticked, and the Retype box flags a mismatch as it is typed.
''' </summary>
Public Class Form3


    ''' <summary>
    ''' Set anew on each register click and closed at its end; no other handler uses it.
    ''' </summary>
    Dim MySqlConnection As MySqlConnection

    Private Sub btnRegistered_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRegistered.Click

        MySqlConnection = New MySql.Data.MySqlClient.MySqlConnection
        MySqlConnection.ConnectionString = _
        My.MySettings.Default.useridConnectionString

        Dim reader As MySqlDataReader
        Dim MySqlCommand As MySqlCommand
        Dim sqlQuery As String

        Try
            ' If opening fails, the form closes and the handler exits before any validation runs.
            MySqlConnection.Open()

        Catch ex As MySqlException
            MsgBox("Error connecting to database")
            Me.Close()
            Exit Sub

        End Try


        ' Check the e-mail address against the regular expression.
        Dim isEmail As Boolean
        Try

            isEmail = Regex.IsMatch(Email.Text, "\A(?:[a-z0-9!#$%&'*+/=?^_`{|}~-]+(?:\.[a-z0-9!#$%&'*+/=?^_`{|}~-]+)*@(?:[a-z0-9](?:[a-z0-9-]*[a-z0-9])?\.)+[a-z0-9](?:[a-z0-9-]*[a-z0-9])?)\Z", RegexOptions.IgnoreCase)
        Catch ex As ArgumentException
            ' Syntax error in the regular expression.
        End Try


        If isEmail = False Then
            MsgBox("Not a valid Email address", MsgBoxStyle.Critical, "Error")

        Else
            ' The name goes in as a parameter rather than being pasted into the SQL.
            sqlQuery = "Select * FROM Login WHERE User = @User;"
            MySqlCommand = New MySqlCommand()
            MySqlCommand.Connection = MySqlConnection
            MySqlCommand.CommandText = sqlQuery
            MySqlCommand.Parameters.AddWithValue("@User", Username.Text)

            If Username.Text = "" Then
                MsgBox("Enter a Username ")
            ElseIf Password.Text = "" Then
                MsgBox("Enter a  Password")
            ElseIf Email.Text = "" Then
                MsgBox("Enter a valid Imail")
            ElseIf (Password.Text <> Retype.Text) Then
                MsgBox("Imvalid password")
            Else
                ' Runs only after every field check has passed, and the reader stays open on the
                ' connection.
                reader = MySqlCommand.ExecuteReader
                If Not reader.HasRows Then

                    ' The open reader still holds the connection, so the connection is closed and
                    ' reopened before the insert can run on it.
                    MySqlCommand.Connection.Close()
                    MySqlCommand.Connection.Open()
                    sqlQuery = "INSERT INTO Login (User,Password,EMail) VALUES (@NewUser,@Password,@EMail)"
                    MySqlCommand.Connection = MySqlConnection
                    MySqlCommand.CommandText = sqlQuery
                    ' This drops the @User parameter left over from the lookup before the three
                    ' insert parameters are added.
                    MySqlCommand.Parameters.Clear()
                    MySqlCommand.Parameters.AddWithValue("@NewUser", Username.Text)
                    MySqlCommand.Parameters.AddWithValue("@Password", HashPassword(Password.Text))
                    MySqlCommand.Parameters.AddWithValue("@EMail", Email.Text)
                    ' ExecuteReader here runs the INSERT, and no rows are read back.
                    reader = MySqlCommand.ExecuteReader
                    MsgBox("You are now registered", MsgBoxStyle.Information)
                ElseIf reader.HasRows Then
                    MsgBox("Existing Username", MsgBoxStyle.Critical)


                Else
                    Application.Restart()
                End If
            End If

        End If
        ' Reached on every path after a successful open, including validation failures.
        MySqlConnection.Close()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub


    Private Sub Retype_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Retype.TextChanged
        ' Checked only on keystrokes in Retype, so later edits to Password leave the label
        ' unchanged.
        If (Password.Text <> Retype.Text) Then
            Label5.Text = "Imvalid password"
        Else
            Label5.Text = ""
        End If
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged

        ' Any empty field hides the button whatever the checkbox state. Because this runs only
        ' when the box is toggled, filling a field afterwards does not change visibility.
        If Username.Text = "" Then
            btnRegistered.Visible = False
        ElseIf Password.Text = "" Then
            btnRegistered.Visible = False

        ElseIf Email.Text = "" Then
            btnRegistered.Visible = False

        Else

            btnRegistered.Visible = CheckBox1.Checked


        End If
    End Sub

    ' The password is stored as a salted PBKDF2-SHA256 hash: Base64 salt, a colon, Base64 hash.
    Private Function HashPassword(ByVal plain As String) As String
        ' Uses a 16-byte random salt, 100,000 iterations and a 32-byte key. The fresh salt on each
        ' call gives the same password a different string every time, so checking it needs the
        ' stored salt.
        Using pbkdf2 As New System.Security.Cryptography.Rfc2898DeriveBytes(plain, 16, 100000, System.Security.Cryptography.HashAlgorithmName.SHA256)
            Return Convert.ToBase64String(pbkdf2.Salt) & ":" & Convert.ToBase64String(pbkdf2.GetBytes(32))
        End Using
    End Function

    Public Function vldEmail(ByVal emlAddress As String) As Boolean
        Dim objRegEx As System.Text.RegularExpressions.Regex = _
        New System.Text.RegularExpressions.Regex("^([a-zA-Z0-9_\-\.]+)@[a-z0-9-]+(\.[a-z0-9-]+)*(\.[a-z]{2,3})$")
        vldEmail = False
        If emlAddress = "" Then
            vldEmail = False
        Else
            vldEmail = objRegEx.IsMatch(emlAddress)
        End If
    End Function

    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
