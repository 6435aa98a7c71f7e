''' <summary>
''' Electronic journal: the sales of a date range, or one invoice looked up by its number, listed
''' through ElectronicJournalTableAdapter.
''' </summary>
Public Class ucElectronicJournal
    Public mainform As MainScreen
    Dim xy As New ErrorMsg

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
            xy.ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    ''' <summary>
    ''' A number in the invoice box finds that invoice; otherwise the dates bound the list, the
    ''' last day included.
    ''' </summary>
    Private Sub UpdateGrid()
        Try
            If IsNumeric(txtInvoiceID.Text) Then
                Me.ElectronicJournalTableAdapter.FillBy(Me.POSDataSet.ElectronicJournal, CInt(txtInvoiceID.Text))
            Else
                Me.ElectronicJournalTableAdapter.Fill(Me.POSDataSet.ElectronicJournal, dtFrom.Value.Date, dtTo.Value.Date.AddDays(1).AddSeconds(-1))
            End If
        Catch ex As Exception
            xy.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    Private Sub cmdSearch_Click(sender As System.Object, e As System.EventArgs) Handles cmdSearch.Click
        UpdateGrid()
    End Sub

    Private Sub UserControl11_Click(sender As System.Object, e As System.EventArgs) Handles UserControl11.Click
        mainform.returntomain()
    End Sub
End Class
