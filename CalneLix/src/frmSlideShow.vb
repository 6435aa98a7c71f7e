' Edits the SlideShow table of the POS data set: rows load into the bound data set when the form
' opens, a chosen image file is shown in the picture control, and the navigator's Save button
' commits the pending edit, writes changes to the database, then reloads the table.
Imports C1.Win.C1InputPanel

Public Class frmSlideShow
    Dim dialogs As New ErrorMsg()

    Private Sub frmSlideShow_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SlideShowTableAdapter.Fill(Me.POSDataSet.SlideShow)

    End Sub

   
    Private Sub InputButton1_Click(sender As Object, e As EventArgs) Handles InputButton1.Click
        Dim fileName As String = String.Empty
        OpenFileDialog1.RestoreDirectory = True

        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            fileName = OpenFileDialog1.FileName
            ' Reading all bytes first makes the image depend on a memory stream rather than on the
            ' open file.
            imgimage.Image = System.Drawing.Image.FromStream(New System.IO.MemoryStream(System.IO.File.ReadAllBytes(fileName)))
        End If
    End Sub

    Private Sub navSlideShow_ButtonClick(ByVal sender As System.Object, ByVal e As C1.Win.C1InputPanel.InputNavigatorClickEventArgs) Handles navSlideShow.ButtonClick
        If e.Button = InputNavigatorButton.Save Then
            'slideshow
            SlideShowBindingSource.EndEdit()
            ' Sends the table's changed rows to the database through the adapter.
            SlideShowTableAdapter.Update(Me.POSDataSet.SlideShow)
            dialogs.ShowToast("Record Added / Updated", Me, DevComponents.DotNetBar.eToastPosition.TopCenter)
            SlideShowBindingSource.CancelEdit()
            ' Refilling replaces the table with the rows as stored after the update.
            SlideShowTableAdapter.Fill(Me.POSDataSet.SlideShow)
        End If
    End Sub

    
    Private Sub cmdCancel_Click(sender As Object, e As EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub
End Class
