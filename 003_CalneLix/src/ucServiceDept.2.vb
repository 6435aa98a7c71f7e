Imports System.Data.SqlClient
Imports System.Threading
Imports EpsonStatusAPI
Imports C1.Win.C1TrueDBGrid
Imports MenuDriveAPICall
Imports System.Data.SqlServerCe
Imports DevComponents.Editors
Imports DevComponents.DotNetBar

Partial Public Class ucServiceDept
    Inherits System.Windows.Forms.UserControl

    Private WithEvents MetroLabel3 As MetroFramework.Controls.MetroLabel
    Private WithEvents MetroLabel1 As MetroFramework.Controls.MetroLabel
    Private WithEvents MetroButton1 As MetroFramework.Controls.MetroButton
    Private WithEvents MetroLabel2 As MetroFramework.Controls.MetroLabel
    Private WithEvents cmdAddSave As MetroFramework.Controls.MetroButton
    Private WithEvents cmdUnSave As MetroFramework.Controls.MetroButton

    Public Sub Shown()
        Try
            BackgroundWorker1.RunWorkerAsync()
        Catch ex As Exception
            xy.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Matches the EventHandler signature, so it can be attached to any standard event. The sender
    ''' and e it receives are passed on unchanged to the leave handler.
    ''' </summary>
    Sub Dyno(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Replaces the whole editable text, so any earlier edits in ObjectDataEdit are lost. The
        ' result is three lines separated by CR LF: the fixed shop heading, then the ticket number
        ' and customer name, then make, model and phone. Parts within a line are joined with no
        ' space, so make "HP" and model "15" give "HP15". Any spacing must already be in the
        ' source texts.
        ObjectDataEdit.Text = "Northwind Repair Shop (555)555-0100" & vbCrLf & _
                             Me.lblServiceID.Text & txtCustName.Text & vbCrLf & _
                             txtMake.Text & txtModel.Text & txtCustPhone.Text

        ' Runs the leave handling directly after the text is set, so it sees the new text without
        ' focus having to move. Keep this call after the assignment.
        ObjectDataEdit_Leave(sender, e)
    End Sub


End Class
