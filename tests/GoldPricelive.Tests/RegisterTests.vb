Imports Gold_Price_live
Imports MySql.Data.MySqlClient

' Form3 opened from Form1, registering into the Login table of this machine's database.
Public Class RegisterTests
    Implements IDisposable

    ''' <summary>
    ''' Every test registers under this address; the constructor and Dispose delete its rows so each
    ''' test starts with none.
    ''' </summary>
    Private Const TestEmail As String = "xunit-register@example.com"

    Private Shared Function Sql(ByVal text As String) As Object
        Using connection As New MySqlConnection(Gold_Price_live.My.MySettings.Default.useridConnectionString)
            connection.Open()
            Using command As New MySqlCommand(text, connection)
                command.Parameters.AddWithValue("@EMail", TestEmail)
                Return command.ExecuteScalar()
            End Using
        End Using
    End Function

    Private Shared Function Logins() As Integer
        Return CInt(Sql("SELECT COUNT(*) FROM Login WHERE EMail = @EMail"))
    End Function

    ' The state of the connection that Form3 opens on each click.
    Private Shared Function RegisterConnectionState(ByVal register As Form3) As ConnectionState
        ' Reads Form3's private MySqlConnection field by reflection, so these tests depend on that
        ' field's name.
        Return CType(GetType(Form3).GetField("MySqlConnection", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(register), MySqlConnection).State
    End Function

    ''' <summary>
    ''' xUnit builds a new instance for each test, so this cleanup runs before every test.
    ''' </summary>
    Public Sub New()
        Sql("DELETE FROM Login WHERE EMail = @EMail")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
        Sql("DELETE FROM Login WHERE EMail = @EMail")
    End Sub

    ''' <summary>
    ''' Fills every field with password "secret" and ticks the agreement box; callers choose user,
    ''' address and retype.
    ''' </summary>
    Private Shared Function Filled(ByVal user As String, ByVal email As String, ByVal retype As String) As Form3
        Dim register As Form3 = OpenForm3()
        register.Username.Text = user
        register.Password.Text = "secret"
        register.Retype.Text = retype
        register.Email.Text = email
        register.CheckBox1.Checked = True
        Return register
    End Function

    <Fact>
    Public Sub RegistersANewUserAndRefusesTheSameNameAgain()
        Dim register As Form3 = Filled("xunit-user", TestEmail, "secret")
        ' A first registration shows one message, adds one row and must leave Form3's connection
        ' closed.
        Assert.Equal(1, Captions(Sub() register.btnRegistered.PerformClick()).Count)
        Assert.Equal(1, Logins())
        Assert.Equal(ConnectionState.Closed, RegisterConnectionState(register))
        ' The stored password is a Base64 salt and Base64 hash joined by a colon; rehashing
        ' "secret" with PBKDF2-SHA256, 100000 iterations and 32 bytes must reproduce the hash.
        Dim stored() As String = CStr(Sql("SELECT Password FROM Login WHERE EMail = @EMail")).Split(":"c)
        Using pbkdf2 As New Security.Cryptography.Rfc2898DeriveBytes("secret", Convert.FromBase64String(stored(0)), 100000, Security.Cryptography.HashAlgorithmName.SHA256)
            Assert.Equal(stored(1), Convert.ToBase64String(pbkdf2.GetBytes(32)))
        End Using

        ' Registering the same name again shows one message and adds no row.
        Dim again As List(Of String) = Captions(Sub() register.btnRegistered.PerformClick())
        Assert.Equal(1, again.Count)
        Assert.Equal(1, Logins())
        Assert.Equal(ConnectionState.Closed, RegisterConnectionState(register))
    End Sub

    <Fact>
    Public Sub RefusesAnInvalidEmailAnEmptyUserAndADifferentRetype()
        Dim register As Form3 = Filled("xunit-user", "not an address", "secret")
        ' A malformed address is refused with one box captioned "Error".
        Assert.Equal({"Error"}, Captions(Sub() register.btnRegistered.PerformClick()))

        register.Email.Text = TestEmail
        ' A mismatched retype, then an empty user name, each give one message and no stored row.
        register.Retype.Text = "other"
        Assert.Equal(1, Captions(Sub() register.btnRegistered.PerformClick()).Count)

        register.Retype.Text = "secret"
        register.Username.Text = ""
        Assert.Equal(1, Captions(Sub() register.btnRegistered.PerformClick()).Count)
        Assert.Equal(0, Logins())
        Assert.Equal(ConnectionState.Closed, RegisterConnectionState(register))
    End Sub

    <Fact>
    Public Sub AgreeShowsTheButtonOnlyWhenFilledAndRetypeWarns()
        Dim register As Form3 = OpenForm3()
        ' Ticking the agreement box on an empty form keeps the register button hidden; it appears
        ' only after every field is filled and the box is ticked again.
        register.CheckBox1.Checked = True
        Assert.False(register.btnRegistered.Visible)

        register.CheckBox1.Checked = False
        register.Username.Text = "xunit-user"
        register.Password.Text = "secret"
        register.Retype.Text = "secre"
        Assert.Equal("Imvalid password", register.Label5.Text)
        register.Retype.Text = "secret"
        Assert.Equal("", register.Label5.Text)
        register.Email.Text = TestEmail
        register.CheckBox1.Checked = True
        Assert.True(register.btnRegistered.Visible)

        ' vldEmail must accept a full address and reject one without a top-level domain, as well
        ' as an empty string.
        Assert.True(register.vldEmail("first.last@example.com"))
        Assert.False(register.vldEmail("first.last@example"))
        Assert.False(register.vldEmail(""))

        ' Button2 must leave the registration form hidden.
        register.Button2.PerformClick()
        Assert.False(register.Visible)
    End Sub
End Class
