''' <summary>
''' Reads the text that a 2D scanner sends from the back of a driver's licence (AAMVA layout:
''' one field a line, a three-letter code before each value), or a card swipe, into the
''' customer screen ScanID2.
''' With ScanID2Only the dialog closes once the customer is filled; otherwise it stays open and
''' shows what it read.
''' </summary>
Public Class frmDriversLScan
    Public ScanID2Only As Boolean
    Public ScanID2 As frmCustomerInput

    ''' <summary>
    ''' Returns the value of the first line that starts with one of the codes, or an empty string.
    ''' </summary>
    Private Function Field(ByVal lines() As String, ByVal ParamArray codes() As String) As String
        For Each code As String In codes
            For Each line As String In lines
                Dim l As String = line.Trim()
                If l.StartsWith(code) Then Return l.Substring(3).Trim()
                ' The first field follows the header on its line, after the subfile type DL.
                If l.StartsWith("ANSI ") And l.Contains("DL" & code) Then Return l.Substring(l.IndexOf("DL" & code) + 5).Trim()
            Next
        Next
        Return String.Empty
    End Function

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Dim lines() As String = txtScan.Text.Replace("ANSI ", vbLf & "ANSI ").Split(New Char() {ChrW(10), ChrW(13), ChrW(30)}, StringSplitOptions.RemoveEmptyEntries)
        Dim firstName As String = Field(lines, "DAC", "DCT")
        Dim lastName As String = Field(lines, "DCS", "DAB")
        Dim middleName As String = Field(lines, "DAD")
        Dim street As String = Field(lines, "DAG")
        Dim city As String = Field(lines, "DAI")
        Dim state As String = Field(lines, "DAJ")
        Dim zip As String = Field(lines, "DAK")
        ' Older cards hold the whole name in DAA as LAST,FIRST,MIDDLE.
        Dim fullName() As String = Field(lines, "DAA").Split(","c)
        ' A swiped card (as frmScanIDAge reads) starts with track 1: %, state, city^LAST$FIRST$MIDDLE^street^.
        Dim track1() As String = txtScan.Text.Split("?"c)(0).Split("^"c)
        If txtScan.Text.StartsWith("%") And track1.Length > 2 Then
            state = track1(0).Substring(1, Math.Min(2, track1(0).Length - 1))
            city = track1(0).Substring(state.Length + 1)
            fullName = track1(1).Split("$"c)
            street = track1(2).Replace("$", " ")
        End If
        If lastName = String.Empty And fullName.Length > 1 Then
            lastName = fullName(0).Trim()
            firstName = fullName(1).Trim()
            If fullName.Length > 2 Then middleName = fullName(2).Trim()
        End If
        If firstName = String.Empty And lastName = String.Empty Then
            lblResult.Text = "No licence data was read. Scan the card again."
            txtScan.Text = String.Empty
            txtScan.Focus()
            Exit Sub
        End If
        If zip.Length > 5 Then zip = zip.Substring(0, 5)
        If Not ScanID2 Is Nothing Then
            ScanID2.txtFirstName.Text = firstName
            ScanID2.txtLastName.Text = lastName
            ScanID2.txtMiddleName.Text = middleName
            If ScanID2.txtCompanyName.Text = String.Empty Then ScanID2.txtCompanyName.Text = firstName & " " & lastName
            ScanID2.txtStreetBill.Text = street.Trim()
            ScanID2.txtCityBill.Text = city.Trim()
            ScanID2.txtStateBill.Text = state
            ScanID2.txtZipCodeBill.Text = zip
        End If
        If ScanID2Only Then
            Me.Close()
        Else
            lblResult.Text = firstName & " " & lastName & "    Licence: " & Field(lines, "DAQ") & "    Born: " & Field(lines, "DBB")
        End If
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub
End Class
