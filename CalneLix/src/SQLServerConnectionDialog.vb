Imports MetroFramework
Imports System.Data
Imports System.Data.SqlClient
Imports EpsonStatusAPI
Imports System.IO
Imports System.Security.Cryptography
Public Class SQLServerConnectionDialog
    ''' <summary>
    ''' Holds the connection settings that the dialog edits. The ConnectionString property reads and
    ''' replaces this builder, and the Load handler copies it into the controls, so a caller sets
    ''' ConnectionString before showing the dialog and reads it back after OK.
    ''' </summary>
    Dim conn As SqlConnectionStringBuilder = New SqlConnectionStringBuilder
    Public RootPath As String = ""
    ''' <summary>
    ''' Only the Cancel button sets this. Closing through OK or UserControl11 leaves it False.
    ''' </summary>
    Public Cancel As Boolean = False
    Dim dialogs As New ErrorMsg
    ''' <summary>
    ''' Only the OK handler sets this to True, so only then does ContructConnection store the
    ''' password encrypted instead of as typed.
    ''' </summary>
    Dim Final As Boolean = False
    ''' <summary>
    ''' ContructConnection assigns its Key and IV each time SQL authentication is chosen. Encrypt
    ''' and Decrypt use whatever key and IV it holds at that moment.
    ''' </summary>
    Dim TripleDes As New System.Security.Cryptography.TripleDESCryptoServiceProvider

    ''' <summary>
    ''' Copies the builder's settings into the controls. With integrated security, the radio buttons
    ''' and credential boxes keep their designer state.
    ''' </summary>
    Private Sub frmSQLConnectionDialog_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cbServer.Text = conn.DataSource
        cbDataBase.Text = conn.InitialCatalog

        If Not conn.IntegratedSecurity Then
            txtUser.Enabled = True
            txtPassword.Enabled = True
            rbAuthenticationWin.Checked = False
            rbAuthenticationSql.Checked = True
            txtUser.Text = conn.UserID
            txtPassword.Text = conn.Password
        End If
    End Sub

    Private Sub btnRefresh_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        SqlInstances()
    End Sub

    ''' <summary>
    ''' Rebuilds the builder from the controls. It first clears the user, password and catalog, so a
    ''' switch to Windows authentication leaves no earlier credentials behind. PersistSecurityInfo
    ''' keeps the password in the generated ConnectionString.
    ''' </summary>
    Public Sub ContructConnection()
        conn.DataSource = cbServer.Text
        conn.PersistSecurityInfo = True
        conn.UserID = ""
        conn.Password = ""
        conn.InitialCatalog = ""
        If rbAuthenticationSql.Checked Then
            ' The key is cut to KeySize \ 8 bytes and the IV to BlockSize \ 8 bytes. With the
            ' provider's default 192-bit key and 64-bit block, that is 24 and 8 bytes.
            TripleDes.Key = TruncateHash("ENCRYPTION_KEY_PLACEHOLDER", TripleDes.KeySize \ 8)
            TripleDes.IV = TruncateHash("", TripleDes.BlockSize \ 8)
            conn.PersistSecurityInfo = True
            conn.UserID = txtUser.Text
            ' While testing or listing databases, Final is False, so the server receives the real
            ' password. After OK, the builder holds the Base64 ciphertext, and a later reader
            ' needs the same key and IV to recover it.
            If Final Then
                conn.Password = Encrypt(txtPassword.Text.Trim)
            Else
                conn.Password = txtPassword.Text.Trim
            End If
        End If
        ' With an empty database box, InitialCatalog stays empty and SQL Server opens the login's
        ' default database.
        If Not cbDataBase.Text = "" Then
            conn.InitialCatalog = cbDataBase.Text
        End If
    End Sub

    ''' <summary>
    ''' Fills cbServer with the SQL Server instances visible on the network. A named instance
    ''' appears as server\instance: ServerName POS1 with InstanceName SQLEXPRESS gives
    ''' POS1\SQLEXPRESS. A default instance has a DBNull InstanceName and appears as POS1 alone.
    ''' </summary>
    Public Sub SqlInstances()
        Cursor.Current = Cursors.WaitCursor
        Try
            Dim row As DataRow
            cbServer.Items.Clear()
            For Each row In System.Data.Sql.SqlDataSourceEnumerator.Instance.GetDataSources().Rows
                Dim sourceName As String = row.Item("ServerName").ToString()
                If row.Item("InstanceName") IsNot DBNull.Value Then
                    sourceName += String.Format("\{0}", row.Item("InstanceName"))
                End If
                cbServer.Items.Add(sourceName)
            Next row
        Catch ex As Exception
            ' An enumeration error is shown, and any rows already added stay in the list. The
            ' cursor is reset afterwards in both cases.
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Connects with the settings currently in the controls and runs sp_databases, whose first
    ''' column is the database name. It runs again on every drop-down of the box.
    ''' </summary>
    Public Sub SqlDatabaseNames()
        ContructConnection()
        Cursor.Current = Cursors.WaitCursor
        Dim connString As String
        Dim databaseNames As New List(Of String)
        connString = conn.ConnectionString
        cbDataBase.Items.Clear()
        Try

            ' Inside this block, the local conn shadows the builder field.
            Using conn As New SqlConnection(connString)

                conn.Open()

                Using cmd As New SqlCommand()

                    cmd.Connection = conn

                    cmd.CommandType = CommandType.StoredProcedure

                    cmd.CommandText = "sp_databases"

                    Using dr As SqlDataReader = cmd.ExecuteReader

                        While dr.Read

                            cbDataBase.Items.Add(dr.GetString(0))
                        End While

                    End Using

                End Using
            End Using
        Catch ex As Exception

            dialogs.ShowError(ex.Message, "Software Error")

        End Try

        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Opens and closes a connection only to prove the settings work. Any failure, such as a wrong
    ''' server name or login, goes to the error dialog.
    ''' </summary>
    Public Sub TestDB()
        ContructConnection()
        Try
            Dim SqlConn As New SqlConnection(conn.ConnectionString)
            SqlConn.Open()
            SqlConn.Close()
            dialogs.ShowToast("Successful connection!!!", Me, DevComponents.DotNetBar.eToastPosition.MiddleCenter)
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    Private Sub cbServer_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbServer.DropDown
        ' Enumeration is slow, so it runs only while the list is empty. btnRefresh forces a new
        ' scan.
        If cbServer.Items.Count = 0 Then
            SqlInstances()
        End If
    End Sub

    Private Sub cbDataBase_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbDataBase.DropDown
        SqlDatabaseNames()
    End Sub

    Private Sub rbAuthenticationWin_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbAuthenticationWin.CheckedChanged
        txtUser.Enabled = False
        txtPassword.Enabled = False
    End Sub

    Private Sub rbAuthenticationSql_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbAuthenticationSql.CheckedChanged
        txtUser.Enabled = True
        txtPassword.Enabled = True
    End Sub

    Private Sub btnTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTest.Click
        TestDB()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        My.Settings.UseLocalDB = chkUseLocalDB.Checked
        My.Settings.Save()
        ' Final must be set before ContructConnection so that the stored password is the encrypted
        ' form.
        Final = True
        ContructConnection()
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Cancel = True
        Me.Close()
    End Sub

    Property ConnectionString() As String
        Get
            Return conn.ConnectionString
        End Get
        Set(ByVal value As String)
            ' The builder parses the whole string and replaces every earlier setting. A malformed
            ' string makes it throw.
            conn.ConnectionString = value
        End Set
    End Property

    ''' <summary>
    ''' Closes without setting Cancel and without rebuilding the connection from the controls.
    ''' </summary>
    Private Sub UserControl11_Click(sender As System.Object, e As System.EventArgs) Handles UserControl11.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Encodes the text as UTF-16, encrypts it with the current key and IV, and returns Base64.
    ''' FlushFinalBlock writes the padded last block. For example, "abc" is 6 bytes, pads to one
    ''' 8-byte block, and comes back as 12 Base64 characters.
    ''' </summary>
    Private Function Encrypt(ByVal plaintext As String) As String
        Dim buffer() As Byte = System.Text.UnicodeEncoding.Unicode.GetBytes(plaintext)
        Dim ms As New MemoryStream
        Dim encStream As New CryptoStream(ms, TripleDes.CreateEncryptor, System.Security.Cryptography.CryptoStreamMode.[Write])

        encStream.Write(buffer, 0, buffer.Length)
        encStream.FlushFinalBlock()
        Return Convert.ToBase64String(ms.ToArray)
    End Function

    ''' <summary>
    ''' Reverses Encrypt using the same key and IV. Bad Base64, a wrong key or bad padding all end
    ''' in the empty Catch, and the function then returns Nothing.
    ''' </summary>
    Private Function Decrypt(ByVal encryptedtext As String) As String
        Try
            Dim buffer() As Byte = Convert.FromBase64String(encryptedtext)
            Dim ms As New MemoryStream
            Dim decStream As New CryptoStream(ms, TripleDes.CreateDecryptor, System.Security.Cryptography.CryptoStreamMode.[Write])
            decStream.Write(buffer, 0, buffer.Length)
            decStream.FlushFinalBlock()
            Return System.Text.UnicodeEncoding.Unicode.GetString(ms.ToArray)
        Catch ex As Exception
        End Try
    End Function

    ''' <summary>
    ''' SHA-1 yields 20 bytes, and ReDim Preserve resizes the array to length. A length of 24
    ''' appends four zero bytes, while a length of 8 keeps the first eight.
    ''' </summary>
    Private Function TruncateHash(ByVal key As String, ByVal length As Integer) As Byte()
        Dim sha1 As New System.Security.Cryptography.SHA1CryptoServiceProvider
        ' Hash the key  
        Dim keyBytes() As Byte = System.Text.UnicodeEncoding.Unicode.GetBytes(key)
        Dim hash() As Byte = sha1.ComputeHash(keyBytes)
        ' Truncate or pad the hash  
        ReDim Preserve hash(length - 1)
        Return hash
    End Function
End Class
