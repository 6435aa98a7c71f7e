Imports System.Data.SqlClient
Imports Microsoft.ApplicationBlocks.Data

Namespace tallebex
Partial Public NotInheritable Class dbConnection

    ' The time clock passes its dates and times as text ("MM/d/yyyy" and "MM/d/yyyy h:mm:ss tt");
    ' they are sent as DateTime parameters, so they compare equal to what was stored.

    ''' <summary>
    ''' Opens a TimeClock row for the user on ClockDate, clocked in at TimeIn.
    ''' </summary>
    Public Shared Sub ClockIn(ByVal IDNumber As String, ByVal ClockDate As String, ByVal TimeIn As String)
        Dim strSQL As String = "INSERT INTO TimeClock (IDNumber, date_timein, time_timein, Company) VALUES (@IDNumber, @Date, @TimeIn, @Company)"
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, strSQL, NewTextParameter("@IDNumber", IDNumber), New SqlParameter("@Date", CDate(ClockDate)), New SqlParameter("@TimeIn", CDate(TimeIn)), NewTextParameter("@Company", Environment.MachineName))
        CloseSqlConn()
    End Sub

    ''' <summary>
    ''' The WHERE part naming the open row of the user's shift that started at TimeIn on ClockDate.
    ''' </summary>
    Private Const OpenShift As String = " WHERE IDNumber = @IDNumber AND date_timein = @Date AND time_timein = @TimeIn AND time_timeout IS NULL"

    Private Shared Function ShiftParameters(ByVal IDNumber As String, ByVal ClockDate As String, ByVal TimeIn As DateTime, ByVal name As String, ByVal value As DateTime) As SqlParameter()
        Return {NewTextParameter("@IDNumber", IDNumber), New SqlParameter("@Date", CDate(ClockDate)), New SqlParameter("@TimeIn", TimeIn), New SqlParameter(name, value)}
    End Function

    Public Shared Sub Clockout(ByVal IDNumber As String, ByVal ClockDate As String, ByVal TimeIn As DateTime, ByVal TimeOut As String)
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, "UPDATE TimeClock SET time_timeout = @TimeOut" & OpenShift, ShiftParameters(IDNumber, ClockDate, TimeIn, "@TimeOut", CDate(TimeOut)))
        CloseSqlConn()
    End Sub

    ''' <summary>
    ''' Back from lunch now.
    ''' </summary>
    Public Shared Sub Lunchin(ByVal IDNumber As String, ByVal ClockDate As String, ByVal TimeIn As DateTime)
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, "UPDATE TimeClock SET time_LunchIn = @LunchIn" & OpenShift, ShiftParameters(IDNumber, ClockDate, TimeIn, "@LunchIn", Now))
        CloseSqlConn()
    End Sub

    Public Shared Sub Lunchout(ByVal IDNumber As String, ByVal ClockDate As String, ByVal TimeIn As DateTime, ByVal LunchOut As String)
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, "UPDATE TimeClock SET time_LunchOut = @LunchOut" & OpenShift, ShiftParameters(IDNumber, ClockDate, TimeIn, "@LunchOut", CDate(LunchOut)))
        CloseSqlConn()
    End Sub

    ''' <summary>
    ''' The user's shift of ClockDate that has just been clocked out (no totals yet) and took a
    ''' lunch break.
    ''' </summary>
    Public Shared Function LunchHours(ByVal IDNumber As String, ByVal ClockDate As String, ByVal TimeNow As String) As DataTable
        Dim strSQL As String = "SELECT * FROM TimeClock WHERE IDNumber = @IDNumber AND date_timein = @Date AND time_timeout IS NOT NULL AND RegularHours IS NULL AND time_LunchOut IS NOT NULL AND time_LunchIn IS NOT NULL ORDER BY ID DESC"
        Return SqlHelper.ExecuteDataset(SqlConn, CommandType.Text, strSQL, NewTextParameter("@IDNumber", IDNumber), New SqlParameter("@Date", CDate(ClockDate))).Tables(0)
    End Function

    ''' <summary>
    ''' The user's shift of ClockDate that has just been clocked out and has no totals yet.
    ''' </summary>
    Public Shared Function InOutHours(ByVal IDNumber As String, ByVal ClockDate As String, ByVal TimeNow As String) As DataTable
        Dim strSQL As String = "SELECT * FROM TimeClock WHERE IDNumber = @IDNumber AND date_timein = @Date AND time_timeout IS NOT NULL AND RegularHours IS NULL ORDER BY ID DESC"
        Return SqlHelper.ExecuteDataset(SqlConn, CommandType.Text, strSQL, NewTextParameter("@IDNumber", IDNumber), New SqlParameter("@Date", CDate(ClockDate))).Tables(0)
    End Function

    ''' <summary>
    ''' Writes the hours ("h:m:s") of the shift that InOutHours finds: RegularHours up to 8, OT1
    ''' above 8 and Total worked.
    ''' </summary>
    Public Shared Sub Totals(ByVal IDNumber As String, ByVal ClockDate As String, ByVal TimeNow As String, ByVal RegularHours As String, ByVal OT1 As String, ByVal Total As String)
        Dim strSQL As String = "UPDATE TimeClock SET RegularHours = @RegularHours, OT1 = @OT1, Total = @Total WHERE IDNumber = @IDNumber AND date_timein = @Date AND time_timeout IS NOT NULL AND RegularHours IS NULL"
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, strSQL, NewTextParameter("@RegularHours", RegularHours), NewTextParameter("@OT1", OT1), NewTextParameter("@Total", Total), NewTextParameter("@IDNumber", IDNumber), New SqlParameter("@Date", CDate(ClockDate)))
        CloseSqlConn()
    End Sub

End Class
End Namespace
