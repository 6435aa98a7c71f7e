' Backs a control with two pages. One page loads a comma-separated price-group file into a grid,
' checks every row, then replaces the stored price groups with the grid's rows. The other page
' collects ten-character serials, stores them, and writes the selected ones to a file that is
' handed to an upload dialog. Serials come from the keyboard (Enter) or from a serial port, and
' both paths go through insertSerial. Shown needs mainform set first, and each handler reports
' exceptions through one shared ErrorMsg.
Imports System.IO
Imports C1.Win.C1TrueDBGrid
Imports C1.Win.C1List
Imports DevComponents.DotNetBar
Imports System.Windows.Forms
Imports System.IO.Ports
Imports System.Security.Cryptography
Public Class ucWICMain
    Public mainform As MainScreen
    Private dialogs As ErrorMsg = New ErrorMsg
    Private Sub UserControl11_Click(sender As System.Object, e As System.EventArgs) Handles UserControl11.Click
        mainform.returntomain()
    End Sub
    ''' <summary>
    ''' Tab headers are hidden so that only the ribbon switches pages. If the fill throws, the
    ''' waiting form is not closed.
    ''' </summary>
    Public Sub Shown()
        Try
            C1DockingTab.ShowTabs = False
            WICPriceGroupTableAdapter.Fill(POSDataSet.WICPriceGroup)
            mainform.closeWaitingForm()
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    Private Sub cmdImport_Click(sender As System.Object, e As System.EventArgs) Handles cmdImport.Click
        Try
            If OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then

                Dim file_reader As New System.IO.StreamReader(OpenFileDialog1.FileName)
                Dim inputdata As Object, lines(), line() As String

                inputdata = file_reader.ReadToEnd
                file_reader.Close()

                ' Splitting on CR and LF with empty entries removed drops blank lines and line
                ' endings, so lines holds only non-empty lines.
                lines = inputdata.Split({vbCr, vbLf, vbCrLf}, StringSplitOptions.RemoveEmptyEntries)
                Dim row As DataRow
                C1TrueDBGrid1.SetDataBinding()

                ' Starting at 1 skips the first non-empty line. A file with only that line adds no
                ' rows.
                For i = 1 To lines.Length - 1

                    ' Empty fields are kept by this split, so each field stays in its column; a
                    ' line with fewer than six fields throws here, leaving earlier rows in the grid.
                    line = lines(i).Split({","}, StringSplitOptions.None)
                    row = C1TrueDBGrid1.NewRow
                    row.Item(0) = line(0)
                    row.Item(1) = line(1)
                    row.Item(2) = line(2)
                    row.Item(3) = line(3)
                    ' An empty or whitespace-only message field is stored as null.
                    If line(4).ToString.Trim = String.Empty Then
                        row.Item(4) = DBNull.Value
                    Else
                        row.Item(4) = line(4)
                    End If

                    ' An empty quantity becomes 0 rather than null, so the save's Double
                    ' conversion of column 5 still succeeds for that row.
                    If line(5).Trim = String.Empty Then

                        row.Item(5) = 0
                    Else
                        row.Item(5) = line(5)
                    End If

                    ' Every imported row starts with column 6 false, which the save writes as 0.
                    row.Item(6) = False
                    C1TrueDBGrid1.Rows.Add(row)

                Next
            End If

        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    Private Sub cmdSaveImport_Click(sender As System.Object, e As System.EventArgs) Handles cmdSaveImport.Click
        Try
            ' Every row is converted first, so a value that does not parse ends the save before
            ' the stored price groups are deleted.
            For i = 0 To C1TrueDBGrid1.Rows.Count - 1
                ' These lines rely on implicit string-to-number and string-to-date conversion. For
                ' example, a group value of "abc" throws here, and the stored data stays as it
                ' was.
                Dim checkGroup As Integer = C1TrueDBGrid1.Rows(i).Item(1).ToString
                Dim checkDate As Date = C1TrueDBGrid1.Rows(i).Item(2).ToString
                Dim checkAmount As Double = C1TrueDBGrid1.Rows(i).Item(3).ToString
                Dim checkQty As Double = C1TrueDBGrid1.Rows(i).Item(5).ToString
            Next
            ' Deletion runs only after every row converts. If an insert fails later, the table
            ' keeps just the rows inserted before the failure.
            Call tallebex.dbConnection.DeleteFromWICPriceGroup()
            For i = 0 To C1TrueDBGrid1.Rows.Count - 1
                Dim id As String = C1TrueDBGrid1.Rows(i).Item(0).ToString
                Dim groupnum As Integer = C1TrueDBGrid1.Rows(i).Item(1).ToString
                Dim DisplayPOSDate As Date = C1TrueDBGrid1.Rows(i).Item(2).ToString
                Dim Amount As Double = C1TrueDBGrid1.Rows(i).Item(3).ToString
                Dim Message As String = C1TrueDBGrid1.Rows(i).Item(4).ToString
                Dim qty As Double = C1TrueDBGrid1.Rows(i).Item(5).ToString
                Dim chk As String = C1TrueDBGrid1.Rows(i).Item(6).ToString
                ' A Boolean prints as "False" or "True", so false maps to 0 and anything else,
                ' including an empty null cell, maps to 1. chk stays a string holding "0" or "1".
                If chk = "False" Then
                    chk = 0
                Else
                    chk = 1
                End If

                Call tallebex.dbConnection.InsertToWICPriceGroup(id, groupnum, DisplayPOSDate, Amount, Message, qty, chk)
            Next

        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' The timer is one-shot, so the confirmation shown by insertSerial disappears after one
    ''' interval.
    ''' </summary>
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        Timer1.Stop()
        good.Visible = False
    End Sub

    ''' <summary>
    ''' Checks run in this order: empty, exact trimmed length of 10, then already stored. Each
    ''' rejection clears the box so the next scan starts fresh. For example, an 11-character value
    ''' also gets the "too short" message.
    ''' </summary>
    Private Sub insertSerial()
        Try
            If txtSerial.Text.Trim = String.Empty Then
                dialogs.ShowError("You can not add an empty Serial", "Serial Error")
                txtSerial.Text = ""
                Exit Sub
            End If

            If txtSerial.Text.Trim.Length <> 10 Then
                dialogs.ShowError("Serial Length too short", "Serial Error")
                txtSerial.Text = ""
                Exit Sub
            End If

            Dim dt As DataTable = tallebex.dbConnection.GetWICSerialFTP(txtSerial.Text.Trim)
            If dt.Rows.Count > 0 Then
                dialogs.ShowError("Serial Already Added", "Serial Error")
                txtSerial.Text = ""
                Exit Sub
            End If

            ' The confirmation is shown before the insert. After inserting, the list is refilled
            ' so the new serial appears, and focus returns for the next scan.
            Timer1.Start()
            good.Visible = True
            Call tallebex.dbConnection.InsertToWICFTP(txtSerial.Text.Trim)
            WICFTPTableAdapter.Fill(POSDataSet.WICFTP)
            txtSerial.Text = ""
            txtSerial.Focus()

        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    Private Sub C1Ribbon1_SelectedTabChanged(sender As System.Object, e As System.EventArgs) Handles C1Ribbon1.SelectedTabChanged
        If RibbonTabWICPriceGroup.Selected = True Then
            C1DockingTabPagePriceGroup.Show()
        ElseIf RibbonTabWICSerial.Selected = True Then
            C1DockingTabWICSerialEntry.Show()
            WICFTPTableAdapter.Fill(POSDataSet.WICFTP)
            txtSerial.Focus()
            ' From here on errors are ignored, so a port that fails to open leaves the page usable
            ' with no message.
            On Error Resume Next
            ' The port is reopened every time this tab is selected. Closing it first lets the
            ' settings below be applied to a closed port.
            If SerialPort1.IsOpen Then
                SerialPort1.Close()
            End If
            With SerialPort1

                .BaudRate = 9600
                .Parity = Parity.None
                .DataBits = 8
                .StopBits = StopBits.One

            End With
            SerialPort1.Open()
        End If
    End Sub

    Private Sub txtSerial_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtSerial.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Suppressing the key keeps Enter from reaching the text box after the serial is
            ' handled.
            e.SuppressKeyPress = True
            Call insertSerial()
        End If
    End Sub

    Private Sub ccmdSelectAll_Click(sender As System.Object, e As System.EventArgs) Handles ccmdSelectAll.Click
        For i = 0 To C1List1.ListCount - 1
            C1List1.SetSelected(i, True)
        Next

    End Sub

    Private Sub cmddesellect_Click(sender As System.Object, e As System.EventArgs) Handles cmddesellect.Click
        For i = 0 To C1List1.ListCount - 1
            C1List1.SetSelected(i, False)
        Next
    End Sub

    Private Sub cmdDelete_Click(sender As System.Object, e As System.EventArgs) Handles cmdDelete.Click

        Dim BindingSource1 As BindingSource = CType(C1List1.DataSource, BindingSource)
        Dim dataView1 As DataView = BindingSource1.List

        Dim i As Integer
        Dim id As String
        ' Each selected list index is mapped through the binding source's DataView to its Id, so
        ' indices follow the view's current order. The list is refilled once, after all deletions.
        For i = 0 To C1List1.SelectedIndices.Count - 1
            id = dataView1(C1List1.SelectedIndices(i)).Item("Id")
            tallebex.dbConnection.DeleteFromWICFTP(id)
        Next
        WICFTPTableAdapter.Fill(POSDataSet.WICFTP)


    End Sub

    Private Sub cmdSend_Click(sender As System.Object, e As System.EventArgs) Handles cmdSend.Click
        Try
            If C1List1.SelectedIndices.Count < 1 Then
                dialogs.ShowError("You must select an item to send", "Serial Error")
                Exit Sub
            End If
            Dim now As Date = Date.Today

            Dim added As String = now.ToString("yyMMdd")

            Dim timepart As String = Format(DateTime.Now, "HHmmss")

            ' For example, with the counter at 7 at 14:05:09, the name is "D", then the yyMMdd
            ' date, then ".T140509.R7".
            Dim file2save As String = "D" & added & ".T" & timepart & ".R" & My.Settings.WICRNumber

            ' The counter is saved before the file is written, so a later failure still uses up
            ' that number.
            My.Settings.WICRNumber = My.Settings.WICRNumber + 1
            My.Settings.Save()
            ' False overwrites any file with the same name. The folder must already exist, or
            ' StreamWriter throws.
            Using sw As New StreamWriter(Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\DraleVik Corp\MSA\" & file2save, False)

            sw.WriteLine("MVWIX")

            Dim dt As DataTable = tallebex.dbConnection.GetHID()
            ' Only the first row's VendorID is used. An empty result throws here, after the file
            ' has been created.
            sw.WriteLine("H" & dt.Rows(0)("VendorID").ToString)

            Dim BindingSource1 As BindingSource = CType(C1List1.DataSource, BindingSource)
            Dim dataView1 As DataView = BindingSource1.List

            Dim i As Integer
            Dim id As String
            Dim sn As String
            For i = 0 To C1List1.SelectedIndices.Count - 1
                id = dataView1(C1List1.SelectedIndices(i)).Item("Id")
                sn = dataView1(C1List1.SelectedIndices(i)).Item("SerialNumber")

                ' Each serial is marked in the database as its line is written, before the file is
                ' complete.
                tallebex.dbConnection.UpdateWICFTP(id)

                sw.WriteLine("D" & sn)

            Next
            ' The trailer holds the record count padded to seven digits. For example, three
            ' selected serials give T0000003.
            Dim footer As String = "T" + C1List1.SelectedIndices.Count.ToString.PadLeft(7, "0")
            sw.WriteLine(footer)
            End Using
            If dialogs.Confirm("Would you like to view the current WIC File...", "MSA") = True Then
                Shell("notepad """ & Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\DraleVik Corp\MSA\" & file2save & """", AppWinStyle.NormalFocus)
            End If
            ' The upload dialog gets the folder and the file name separately and runs modally, so
            ' the list is refilled only after it closes.
            Dim frm As New frmWicUpload
            frm.filepath = Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\DraleVik Corp\MSA\"
            frm.FileName = file2save
            frm.GoodName = True
            frm.ShowDialog()
            frm.Dispose()
            frm = Nothing

            WICFTPTableAdapter.Fill(POSDataSet.WICFTP)
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    Public Delegate Sub myDelegate(ByVal [text] As String)

    ''' <summary>
    ''' This event runs off the UI thread, so Invoke passes the received text to updateTextBox on
    ''' the text box's thread. Errors are swallowed.
    ''' </summary>
    Private Sub SerialPort1_DataReceived(ByVal sender As System.Object, ByVal e As System.IO.Ports.SerialDataReceivedEventArgs) Handles SerialPort1.DataReceived
        On Error Resume Next
        txtSerial.Invoke(New myDelegate(AddressOf updateTextBox), _
                     New Object() {SerialPort1.ReadExisting()})
    End Sub

    Public Sub updateTextBox(ByVal [text] As String)
        On Error Resume Next
        With txtSerial
            .AppendText([text])
            ' A scan may arrive in pieces, so the insert waits until at least ten trimmed
            ' characters have built up. Anything longer than ten is then rejected as the wrong
            ' length and cleared.
            If .Text.Trim.Length >= 10 Then
                insertSerial()
            End If
        End With
    End Sub
End Class
