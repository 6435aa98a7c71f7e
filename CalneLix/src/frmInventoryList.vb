' Shows the inventory table in a searchable grid and returns the chosen row to the caller through
' three public fields. On load, a background worker fills a clone of the Inventory table while a
' wait form shows. On completion, the result is merged into the bound dataset. Typing in the
' search box filters the binding source. Double-click, Enter or the Select button all copy the
' current row's values and close the form.
Imports DevComponents.DotNetBar

Public Class frmInventoryList
    ''' <summary>
    ''' Set only by cmdselect_Click just before closing, so a caller reads them after the dialog
    ''' returns; they stay Nothing when the form is closed by other paths.
    ''' </summary>
    Public UPCCode As String
    Public ItemDescription As String
    Public SerialInput As String

    Private Sub C1TrueDBGrid1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles C1TrueDBGrid1.DoubleClick
        cmdselect_Click(sender, e)
    End Sub

    Private Sub cmdselect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdselect.Click
        UPCCode = C1TrueDBGrid1(C1TrueDBGrid1.Row, "UPCCODE")
        ItemDescription = C1TrueDBGrid1(C1TrueDBGrid1.Row, "ItemDescription").ToString.Trim
        ' SerialInput is filled from the ItemType column, not from a serial field.
        SerialInput = C1TrueDBGrid1(C1TrueDBGrid1.Row, "ItemType").ToString
        Close()
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        ' The argument is a structure-only copy of Inventory, so the fill runs on the worker
        ' thread without touching the bound table.
        Dim table As System.Data.DataTable = CType(e.Argument, System.Data.DataTable)
        Me.InventoryTableAdapter.Fill(table)
        e.Result = table
    End Sub

    Private Sub frmInventoryList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SplashScreenManager1.ShowWaitForm()
        CheckForIllegalCrossThreadCalls = False
        ' Clone copies columns and constraints but no rows, giving the worker an empty table of
        ' the same shape.
        BackgroundWorker1.RunWorkerAsync(Me.POSDataSet.Inventory.Clone())
    End Sub

    Private Sub frmInventoryList_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        txtWildCard.Focus()
    End Sub

    Private Sub cmdclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdclose.Click
        Close()
    End Sub

    Private Sub frmInventoryList_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Enter Then
            cmdselect_Click(sender, e)
        End If
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        On Error Resume Next
        SplashScreenManager1.CloseWaitForm()
        If e.Error IsNot Nothing Then
            MessageBox.Show(e.Error.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            ' Merging on the completion handler puts the loaded rows into the bound table, which
            ' refreshes the grid.
            Me.POSDataSet.Inventory.Merge(CType(e.Result, System.Data.DataTable))
        End If
    End Sub

    Private Sub txtWildCard_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtWildCard.KeyDown
        ' The Down arrow hands focus from the search box to the grid, so the user can pick a row
        ' by keyboard.
        If e.KeyCode = Keys.Down Then
            Me.C1TrueDBGrid1.Select()
            Me.C1TrueDBGrid1.Focus()
        End If
    End Sub

    Private Sub txtWildCard_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWildCard.TextChanged
        ' Matches the trimmed text anywhere in either column; typing ab yields [UPCCode] Like
        ' '%ab%' OR [ItemDescription] Like '%ab%'.
        InventoryBindingSource.Filter = "[UPCCode] Like '%" & EscapeLikeValue(txtWildCard.Text.Trim) & "%' OR [ItemDescription] Like '%" & EscapeLikeValue(txtWildCard.Text.Trim) & "%'"
    End Sub

    ''' <summary>
    ''' Bracket-wraps the filter wildcards and brackets and doubles single quotes, so 50% becomes
    ''' 50[%] and it's becomes it''s, matched literally.
    ''' </summary>
    Private Function EscapeLikeValue(ByVal value As String) As String
        Dim sb As New System.Text.StringBuilder()
        For Each c As Char In value
            If c = "["c OrElse c = "]"c OrElse c = "*"c OrElse c = "%"c Then
                sb.Append("[").Append(c).Append("]")
            ElseIf c = "'"c Then
                sb.Append("''")
            Else
                sb.Append(c)
            End If
        Next
        Return sb.ToString()
    End Function

    Private Sub cmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdd.Click
        Dim frm As New frmInventoryInput
        frm.ShowDialog()
        frm.Dispose()
        frm = Nothing
        ' This list form closes after the add dialog instead of reloading.
        Me.Close()
    End Sub

    Private Sub txtWildCard_DoubleClick(sender As Object, e As EventArgs) Handles txtWildCard.DoubleClick
        If My.Settings.RegisterSetupOnScreenKeyboard = True Then
            On Error Resume Next
            ' The first three characters of the system folder give the drive root, for example
            ' C:\, for the touch keyboard path.
            Process.Start(Mid(Environment.GetFolderPath(Environment.SpecialFolder.System), 1, 3) & "Program Files\Common Files\Microsoft Shared\ink\TabTip.exe")
        End If
    End Sub
End Class
