' Shared data-access routines for a point-of-sale program. Each method builds a SQL command, runs
' it through SqlHelper on the shared SqlConn, and returns the first result table, a scalar or
' nothing. Text values go through SqlParameter objects from NewTextParameter, while DateTime
' values are mostly written into the SQL text. The methods cover stored settings, the split login
' user lists, schedule appointments, time-clock rows and report date ranges. In offline mode the
' two login lists are built from in-memory tables trimmed by FirstRows. InvoiceItem only holds
' fields and has no behavior.
Imports Microsoft.ApplicationBlocks.Data
Imports System.Data.SqlClient

Namespace tallebex
Partial Public NotInheritable Class dbConnection
    ''' <summary>
    ''' Builds a text parameter and puts String.Empty in place of a Nothing string, so the parameter
    ''' always carries a string value.
    ''' </summary>
    Private Shared Function NewTextParameter(ByVal name As String, ByVal value As String) As SqlParameter
        Return New SqlParameter(name, CObj(If(value, String.Empty)))
    End Function

    ''' <summary>
    ''' Inserts one Settings row. The statement names no columns, so the two values fill the table's
    ''' columns in their declared order.
    ''' </summary>
    Public Shared Sub InsertSettings(ByVal POSNumber As String, ByVal ConfigFile As String)
        Dim strSQL As String = "INSERT INTO Settings VALUES(@POSNumber, @ConfigFile)"
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, strSQL, NewTextParameter("@POSNumber", POSNumber), NewTextParameter("@ConfigFile", ConfigFile))
        If SqlConn.State = ConnectionState.Open Then SqlConn.Close()
    End Sub
    ''' <summary>
    ''' Returns ConfigFileXML from the first matching row as a string, or String.Empty when no row
    ''' has this POSNumber.
    ''' </summary>
    Public Shared Function getSettings(ByVal POS As String) As String
        Dim strSQL As String = "SELECT ConfigFileXML FROM Settings Where POSNumber =@POSNumber"
        Dim ds As DataSet = SqlHelper.ExecuteDataset(SqlConn, CommandType.Text, strSQL, NewTextParameter("@POSNumber", POS))
        ' When several rows share the POSNumber, only the first one returned is read.
        If ds.Tables(0).Rows.Count > 0 Then
            Return CStr(ds.Tables(0).Rows(0).Item(0))
        Else
            Return String.Empty
        End If
    End Function

    Public Shared Function GetTopFiveUsers() As DataTable
        Dim strSQL As String = "select top 5 IDNumber, Name, CloseShiftDate, Image FROM Users Where Terminated=0 ORDER BY CloseShiftDate DESC"
        ' Offline, the sign-in reads the local copy of Users, which takes no TOP: its first five rows.
        If My.Settings.Offline Then Return FirstRows(ExecuteOffline(strSQL.Replace("top 5 ", "")), 5)
        ' Online, the server applies TOP 5 itself, so the table holds at most five active users,
        ' with the latest CloseShiftDate first.
        Dim ds As DataSet = SqlHelper.ExecuteDataset(SqlConn, CommandType.Text, strSQL)
        Return ds.Tables(0)
    End Function

    Public Shared Function GetAllUsersLogin() As DataTable
        ' Leaves out the five IDNumbers with the latest CloseShiftDate, counted over active users
        ' only. Together with GetTopFiveUsers this fills the login screen.
        Dim strSQL As String = "SELECT IDNumber, Name, CloseShiftDate, Image FROM Users Where Terminated=0 AND IDNUMBER not in (select top 5 IDNumber FROM Users Where Terminated=0 ORDER BY CloseShiftDate DESC )"
        ' Offline, the NOT IN subquery is done in memory. The five newest IDNumbers are gathered
        ' first, and those rows are then removed from the full list of active users.
        If My.Settings.Offline Then
            ' IDs are compared through ToString, so the match does not depend on the column type
            ' of the local table.
            Dim top As List(Of String) = FirstRows(ExecuteOffline("SELECT IDNumber FROM Users Where Terminated=0 ORDER BY CloseShiftDate DESC"), 5).Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString).ToList()
            Dim all As DataTable = ExecuteOffline("SELECT IDNumber, Name, CloseShiftDate, Image FROM Users Where Terminated=0")
            ' all.Select() returns an array snapshot, and Where runs over that array rather than
            ' over Rows, so removing rows inside the loop does not disturb the enumeration.
            For Each r As DataRow In all.Select().Where(Function(u) top.Contains(u(0).ToString))
                all.Rows.Remove(r)
            Next
            Return all
        End If
        Dim ds As DataSet = SqlHelper.ExecuteDataset(SqlConn, CommandType.Text, strSQL)
        Return ds.Tables(0)
    End Function

    ''' <summary>
    ''' Trims a table in place to its first count rows by removing the row at index count until none
    ''' remain past it. With 8 rows and count 5, three passes remove the rows at zero-based indexes
    ''' 5, 6 and 7, and each removal shifts the next row into index 5. The same table is returned,
    ''' and a table with count rows or fewer is left unchanged.
    ''' </summary>
    Private Shared Function FirstRows(ByVal dt As DataTable, ByVal count As Integer) As DataTable
        Do While dt.Rows.Count > count
            dt.Rows.RemoveAt(count)
        Loop
        Return dt
    End Function

    ''' <summary>
    ''' Returns every Schedule row with all of its columns.
    ''' </summary>
    Public Shared Function GetAllSchedule() As DataTable
        Dim strSQL As String = "SELECT * from schedule"
        Dim ds As DataSet = SqlHelper.ExecuteDataset(SqlConn, CommandType.Text, strSQL)
        Return ds.Tables(0)
    End Function

    ''' <summary>
    ''' Always returns True, because a failing insert surfaces as an exception from SqlHelper rather
    ''' than as False. The seven values fill the Schedule columns by position.
    ''' </summary>
    Public Shared Function AddAppointment(ByVal subject As String, ByVal description As String, ByVal tooltip As String, ByVal starttime As DateTime, ByVal enddate As DateTime, ByVal categorycolor As String, ByVal timemarkedas As String) As Boolean
        Dim strSQL As String = "INSERT INTO Schedule VALUES(@subject, @description, @tooltip, '{0}', '{1}',@categorycolor,@timemarkedas)"
        ' The two dates are written into the SQL text in the culture-independent sortable format.
        ' The text fields go through parameters.
        strSQL = String.Format(strSQL, starttime.ToString("s", System.Globalization.CultureInfo.InvariantCulture), enddate.ToString("s", System.Globalization.CultureInfo.InvariantCulture))
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, strSQL, NewTextParameter("@subject", subject), NewTextParameter("@description", description), NewTextParameter("@tooltip", tooltip), NewTextParameter("@categorycolor", categorycolor), NewTextParameter("@timemarkedas", timemarkedas))
        Return True
    End Function

    Public Shared Function gettotalhours() As DataTable
        ' Reads time-clock rows from a fixed start date onward, joined to Users for each PayRate.
        ' Rows whose RegularHours is NULL are left out.
        Dim strSQL As String = String.Format("SELECT     TimeClock.IDNumber, TimeClock.date_timein, TimeClock.time_timein, TimeClock.time_timeout, TimeClock.time_LunchOut, TimeClock.time_LunchIn, TimeClock.RegularHours, TimeClock.OT1, TimeClock.Total, TimeClock.Company, [Users].PayRate FROM  TIMECLOCK INNER JOIN [UserS] ON TimeClock.IDNumber = [Users].IdNumber WHERE     (TimeClock.date_timein >= CONVERT(DATETIME, '10/28/2013  00:00:00', 102)) AND (TimeClock.RegularHours IS NOT NULL)")
        Dim ds As DataSet = SqlHelper.ExecuteDataset(SqlConn, CommandType.Text, strSQL)
        Return ds.Tables(0)
    End Function

    Public Shared Function GetPayPeriod(ByVal Id As String) As DataTable
        ' Id arrives as a string and is sent as a text parameter.
        Dim strSQL As String = "SELECT * FROM    ReportDates WHERE   ID =@Id"
        Dim ds As DataSet = SqlHelper.ExecuteDataset(SqlConn, CommandType.Text, strSQL, NewTextParameter("@Id", Id))
        Return ds.Tables(0)
    End Function

    Public Shared Function GetClockDetails(ByVal pin As String) As DataTable
        ' Looks up a user by PIN and returns every column of every match, so the caller must
        ' handle zero rows or several.
        Dim strSQL As String = "SELECT * FROM users WHERE pin=@pin"
        Dim ds As DataSet = SqlHelper.ExecuteDataset(SqlConn, CommandType.Text, strSQL, NewTextParameter("@pin", pin))
        Return ds.Tables(0)
    End Function

    ''' <summary>
    ''' Returns the open shift for this user on that date, meaning a timeclock row with no
    ''' time_timeout yet. An empty table means no open shift.
    ''' </summary>
    Public Shared Function AlreadyClockedIn(ByVal IDNUmber As String, ByVal ClockInDate As DateTime) As DataTable
        ' The date is written into the SQL text through String.Format, which uses the current
        ' culture's default DateTime text. The ID goes in as a parameter.
        Dim strSQL As String = String.Format("SELECT * FROM timeclock WHERE IDNumber = @IDNumber AND date_timein = '{0}' AND time_timeout IS NULL", ClockInDate)
        Dim ds As DataSet = SqlHelper.ExecuteDataset(SqlConn, CommandType.Text, strSQL, NewTextParameter("@IDNumber", IDNUmber))
        Return ds.Tables(0)
    End Function

    Public Shared Function AlreadylunchedIn(ByVal IDNUmber As String, ByVal ClockInDate As DateTime) As DataTable
        ' Adds a condition to the open-shift check that time_Lunchout is still NULL, so a row
        ' comes back only until the lunch-out is recorded.
        Dim strSQL As String = String.Format("SELECT * FROM timeclock WHERE IDNumber = @IDNumber AND date_timein = '{0}' AND time_timeout IS NULL AND time_Lunchout IS NULL", ClockInDate)
        Dim ds As DataSet = SqlHelper.ExecuteDataset(SqlConn, CommandType.Text, strSQL, NewTextParameter("@IDNumber", IDNUmber))
        Return ds.Tables(0)
    End Function
    Public Shared Function Alreadylunchedout(ByVal IDNUmber As String, ByVal ClockInDate As DateTime) As DataTable
        ' Same open-shift check, except it requires time_Lunchin to be NULL, so a row comes back
        ' only until the lunch-in is set.
        Dim strSQL As String = String.Format("SELECT * FROM timeclock WHERE IDNumber = @IDNumber AND date_timein = '{0}' AND time_timeout IS NULL AND time_Lunchin IS NULL", ClockInDate)
        Dim ds As DataSet = SqlHelper.ExecuteDataset(SqlConn, CommandType.Text, strSQL, NewTextParameter("@IDNumber", IDNUmber))
        Return ds.Tables(0)

    End Function
    Public Shared Function gettotalhoursByUser(ByVal UserID As String) As DataTable
        ' Lists this user's rows that have RegularHours, from midnight of today onward, with
        ' PayRate joined in. Today's date goes into the text through Now.ToShortDateString.
        Dim strSQL As String = String.Format("SELECT     timeclock.IDNumber, timeclock.date_timein, timeclock.time_timein, timeclock.time_timeout, timeclock.time_LunchOut, timeclock.time_LunchIn, timeclock.RegularHours, timeclock.OT1, timeclock.Total, timeclock.Company, [Users].PayRate, [Users].Idnumber FROM  timeclock INNER JOIN [Users] ON timeclock.IDNumber = [Users].Idnumber WHERE     (timeclock.date_timein >= CONVERT(DATETIME, '" & Now.ToShortDateString() & "  00:00:00', 102)) AND (timeclock.RegularHours IS NOT NULL) AND ([Users].Idnumber =@UserID)")
        Dim ds As DataSet = SqlHelper.ExecuteDataset(SqlConn, CommandType.Text, strSQL, NewTextParameter("@UserID", UserID))
        Return ds.Tables(0)
    End Function
    Public Shared Function getReportDates() As DataTable
        ' Returns the ReportDates row with the highest Id, as a table with zero rows or one.
        Dim strSQL As String = String.Format("SELECT  TOP (1) Id, StartDate, EndDate FROM ReportDates ORDER BY Id DESC")
        Dim ds As DataSet = SqlHelper.ExecuteDataset(SqlConn, CommandType.Text, strSQL)
        Return ds.Tables(0)
    End Function
    Public Shared Function gettotalhoursByUserbyWeek(ByVal UserID As String, ByVal StartDate As DateTime, ByVal enddate As DateTime) As DataTable
        ' Uses the same columns and filters as gettotalhoursByUser, bounded by StartDate and
        ' enddate. Both bounds are inclusive, using >= and <=.
        Dim strSQL As String = String.Format("SELECT     timeclock.IDNumber, timeclock.date_timein, timeclock.time_timein, timeclock.time_timeout, timeclock.time_LunchOut, timeclock.time_LunchIn, timeclock.RegularHours, timeclock.OT1, timeclock.Total, timeclock.Company, [Users].PayRate, [Users].Idnumber FROM  timeclock INNER JOIN [Users] ON timeclock.IDNumber = [Users].Idnumber WHERE     (timeclock.date_timein >= CONVERT(DATETIME, '" & StartDate & "  00:00:00', 102)) AND (timeclock.date_timein <= CONVERT(DATETIME, '" & enddate & "  00:00:00', 102)) AND (timeclock.RegularHours IS NOT NULL) AND ([Users].Idnumber =@UserID)")
        Dim ds As DataSet = SqlHelper.ExecuteDataset(SqlConn, CommandType.Text, strSQL, NewTextParameter("@UserID", UserID))
        Return ds.Tables(0)
    End Function
    Public Shared Function NewReportDates(ByVal StartDate As DateTime, ByVal EndDate As DateTime) As Integer
        ' The INSERT and SELECT SCOPE_IDENTITY() run as one batch, so the value read back is the
        ' Id generated by this insert and not by another session's.
        Dim strSQL As String = String.Format("INSERT INTO ReportDates VALUES('{0}', '{1}')SELECT SCOPE_IDENTITY()", StartDate.ToString("s", System.Globalization.CultureInfo.InvariantCulture), EndDate.ToString("s", System.Globalization.CultureInfo.InvariantCulture))
        Dim ResponseValue As Integer
        ' ExecuteScalar returns an Object, which this assignment turns into an Integer by implicit
        ' conversion.
        ResponseValue = SqlHelper.ExecuteScalar(SqlConn, CommandType.Text, strSQL)
        Return ResponseValue

    End Function

    Public Shared Sub ADDClockIn(ByVal IDNumber As String, ByVal date_timein As DateTime, ByVal time_timein As DateTime, ByVal time_timeout As DateTime, ByVal time_LunchOut As String, _
                                 ByVal time_LunchIn As String, ByVal RegularHours As String, ByVal OT1 As String, ByVal Total As String, ByVal compName As String)
        Dim strSQL As String
        ' Lunch values that are Nothing become empty strings.
        Dim lunchOut As Object = If(time_LunchOut, String.Empty)
        Dim lunchIn As Object = If(time_LunchIn, String.Empty)
        ' The literal text "NULL" marks a missing lunch time. When time_LunchIn is "NULL",
        ' lunch-in is stored as DBNull, and lunch-out is too if it is also "NULL". A "NULL"
        ' lunch-out paired with a real lunch-in is stored as the text itself.
        If time_LunchIn = "NULL" Then
            If time_LunchOut = "NULL" Then lunchOut = DBNull.Value
            lunchIn = DBNull.Value
        End If
        ' The three DateTime values become inline literals. Every other column is bound by name,
        ' with the column list fixing which value goes where.
        strSQL = "INSERT INTO TimeClock(IDNumber, date_timein, time_timein, time_timeout, time_LunchOut, time_LunchIn, RegularHours, OT1, Total, Company) VALUES (@IDNumber, '{0}', " & _
               "'{1}', '{2}', @time_LunchOut, @time_LunchIn, @RegularHours, @OT1, @Total, @Company)"
        ' The three DateTime values are written into the SQL text in the culture-independent
        ' sortable format. The rest go through parameters.
        strSQL = String.Format(strSQL, date_timein.ToString("s", System.Globalization.CultureInfo.InvariantCulture), time_timein.ToString("s", System.Globalization.CultureInfo.InvariantCulture), time_timeout.ToString("s", System.Globalization.CultureInfo.InvariantCulture))

        ' The two lunch parameters are built directly because they may hold DBNull.Value, and
        ' NewTextParameter only accepts strings.
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, strSQL, NewTextParameter("@IDNumber", IDNumber), New SqlParameter("@time_LunchOut", lunchOut), New SqlParameter("@time_LunchIn", lunchIn), _
                                  NewTextParameter("@RegularHours", RegularHours), NewTextParameter("@OT1", OT1), NewTextParameter("@Total", Total), NewTextParameter("@Company", compName))
        ' Closes the shared connection if it is still open after the insert.
        If SqlConn.State = ConnectionState.Open Then SqlConn.Close()
    End Sub


End Class

''' <summary>
''' Holds one invoice line as public fields. Only return_code, description and ItemType start as
''' empty strings, and Packsize does too. Every other String field starts as Nothing, and numbers
''' and flags start at their defaults.
''' </summary>
Public Class InvoiceItem
    Public id As Integer
    Public return_code As String = ""
    Public description As String = ""
    Public price As Double
    Public isManualPrice As Boolean
    Public DepartmentID As String
    Public Cost As Double
    Public Taxed As Boolean
    Public ItemType As String = ""
    Public Packsize As String = ""
    Public Points As Double
    Public UseMixnMatch As Boolean
    Public MixAndMatchID As String
    Public MessageId As String
    Public UsePromo As Integer
    Public SubMenu1 As Boolean
    Public SubMenu2 As Boolean
    Public FoodStamp As Boolean
    Public PmtByWIC As Boolean
    Public Scale As Boolean
    Public SubMenuPage1 As Integer
    Public SubMenuPage2 As Integer
    Public SubMenuPage3 As Integer
    Public SubMenuPage4 As Integer
    Public SubMenuPage5 As Integer
    Public SubMenuPage6 As Integer
    Public PriceQty As Integer
    Public TX As Boolean
    Public WOUPCCode As String
    Public WOQTY As Double
    Public DiscountP As Double
    Public MinQty As Double
    Public HappyHourUse As Boolean
    ''' <summary>
    ''' Happy-hour times, like the TimeRestrict times further down, are kept as strings rather than
    ''' DateTime values, so any parsing falls to the code that reads them.
    ''' </summary>
    Public HappyHourStartTime As String
    Public HappyHourEndTime As String
    Public HR_Monday As Boolean
    Public HR_Tuesday As Boolean
    Public HR_Wednesday As Boolean
    Public HR_Thursday As Boolean
    Public HR_Friday As Boolean
    Public HR_Saturday As Boolean
    Public HR_Sunday As Boolean
    Public DiscontinuedItem As Boolean
    Public DepartmentExists As Boolean
    Public EmbededPrice As Boolean
    ''' <summary>
    ''' UseTimeRestrict and AgeVerify are set to False explicitly, which is the same value a Boolean
    ''' field gets by default.
    ''' </summary>
    Public UseTimeRestrict As Boolean = False
    Public TimeRestrict_Start As String
    Public TimeRestrict_Stop As String
    Public OnHand As String
    Public AgeVerify As Boolean = False
    Public age As Integer
    Public TaxRate1 As Double
    Public TaxTypePercent1 As Boolean
    Public TaxRate2 As Double
    Public TaxTypePercent2 As Boolean
    Public TaxRate3 As Double
    Public TaxTypePercent3 As Boolean
    Public TaxRate4 As Double
    Public TaxTypePercent4 As Boolean
    Public AvgCost As Double
    Public Category As String
End Class




End Namespace
