''' <summary>
''' Electronic journal: the sales of a date range, listed through ElectronicJournalTableAdapter
''' and searched by invoice number, customer or cashier.
''' </summary>
Public Class ucElectronicJournal
    Public mainform As MainScreen
    ' Set when a register opens the journal over its sale: the back button returns to it.
    Public mainform1 As CalneLix.tallebex.frmInvoiceClassic
    Public mainform_Touch As CalneLix.tallebex.FrmInvoiceTouch
    Dim dialogs As New ErrorMsg

    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' mainform must be set before this runs. Opens on today's sales.
    ''' </summary>
    Public Sub Shown()
        Try
            dtFrom.Value = Today
            dtTo.Value = Today
            UpdateGrid()
            mainform.closeWaitingForm()
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    ''' <summary>
    ''' Lists the sales of the dates, the last day included. Text in the search box keeps the
    ''' sales whose invoice number, customer or cashier holds it.
    ''' </summary>
    Private Sub UpdateGrid()
        Try
            Me.ElectronicJournalTableAdapter.Fill(Me.POSDataSet.ElectronicJournal, dtFrom.Value.Date, dtTo.Value.Date.AddDays(1).AddSeconds(-1))
            Dim text As String = txtSearch.Text.Replace("'", "''")
            If text = String.Empty Then
                Me.ElectronicJournalBindingSource.RemoveFilter()
            Else
                Me.ElectronicJournalBindingSource.Filter = String.Format("CONVERT(InvoiceID, 'System.String') LIKE '%{0}%' OR CompanyName LIKE '%{0}%' OR Name LIKE '%{0}%'", text)
            End If
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    Private Sub cmdSearch_Click(sender As System.Object, e As System.EventArgs) Handles cmdSearch.Click
        UpdateGrid()
    End Sub

    Private Sub UserControl11_Click(sender As System.Object, e As System.EventArgs) Handles UserControl11.Click
        If mainform1 IsNot Nothing Then
            mainform1.returntomain()
        ElseIf mainform_Touch IsNot Nothing Then
            mainform_Touch.returntomain()
        Else
            mainform.returntomain()
        End If
    End Sub
End Class
