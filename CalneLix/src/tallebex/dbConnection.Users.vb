Imports System.Data.SqlClient
Imports Microsoft.ApplicationBlocks.Data

Namespace tallebex
Partial Public NotInheritable Class dbConnection

    ''' <summary>
    ''' True when user UserID's level (1 to 4) is ticked for form FormId in SecurityLevels and,
    ''' with CheckPassword, Password is the user's stored hash or the plain text of it. Message
    ''' tells why access was refused.
    ''' </summary>
    Public Shared Function CheckSecurity(ByVal FormId As Integer, ByVal Password As String, ByVal CheckPassword As Boolean, ByRef Message As String, ByVal UserID As String) As Boolean
        Dim user As DataTable = GetUserInfoClockin(UserID)
        If user.Rows.Count = 0 Then
            Message = "User not found"
            Return False
        End If
        Dim stored As String = user.Rows(0)("Password").ToString
        Dim pw As String = If(Password, String.Empty)
        If CheckPassword AndAlso stored <> pw AndAlso Not Cryptography.VerifyHash(pw, "MD5", stored) Then
            Message = "Invalid password"
            Return False
        End If
        Return CheckLevel(FormId, user.Rows(0)("Level").ToString, Message)
    End Function

    ''' <summary>
    ''' As CheckSecurity, but the user proves himself with his manager card instead of a password.
    ''' </summary>
    Public Shared Function CheckSecurityManagerCard(ByVal FormId As Integer, ByVal ManagerCard As String, ByVal CheckCard As Boolean, ByRef Message As String, ByVal UserID As String) As Boolean
        Dim user As DataTable = GetUserInfoClockin(UserID)
        If user.Rows.Count = 0 OrElse (CheckCard AndAlso user.Rows(0)("ManagerCard").ToString <> If(ManagerCard, String.Empty)) Then
            Message = "Invalid manager card"
            Return False
        End If
        Return CheckLevel(FormId, user.Rows(0)("Level").ToString, Message)
    End Function

    Private Shared Function CheckLevel(ByVal FormId As Integer, ByVal Level As String, ByRef Message As String) As Boolean
        Dim columns As String() = {"SecurityLevelOne", "SecurityLevelTwo", "SecurityLevelThree", "SecurityLevelFour"}
        Dim lvl As Integer
        If Not Integer.TryParse(Level, lvl) OrElse lvl < 1 OrElse lvl > 4 Then
            Message = "Your security level is not set"
            Return False
        End If
        Dim strSQL As String = "SELECT " & columns(lvl - 1) & " FROM SecurityLevels WHERE IDForm = @FormId"
        Dim ds As DataSet = SqlHelper.ExecuteDataset(SqlConn, CommandType.Text, strSQL, New SqlParameter("@FormId", FormId))
        If ds.Tables(0).Rows.Count > 0 AndAlso Not IsDBNull(ds.Tables(0).Rows(0)(0)) AndAlso Convert.ToBoolean(ds.Tables(0).Rows(0)(0)) Then
            Message = String.Empty
            Return True
        End If
        Message = "Your security level does not allow this"
        Return False
    End Function

    Public Shared Function GetHashedPassword(ByVal UserID As String) As String
        Dim strSQL As String = "SELECT Password FROM Users WHERE IDNumber = @IDNumber"
        ' Offline, the sign-in reads the local copy of Users.
        If My.Settings.Offline Then
            Dim dt As DataTable = ExecuteOffline(strSQL, NewTextParameter("@IDNumber", UserID))
            Return If(dt.Rows.Count > 0, dt.Rows(0)(0).ToString, String.Empty)
        End If
        Dim ds As DataSet = SqlHelper.ExecuteDataset(SqlConn, CommandType.Text, strSQL, NewTextParameter("@IDNumber", UserID))
        If ds.Tables(0).Rows.Count > 0 Then Return ds.Tables(0).Rows(0)(0).ToString
        Return String.Empty
    End Function

    ''' <summary>
    ''' The user's last four replaced password hashes, newest first.
    ''' </summary>
    Public Shared Function GetLast4Password(ByVal UserID As String) As DataTable
        Dim strSQL As String = "SELECT TOP 4 Password FROM PasswordHistory WHERE IDNumber = @IDNumber ORDER BY ID DESC"
        Return SqlHelper.ExecuteDataset(SqlConn, CommandType.Text, strSQL, NewTextParameter("@IDNumber", UserID)).Tables(0)
    End Function

    ''' <summary>
    ''' Keeps OldPassword in PasswordHistory and gives the user NewPassword dated today.
    ''' </summary>
    Public Shared Sub UpdatePassword(ByVal UserID As String, ByVal OldPassword As String, ByVal NewPassword As String)
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, "INSERT INTO PasswordHistory (IDNumber, Password, DateChanged) VALUES (@IDNumber, @Password, GETDATE())", NewTextParameter("@IDNumber", UserID), NewTextParameter("@Password", OldPassword))
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, "UPDATE Users SET Password = @Password, PaswordDate = GETDATE() WHERE IDNumber = @IDNumber", NewTextParameter("@Password", NewPassword), NewTextParameter("@IDNumber", UserID))
        CloseSqlConn()
    End Sub

    Public Shared Function GetUserInfoClockin(ByVal UserID As String) As DataTable
        Dim strSQL As String = "SELECT * FROM Users WHERE IDNumber = @IDNumber AND Terminated = 0"
        If My.Settings.Offline Then Return ExecuteOffline(strSQL, NewTextParameter("@IDNumber", UserID))
        Return SqlHelper.ExecuteDataset(SqlConn, CommandType.Text, strSQL, NewTextParameter("@IDNumber", UserID)).Tables(0)
    End Function

    Public Shared Sub Audit(ByVal UserID As Integer, ByVal AuthBy As Integer, ByVal Description As String, ByVal FormId As Integer)
        Dim strSQL As String = "INSERT INTO Audit (UserID, DateTime, AuthBy, Description, FormId) VALUES (@UserID, GETDATE(), @AuthBy, @Description, @FormId)"
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, strSQL, New SqlParameter("@UserID", UserID), New SqlParameter("@AuthBy", AuthBy), NewTextParameter("@Description", Description), New SqlParameter("@FormId", FormId))
        CloseSqlConn()
    End Sub

    ''' <summary>
    ''' Marks the user terminated; the row stays for the sales history.
    ''' </summary>
    Public Shared Sub TerminateUser(ByVal UserID As String)
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, "UPDATE Users SET Terminated = 1 WHERE IDNumber = @IDNumber", NewTextParameter("@IDNumber", UserID))
        CloseSqlConn()
    End Sub

    ''' <summary>
    ''' Status 1 = a user is signed in at the register, 0 = signed out or paused.
    ''' </summary>
    Public Shared Sub UpdateRegisterStatus(ByVal Status As Integer, ByVal TerminalId As String)
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, "UPDATE Terminal SET Online = @Status WHERE ID = @TerminalId", New SqlParameter("@Status", Status), NewTextParameter("@TerminalId", TerminalId))
        CloseSqlConn()
    End Sub

    Public Shared Function GetTerminals() As DataTable
        Return SqlHelper.ExecuteDataset(SqlConn, CommandType.Text, "SELECT ID AS TerminalId, TerminalName, IPAddress FROM Terminal ORDER BY ID").Tables(0)
    End Function

    ''' <summary>
    ''' Stores this machine's address and name for the terminal, adding the terminal if it is new.
    ''' The caller doubles single quotes for SQL; they are undone here since the value is a
    ''' parameter.
    ''' </summary>
    Public Shared Sub UpdateTerminalWithIP(ByVal TerminalId As Integer, ByVal IPAddress As String, ByVal Active As Integer, ByVal TerminalName As String)
        Dim name As String = If(TerminalName, String.Empty).Replace("''", "'")
        Dim pars As SqlParameter() = {New SqlParameter("@TerminalId", TerminalId), NewTextParameter("@IPAddress", IPAddress), New SqlParameter("@Active", Active), NewTextParameter("@TerminalName", name)}
        If SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, "UPDATE Terminal SET IPAddress = @IPAddress, Online = @Active, TerminalName = @TerminalName WHERE ID = @TerminalId", pars) = 0 Then
            pars = {New SqlParameter("@TerminalId", TerminalId), NewTextParameter("@IPAddress", IPAddress), New SqlParameter("@Active", Active), NewTextParameter("@TerminalName", name)}
            SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, "SET IDENTITY_INSERT Terminal ON; INSERT INTO Terminal (ID, TerminalName, IPAddress, Online) VALUES (@TerminalId, @TerminalName, @IPAddress, @Active); SET IDENTITY_INSERT Terminal OFF", pars)
        End If
        CloseSqlConn()
    End Sub

    ''' <summary>
    ''' The newest message waiting for the terminal, or an empty string.
    ''' </summary>
    Public Shared Function GetTerminalMessage(ByVal TerminalId As String) As String
        Dim strSQL As String = "SELECT TOP 1 Message FROM TerminalMessage WHERE Terminal = @TerminalId ORDER BY ID DESC"
        Dim ds As DataSet = SqlHelper.ExecuteDataset(SqlConn, CommandType.Text, strSQL, NewTextParameter("@TerminalId", TerminalId))
        If ds.Tables(0).Rows.Count > 0 Then Return ds.Tables(0).Rows(0)(0).ToString
        Return String.Empty
    End Function

    ''' <summary>
    ''' Removes the terminal's messages once they were shown.
    ''' </summary>
    Public Shared Sub DeleteTerminalMessage(ByVal TerminalId As String)
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, "DELETE FROM TerminalMessage WHERE Terminal = @TerminalId", NewTextParameter("@TerminalId", TerminalId))
        CloseSqlConn()
    End Sub

    Public Shared Sub DeleteTerminalMessageById(ByVal ID As String)
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, "DELETE FROM TerminalMessage WHERE ID = @ID", NewTextParameter("@ID", ID))
        CloseSqlConn()
    End Sub

    ''' <summary>
    ''' The caller doubles single quotes for SQL; they are undone here since the value is a
    ''' parameter.
    ''' </summary>
    Public Shared Sub InsertTerminalMessage(ByVal TerminalId As String, ByVal Message As String)
        Dim strSQL As String = "INSERT INTO TerminalMessage (Terminal, Message, Shown) VALUES (@TerminalId, @Message, 1)"
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, strSQL, NewTextParameter("@TerminalId", TerminalId), NewTextParameter("@Message", If(Message, String.Empty).Replace("''", "'")))
        CloseSqlConn()
    End Sub

    ''' <summary>
    ''' Marks the terminal's messages as waiting to be shown.
    ''' </summary>
    Public Shared Sub UpdateTerminalMessage(ByVal TerminalId As String)
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, "UPDATE TerminalMessage SET Shown = 0 WHERE Terminal = @TerminalId", NewTextParameter("@TerminalId", TerminalId))
        CloseSqlConn()
    End Sub

End Class
End Namespace
