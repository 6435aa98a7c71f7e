Imports System.Security
Imports System.Security.Cryptography
Imports System.Text
Imports System.IO
Imports System.Configuration
Imports CalneLix.tallebex

Namespace My
    Partial Friend Class MyApplication
        Private TripleDes As New TripleDESCryptoServiceProvider
        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            'This event handler will run before this application launches
            Try
                DevExpress.UserSkins.BonusSkins.Register()
                DevExpress.Skins.SkinManager.EnableFormSkins()
                DevExpress.LookAndFeel.LookAndFeelHelper.ForceDefaultLookAndFeelChanged()
                Dim frmUpdater As New Updater
                frmUpdater.TopMost = True
                frmUpdater.ShowDialog()
                frmUpdater.Dispose()
                frmUpdater = Nothing

                'First-Time Screen that has the User Login Restore and the Membership Restore.
                If My.Settings.FirstTimeScreen = True Then
                    Dim newFrm As New frmFirstTime
                    newFrm.TopMost = True
                    newFrm.ShowDialog()
                    newFrm.Dispose()
                    newFrm = Nothing
                End If

                If My.Settings.FirstTimeSetup = False And My.Settings.HashPassword = True Then
                    If My.Settings.SQLPath <> String.Empty Then
                        'Creates the connection and creates the hash values.
                        TripleDes.Key = TruncateHash("ENCRYPTION_KEY_PLACEHOLDER", TripleDes.KeySize \ 8)
                        TripleDes.IV = TruncateHash("", (TripleDes.BlockSize \ 8))
                        Dim nConn As String = GetConnectionString(My.Settings.SQLPath)
                        SaveConnection(nConn)
                        'Now Save that the password has been hashed.
                        My.Settings.HashPassword = False
                        My.Settings.Save()
                    End If
                End If

                If My.Settings.UseLocalDB = False Then
                    If Not My.Settings.SQLPath = String.Empty Then
                        'Creates the connection and creates the hash values.
                        TripleDes.Key = TruncateHash("ENCRYPTION_KEY_PLACEHOLDER", TripleDes.KeySize \ 8)
                        TripleDes.IV = TruncateHash("", (TripleDes.BlockSize \ 8))
                        Dim nConn As String = GetConnectionString(My.Settings.SQLPath)
                        SaveConnection(nConn)
                    End If
                Else
                    'Here check if they want to just use Local DB and not SQL Server Services.
                    'We only want to change the connection string to LocalDB
                    Dim strLocalConn As String = My.Settings.POSConnStringLocal
                    strLocalConn = strLocalConn.Replace("?", Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\DraleVik Corp\LocalDB")
                    SaveConnection(strLocalConn)
                    Process.Start("cmd", "/c SqlLocalDB s v11.0")
                End If

                'Here go into setting up the SQL Server against a local instance.
                If My.Settings.FirstTimeSetup = True And My.Settings.UseLocalDB = False Then
                    Dim strConnection As String = String.Empty
                    strConnection = My.Settings.SQLPath
                    'Run the SQL Connection Setup Dialog when no SQL server connection is set.
                    If strConnection.Trim = String.Empty Then
                        Dim frm As New SQLServerConnectionDialog
                        frm.ShowDialog()
                        If frm.Cancel = False Then
                            strConnection = frm.ConnectionString
                            If strConnection.Contains("Integrated Security=True") Then
                                strConnection = strConnection.Replace("Integrated Security=True", "Integrated Security=SSPI")
                            End If
                            My.Settings.SQLPath = strConnection
                            My.Settings.Save()
                            If strConnection <> String.Empty Then
                                My.Settings.Save()
                                SaveConnection(strConnection)
                            End If
                            frm.Dispose()
                            End
                        End If
                    End If
                End If
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
            Try
                If My.Settings.UseLocalDB = False Then
                    Dim strConnection As String = String.Empty
                    strConnection = My.Settings.SQLPath
                    'Run the SQL Connection Setup Dialog when no SQL server connection is set.
                    If strConnection.Trim = String.Empty Then
                        Dim frm As New SQLServerConnectionDialog
                        frm.ShowDialog()
                        If frm.Cancel = False Then
                            strConnection = frm.ConnectionString
                            If strConnection.Contains("Integrated Security=True") Then
                                strConnection = strConnection.Replace("Integrated Security=True", "Integrated Security=SSPI")
                            End If

                            If strConnection = String.Empty Then
                                MessageBox.Show("Connection String is not in the correct format")
                                End
                            Else
                                My.Settings.SQLPath = strConnection
                                My.Settings.Save()
                                TripleDes.Key = TruncateHash("ENCRYPTION_KEY_PLACEHOLDER", TripleDes.KeySize \ 8)
                                TripleDes.IV = TruncateHash("", (TripleDes.BlockSize \ 8))
                                My.Settings.HashPassword = False
                                Dim nConn As String = GetConnectionString(My.Settings.SQLPath)
                                SaveConnection(nConn)
                            End If
                        End If
                        frm.Dispose()
                    End If
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            Try
                'Test the Connection to See if it opens online or if it works offline only.
                Dim dtConn As DataTable = dbConnection.CheckConnection
                If dtConn.Rows.Count > 0 Then
                    'It will open online
                    My.Settings.Offline = False
                    My.Settings.Save()
                Else
                    Dim newFrm As New frmOffline
                    newFrm.TopMost = True
                    newFrm.ShowDialog()
                    newFrm.Dispose()
                End If
            Catch ex As Exception
                'It will open offline
                If ServerUnreachable(ex) Then
                    'Open this module in offline mode with no connection.
                    Dim newFrm As New frmOffline
                    newFrm.TopMost = True
                    newFrm.ShowDialog()
                    newFrm.Dispose()
                Else
                    MessageBox.Show(ex.Message)
                End If
            End Try
        End Sub

        ''' <summary>
        ''' The server can't be reached. Mono's SqlClient words a failed connection otherwise than
        ''' .NET's, but raises it as a SqlException of class 20 or above, as a broken connection is.
        ''' </summary>
        Friend Shared Function ServerUnreachable(ByVal ex As Exception) As Boolean
            Return ex.ToString.Contains("network-related") Or ex.ToString.Contains("Error Locating Server") Or (TypeOf ex Is System.Data.SqlClient.SqlException AndAlso CType(ex, System.Data.SqlClient.SqlException).Class >= 20)
        End Function

        'The Default Connection String in the Settings is Overwritten.
        Public Shared Function SaveConnection(ByVal strConn As String) As Boolean
            Dim _cfgMgr As System.Configuration.Configuration = ConfigurationManager.OpenExeConfiguration(ConfigurationUserLevel.None)
            Dim _conSection As ConnectionStringsSection = CType(_cfgMgr.GetSection("connectionStrings"), ConnectionStringsSection)
            Dim _conStrSettings As ConnectionStringSettings = _conSection.ConnectionStrings("CalneLix.My.MySettings.POSConnectionString")
            If _conStrSettings Is Nothing Then
                Throw New Exception("Invalid config file")
            Else
                _conStrSettings.ConnectionString = strConn
                'Provider Name can be any no need to specify
                _cfgMgr.Save(ConfigurationSaveMode.Modified)
                ConfigurationManager.RefreshSection("connectionStrings")
                My.Settings("POSConnectionString") = strConn
                My.Settings.Save()
                Return True
            End If
        End Function

        Private Function GetConnectionString(ByVal connName As String) As String
            Dim retVal As String = String.Empty
            Dim strBuild As New System.Data.SqlClient.SqlConnectionStringBuilder(connName)

            'Check to see if the password has been hashed.
            Dim pWord As String
            If My.Settings.HashPassword = False Then
                pWord = Decrypt(strBuild.Password)
            Else
                pWord = Encrypt(strBuild.Password)
            End If
            strBuild.Password = pWord

            retVal = strBuild.ToString

            'Set the Return to the connection string.
            Return retVal
        End Function


        Private Function Encrypt(ByVal plaintext As String) As String
            'Get Bytes of Plaintext String.
            Dim plaintextBytes() As Byte = System.Text.Encoding.Unicode.GetBytes(plaintext)

            'Create Stream.
            Dim ms As New System.IO.MemoryStream

            'Create Crypto Stream that wraps Stream and encrypts any
            'Bytes that come through it.
            Dim encStream As New CryptoStream(ms, TripleDes.CreateEncryptor(), CryptoStreamMode.Write)

            'Write Plaintext Bytes to Crypto Stream which is wrapping
            'memory stream, encrypting as they come through to the memory
            'stream.
            encStream.Write(plaintextBytes, 0, plaintextBytes.Length)
            encStream.FlushFinalBlock()

            'Get Encrypted Array of Bytes from Memory Stream.
            Return Convert.ToBase64String(ms.ToArray)
        End Function

        Private Function Decrypt(ByVal encryptedtext As String) As String
            Dim retVal As String

            Try
                'Get Encrypted Array of Bytes.
                Dim encryptedBytes() As Byte = Convert.FromBase64String(encryptedtext)

                'Create Stream.
                Dim ms As New System.IO.MemoryStream

                'Create Crypto Stream that wraps Stream and decrypts any
                'Bytes that are written to it.
                Dim decStream As New CryptoStream(ms, TripleDes.CreateDecryptor(), CryptoStreamMode.Write)

                'Write Encrypted Bytes to Crypto Stream which is wrapping
                'memory stream, decrypting as they come through to the memory
                'stream.
                decStream.Write(encryptedBytes, 0, encryptedBytes.Length)
                decStream.FlushFinalBlock()

                'return the decrypted array of bytes and convert them to a string.
                retVal = System.Text.Encoding.Unicode.GetString(ms.ToArray)
            Catch ex As Exception
                Throw

            End Try
            Return retVal
        End Function

        Private Function TruncateHash(ByVal key As String, ByVal length As Integer) As Byte()

            'Create a Hasher Object from System.Security.Cryptography.
            Dim sha1 As New SHA1CryptoServiceProvider

            'SHA1 Produces an Array of Length 160 Bits.
            Dim keyBytes() As Byte = System.Text.Encoding.Unicode.GetBytes(key)
            Dim hash() As Byte = sha1.ComputeHash(keyBytes)

            'Adjust Byte() via Array to Desired Length.
            ReDim Preserve hash(length - 1)
            Return hash
        End Function
    End Class


End Namespace
