Imports System.Data.SqlClient
Imports Microsoft.ApplicationBlocks.Data

Namespace tallebex
Partial Public NotInheritable Class dbConnection

    ' Touch menu buttons. Each table holds one row per button, keyed by IDNum: MenuButtons (per
    ' terminal and page), PageButtons (per terminal), SubMenuButtons (per sub menu), TableButtons
    ' and TablePageButtons (table service layout, per terminal).

    ''' <summary>
    ''' The button's look and item as the setup screen saves it. The four blank arguments the
    ''' callers pass after the graphic are not stored.
    ''' </summary>
    Private Shared Function ButtonValues(ByVal PLU As String, ByVal Description As String, ByVal BackgroundColor As String, ByVal TextColor As String, ByVal FontSize As String, ByVal Graphic As String, _
            ByVal Font As String, ByVal FontBold As String, ByVal FontItalic As String, ByVal FontUnderLine As String, ByVal ForeOver As String, ByVal Qty As Integer, ByVal Modifier1 As String, ByVal Modifier2 As String, ByVal Modifier3 As String) As Dictionary(Of String, Object)
        Return New Dictionary(Of String, Object) From {{"PLU", PLU}, {"Description", Description}, {"BackgroundColor", BackgroundColor}, {"TextColor", TextColor}, {"FontSize", FontSize}, {"Graphic", Graphic}, _
            {"Font", Font}, {"FontBold", FontBold}, {"FontItalic", FontItalic}, {"FontUnderLine", FontUnderLine}, {"ForeOver", ForeOver}, {"Qty", Qty}, {"Modifier1", Modifier1}, {"Modifier2", Modifier2}, {"Modifier3", Modifier3}}
    End Function

    ''' <summary>
    ''' Builds one UPDATE from the dictionary: each key becomes a column in the SET list, and the
    ''' WHERE clause matches Key against KeyValue. Table and Key are joined into the SQL text as
    ''' given, and every caller here passes literal names for them.
    ''' </summary>
    Private Shared Sub SaveButton(ByVal Table As String, ByVal Key As String, ByVal KeyValue As Object, ByVal values As Dictionary(Of String, Object), Optional ByVal Image As Image = Nothing)
        ' When no picture is given, the Image column is left out of the SET list, so saving a
        ' button without a picture keeps the one it already has.
        If Image IsNot Nothing Then
            Using ms As New IO.MemoryStream
                Image.Save(ms, Drawing.Imaging.ImageFormat.Png)
                values("Image") = ms.ToArray()
            End Using
        End If
        ' Keys and Values of a Dictionary enumerate in the same order, so the index i pairs each
        ' value with its column. For a menu button the 15 style keys, 5 sub menu keys and Image
        ' give @p0 to @p20. A Nothing value is written as an empty string; for example, a Nothing
        ' Modifier2 stores ''.
        Dim pars As List(Of SqlParameter) = values.Values.Select(Function(v, i) New SqlParameter("@p" & i, If(v, CObj(String.Empty)))).ToList()
        ' The key parameter is named @Key, not @pN, so it cannot clash with the numbered value
        ' parameters however many columns are set.
        pars.Add(New SqlParameter("@Key", KeyValue))
        ' An IDNum that matches no row changes nothing, and the affected-row count is not checked,
        ' so nothing signals it.
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, "UPDATE " & Table & " SET " & String.Join(", ", values.Keys.Select(Function(k, i) k & " = @p" & i)) & " WHERE " & Key & " = @Key", pars.ToArray())
        CloseSqlConn()
    End Sub

    ''' <summary>
    ''' Runs a parameterised SELECT and returns its first table, either from the local copy when the
    ''' Offline setting is on or from the server through SqlHelper.
    ''' </summary>
    Private Shared Function ButtonRows(ByVal strSQL As String, ParamArray pars As SqlParameter()) As DataTable
        ' Offline, the touch register reads its keys from the local copy.
        If My.Settings.Offline Then Return ExecuteOffline(strSQL, pars)
        Return SqlHelper.ExecuteDataset(SqlConn, CommandType.Text, strSQL, pars).Tables(0)
    End Function

    ''' <summary>
    ''' One MenuButtons row by its IDNum key. The table is empty when no row has that number.
    ''' </summary>
    Public Shared Function GetButtonSetup(ByVal IDNum As Integer) As DataTable
        Return ButtonRows("SELECT * FROM MenuButtons WHERE IDNum = @IDNum", New SqlParameter("@IDNum", IDNum))
    End Function

    ''' <summary>
    ''' One PageButtons row by its IDNum key. The table is empty when no row has that number.
    ''' </summary>
    Public Shared Function GetPageButtonSetup(ByVal IDNum As Integer) As DataTable
        Return ButtonRows("SELECT * FROM PageButtons WHERE IDNum = @IDNum", New SqlParameter("@IDNum", IDNum))
    End Function

    ''' <summary>
    ''' The menu buttons of one page of the terminal in button order, with the price of the item each
    ''' sells, first adding blank buttons up to the rows times columns of the touch setup.
    ''' </summary>
    Public Shared Function GetMenuPageButtons(ByVal TerminalID As String, ByVal PageNumber As Integer) As DataTable
        ' The LEFT JOIN keeps buttons whose PLU matches no Inventory UPCCode; those rows carry a
        ' DBNull Price. A blank button inserted below is one of these.
        Dim strSQL As String = "SELECT MenuButtons.*, Inventory.Price FROM MenuButtons LEFT JOIN Inventory ON Inventory.UPCCode = MenuButtons.PLU WHERE MenuButtons.TerminalID = @TerminalID AND MenuButtons.PageNumber = @PageNumber ORDER BY MenuButtons.ButtonId"
        Dim dt As DataTable = ButtonRows(strSQL, NewTextParameter("@TerminalID", TerminalID), New SqlParameter("@PageNumber", PageNumber))
        ' Val reads the leading number of each setting and gives 0 for non-numeric text. For
        ' example, "5" rows and "6" columns need 30 buttons, while an empty setting gives 0, so
        ' nothing is added.
        Dim wanted As Integer = CInt(Val(My.Settings.TouchServe_Setup_MenuRow) * Val(My.Settings.TouchServe_Setup_MenuColumn))
        ' When offline, the local rows are returned as they are, because the inserts below go to
        ' the server.
        If dt.Rows.Count >= wanted Or My.Settings.Offline Then Return dt
        ' New ButtonIds start one past the current row count. With 22 rows and 30 wanted, buttons
        ' 23 to 30 are inserted blank, with UseSubMenu 0.
        For id As Integer = dt.Rows.Count + 1 To wanted
            SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, "INSERT INTO MenuButtons (TerminalID, PageNumber, ButtonId, Description, UseSubMenu) VALUES (@TerminalID, @PageNumber, @ButtonId, '', 0)", _
                NewTextParameter("@TerminalID", TerminalID), New SqlParameter("@PageNumber", PageNumber), New SqlParameter("@ButtonId", id))
        Next
        CloseSqlConn()
        ' Reads again so the result holds the inserted rows with their server-assigned IDNum
        ' values, in ButtonId order.
        Return ButtonRows(strSQL, NewTextParameter("@TerminalID", TerminalID), New SqlParameter("@PageNumber", PageNumber))
    End Function

    ''' <summary>
    ''' The terminal's page button with this number, added blank when it is new.
    ''' </summary>
    Public Shared Function GetPageButtonDetails(ByVal TerminalID As String, ByVal ButtonId As Integer) As DataSet
        ' Matches by terminal and ButtonId, not by IDNum, so the first call for a page number
        ' creates its row.
        Dim strSQL As String = "SELECT * FROM PageButtons WHERE TerminalID = @TerminalID AND ButtonId = @ButtonId"
        ' Offline, the local table is wrapped in a DataSet so callers read Tables(0) the same way
        ' in both modes. No row is created offline.
        If My.Settings.Offline Then
            Dim local As New DataSet
            local.Tables.Add(ExecuteOffline(strSQL, NewTextParameter("@TerminalID", TerminalID), New SqlParameter("@ButtonId", ButtonId)))
            Return local
        End If
        Dim ds As DataSet = SqlHelper.ExecuteDataset(SqlConn, CommandType.Text, strSQL, NewTextParameter("@TerminalID", TerminalID), New SqlParameter("@ButtonId", ButtonId))
        If ds.Tables(0).Rows.Count > 0 Then Return ds
        ' A new page button gets the description "Page " plus its number; for example, ButtonId 3
        ' is stored as "Page 3".
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, "INSERT INTO PageButtons (TerminalID, ButtonId, Description) VALUES (@TerminalID, @ButtonId, @Description)", NewTextParameter("@TerminalID", TerminalID), New SqlParameter("@ButtonId", ButtonId), NewTextParameter("@Description", "Page " & ButtonId))
        CloseSqlConn()
        ' Reads again rather than returning the insert, so the caller gets the new row's IDNum.
        Return SqlHelper.ExecuteDataset(SqlConn, CommandType.Text, strSQL, NewTextParameter("@TerminalID", TerminalID), New SqlParameter("@ButtonId", ButtonId))
    End Function

    Public Shared Function GetSubMenu1Buttons(ByVal SubMenuID As String) As DataSet
        ' Offline, the sub menu's local rows are returned in a DataSet without padding to 20.
        If My.Settings.Offline Then
            Dim local As New DataSet
            local.Tables.Add(ExecuteOffline("SELECT * FROM SubMenuButtons WHERE SubMenuID = @SubMenuID ORDER BY ButtonId", NewTextParameter("@SubMenuID", SubMenuID)))
            Return local
        End If
        Dim strSQL As String = "SELECT * FROM SubMenuButtons WHERE SubMenuID = @SubMenuID ORDER BY ButtonId"
        Dim ds As DataSet = SqlHelper.ExecuteDataset(SqlConn, CommandType.Text, strSQL, NewTextParameter("@SubMenuID", SubMenuID))
        ' A new sub menu gets blank buttons up to the 20 its setup screen draws.
        If ds.Tables(0).Rows.Count >= 20 Then Return ds
        ' Fills from one past the current count; for example, a sub menu with 7 rows gets blank
        ' ButtonIds 8 to 20.
        For id As Integer = ds.Tables(0).Rows.Count + 1 To 20
            SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, "INSERT INTO SubMenuButtons (SubMenuID, ButtonId, Description) VALUES (@SubMenuID, @ButtonId, '')", NewTextParameter("@SubMenuID", SubMenuID), New SqlParameter("@ButtonId", id))
        Next
        CloseSqlConn()
        ' Reads again so the returned set includes the added rows and their IDNum values.
        Return SqlHelper.ExecuteDataset(SqlConn, CommandType.Text, strSQL, NewTextParameter("@SubMenuID", SubMenuID))
    End Function

    ''' <summary>
    ''' Both SubMenuID and IDNum must match, so an IDNum belonging to another sub menu yields an
    ''' empty table.
    ''' </summary>
    Public Shared Function GetSubMenu1ButtonDetails(ByVal SubMenuID As String, ByVal IDNum As Integer) As DataTable
        Return ButtonRows("SELECT * FROM SubMenuButtons WHERE SubMenuID = @SubMenuID AND IDNum = @IDNum", NewTextParameter("@SubMenuID", SubMenuID), New SqlParameter("@IDNum", IDNum))
    End Function

    ''' <summary>
    ''' Saves the style fields plus the sub menu link columns. The Unused arguments, FontSize2 and
    ''' TerminalID are not written, and the row is chosen by IDNum alone.
    ''' </summary>
    Public Shared Sub UpdateMenuButtonDetails(ByVal TerminalID As String, ByVal IDNum As Integer, ByVal PLU As String, ByVal Description As String, ByVal BackgroundColor As String, ByVal TextColor As String, ByVal FontSize As String, ByVal Graphic As String, _
            ByVal Unused1 As String, ByVal Unused2 As String, ByVal Unused3 As String, ByVal Unused4 As String, ByVal Font As String, ByVal FontBold As String, ByVal FontItalic As String, ByVal FontSize2 As String, ByVal FontUnderLine As String, ByVal ForeOver As String, _
            ByVal Qty As Integer, ByVal Modifier1 As String, ByVal Modifier2 As String, ByVal Modifier3 As String, ByVal Image As Image, ByVal UseSubMenu As Boolean, ByVal SubMenuPage1 As String, ByVal SubMenuPage2 As String, ByVal SubMenuPage3 As String, ByVal SubMenuPage4 As String)
        Dim values As Dictionary(Of String, Object) = ButtonValues(PLU, Description, BackgroundColor, TextColor, FontSize, Graphic, Font, FontBold, FontItalic, FontUnderLine, ForeOver, Qty, Modifier1, Modifier2, Modifier3)
        ' These five extra keys follow the 15 style keys, so their parameters are numbered @p15 to
        ' @p19.
        values("UseSubMenu") = UseSubMenu
        values("SubMenuPage1") = SubMenuPage1
        values("SubMenuPage2") = SubMenuPage2
        values("SubMenuPage3") = SubMenuPage3
        values("SubMenuPage4") = SubMenuPage4
        ' Passing Nothing for Image keeps the button's stored picture.
        SaveButton("MenuButtons", "IDNum", IDNum, values, Image)
    End Sub

    ''' <summary>
    ''' SubMenuID and PageNumber are not part of the WHERE clause; the SubMenuButtons row is found
    ''' by IDNum only.
    ''' </summary>
    Public Shared Sub UpdateSubMenu1ButtonDetails(ByVal SubMenuID As Integer, ByVal PageNumber As Integer, ByVal IDNum As Integer, ByVal PLU As String, ByVal Description As String, ByVal BackgroundColor As String, ByVal TextColor As String, ByVal FontSize As String, ByVal Graphic As String, _
            ByVal Unused1 As String, ByVal Unused2 As String, ByVal Unused3 As String, ByVal Unused4 As String, ByVal Font As String, ByVal FontBold As String, ByVal FontItalic As String, ByVal FontSize2 As String, ByVal FontUnderLine As String, ByVal ForeOver As String, _
            ByVal Qty As Integer, ByVal Modifier1 As String, ByVal Modifier2 As String, ByVal Modifier3 As String, ByVal Image As Image)
        SaveButton("SubMenuButtons", "IDNum", IDNum, ButtonValues(PLU, Description, BackgroundColor, TextColor, FontSize, Graphic, Font, FontBold, FontItalic, FontUnderLine, ForeOver, Qty, Modifier1, Modifier2, Modifier3), Image)
    End Sub

    ''' <summary>
    ''' No Image argument is passed, so this save never changes a PageButtons picture.
    ''' </summary>
    Public Shared Sub UpdatePageuButtonDetails(ByVal TerminalID As String, ByVal IDNum As Integer, ByVal PLU As String, ByVal Description As String, ByVal BackgroundColor As String, ByVal TextColor As String, ByVal FontSize As String, ByVal Graphic As String, _
            ByVal Unused1 As String, ByVal Unused2 As String, ByVal Unused3 As String, ByVal Unused4 As String, ByVal Font As String, ByVal FontBold As String, ByVal FontItalic As String, ByVal FontSize2 As String, ByVal FontUnderLine As String, ByVal ForeOver As String, _
            ByVal Qty As Integer, ByVal Modifier1 As String, ByVal Modifier2 As String, ByVal Modifier3 As String)
        SaveButton("PageButtons", "IDNum", IDNum, ButtonValues(PLU, Description, BackgroundColor, TextColor, FontSize, Graphic, Font, FontBold, FontItalic, FontUnderLine, ForeOver, Qty, Modifier1, Modifier2, Modifier3))
    End Sub

    ''' <summary>
    ''' Writes to TableButtons, keyed by IDNum, and can replace the picture.
    ''' </summary>
    Public Shared Sub UpdateTableDetails(ByVal TerminalID As String, ByVal IDNum As Integer, ByVal PLU As String, ByVal Description As String, ByVal BackgroundColor As String, ByVal TextColor As String, ByVal FontSize As String, ByVal Graphic As String, _
            ByVal Unused1 As String, ByVal Unused2 As String, ByVal Unused3 As String, ByVal Unused4 As String, ByVal Font As String, ByVal FontBold As String, ByVal FontItalic As String, ByVal FontSize2 As String, ByVal FontUnderLine As String, ByVal ForeOver As String, _
            ByVal Qty As Integer, ByVal Modifier1 As String, ByVal Modifier2 As String, ByVal Modifier3 As String, ByVal Image As Image)
        SaveButton("TableButtons", "IDNum", IDNum, ButtonValues(PLU, Description, BackgroundColor, TextColor, FontSize, Graphic, Font, FontBold, FontItalic, FontUnderLine, ForeOver, Qty, Modifier1, Modifier2, Modifier3), Image)
    End Sub

    ''' <summary>
    ''' Writes to TablePageButtons, keyed by IDNum, with no picture.
    ''' </summary>
    Public Shared Sub UpdateTableButtonDetails(ByVal TerminalID As String, ByVal IDNum As Integer, ByVal PLU As String, ByVal Description As String, ByVal BackgroundColor As String, ByVal TextColor As String, ByVal FontSize As String, ByVal Graphic As String, _
            ByVal Unused1 As String, ByVal Unused2 As String, ByVal Unused3 As String, ByVal Unused4 As String, ByVal Font As String, ByVal FontBold As String, ByVal FontItalic As String, ByVal FontSize2 As String, ByVal FontUnderLine As String, ByVal ForeOver As String, _
            ByVal Qty As Integer, ByVal Modifier1 As String, ByVal Modifier2 As String, ByVal Modifier3 As String)
        SaveButton("TablePageButtons", "IDNum", IDNum, ButtonValues(PLU, Description, BackgroundColor, TextColor, FontSize, Graphic, Font, FontBold, FontItalic, FontUnderLine, ForeOver, Qty, Modifier1, Modifier2, Modifier3))
    End Sub

    ''' <summary>
    ''' Copies everything but the key columns from one button row to another of the same table.
    ''' </summary>
    Private Shared Sub CopyButton(ByVal Table As String, ByVal FromIDNum As Integer, ByVal ToIDNum As Integer, ByVal Columns As String)
        ' Each listed column becomes a subquery assignment. For example, "PLU, Qty" on MenuButtons
        ' gives "PLU = (SELECT PLU FROM MenuButtons WHERE IDNum = @From), Qty = (SELECT Qty FROM
        ' MenuButtons WHERE IDNum = @From)". If no row has @From, each subquery yields NULL and
        ' the target's columns become NULL.
        Dim sets As String = String.Join(", ", Columns.Split(","c).Select(Function(c) c.Trim & " = (SELECT " & c.Trim & " FROM " & Table & " WHERE IDNum = @From)"))
        ' IDNum and the position columns are never in the list, so the target keeps its place on
        ' the page and only takes the source's look and item.
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, "UPDATE " & Table & " SET " & sets & " WHERE IDNum = @To", New SqlParameter("@From", FromIDNum), New SqlParameter("@To", ToIDNum))
        CloseSqlConn()
    End Sub

    ''' <summary>
    ''' These are the same 15 columns that ButtonValues saves, so a copy moves exactly what the
    ''' setup screen stores.
    ''' </summary>
    Private Const StyleColumns As String = "PLU, Description, BackgroundColor, TextColor, FontSize, Graphic, Font, FontBold, FontItalic, FontUnderLine, ForeOver, Qty, Modifier1, Modifier2, Modifier3"

    Public Shared Sub CopyButtonDetails(ByVal TerminalID As String, ByVal FromIDNum As Integer, ByVal ToIDNum As Integer)
        ' Menu buttons also copy the picture and the sub menu links. TerminalID plays no part in
        ' the statement.
        CopyButton("MenuButtons", FromIDNum, ToIDNum, StyleColumns & ", Image, UseSubMenu, SubMenuPage1, SubMenuPage2, SubMenuPage3, SubMenuPage4")
    End Sub

    Public Shared Sub CopyPageButtonDetails(ByVal TerminalID As String, ByVal FromIDNum As Integer, ByVal ToIDNum As Integer)
        ' Page buttons copy the style columns only, with no picture.
        CopyButton("PageButtons", FromIDNum, ToIDNum, StyleColumns)
    End Sub

    Public Shared Sub CopyButtonDetailsSubMenu(ByVal SubMenuID As String, ByVal FromIDNum As Integer, ByVal ToIDNum As Integer)
        ' Sub menu buttons copy the style columns and the picture. SubMenuID plays no part in the
        ' statement.
        CopyButton("SubMenuButtons", FromIDNum, ToIDNum, StyleColumns & ", Image")
    End Sub

    ''' <summary>
    ''' Empties a page button: no text, item, colours or picture.
    ''' </summary>
    Public Shared Sub ClearPageButtonDetails(ByVal TerminalID As String, ByVal IDNum As Integer)
        ' Only these five columns are blanked. Font settings, Qty and the modifiers stay on the
        ' row.
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, "UPDATE PageButtons SET PLU = '', Description = '', BackgroundColor = '', TextColor = '', Graphic = '' WHERE IDNum = @IDNum", New SqlParameter("@IDNum", IDNum))
        CloseSqlConn()
    End Sub

    Public Shared Sub ClearSubButtonDetails(ByVal SubMenuID As String, ByVal IDNum As Integer)
        ' Unlike the page button clear, this one also drops the stored picture by setting Image to
        ' NULL.
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, "UPDATE SubMenuButtons SET PLU = '', Description = '', BackgroundColor = '', TextColor = '', Graphic = '', Image = NULL WHERE IDNum = @IDNum", New SqlParameter("@IDNum", IDNum))
        CloseSqlConn()
    End Sub

End Class
End Namespace
