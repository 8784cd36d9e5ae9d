' Lets the user edit menu segments in a grid bound to the menu_segment table of
' Food_cost_xlDataSet, which the form fills when it loads. Each new row gets a GUID string as its
' first-column key, and a picture chosen from disk is written straight into the bound row. The
' navigator's save button and Button1 run the same save, which sends all dataset changes to the
' database and shows any failure in a message box.
Imports System.Data.SqlServerCe

Public Class menu_segments

    Private Sub Menu_segmentBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_segmentBindingNavigatorSaveItem.Click
        Try
            ' The order is Validate, then EndEdit, then UpdateAll, because pending edits in the
            ' controls and the current row must reach the dataset before UpdateAll sends them.
            ' Otherwise the row being edited would be left out.
            Me.Validate()
            Me.Menu_segmentBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.Food_cost_xlDataSet)

        Catch ex As Exception
            ' Deleting a section that still holds recipes makes UpdateAll throw; the advice is for
            ' that case, and the error's own message, added after it, tells any other failure apart.
            MsgBox("Δε μπορείτε να αφαιρέσετε τμήματα μενού που περιέχουν συνταγές! " & _
                    "Παρακαλούμε αφαιρέστε τις συνταγές από το μενού και μετά αφαιρέστε το τμήμα! Το πρόβλημα είναι : " & ex.Message, _
                    Microsoft.VisualBasic.MsgBoxStyle.Exclamation, "Κοστολόγιο με...Νου! ®")
        End Try
    End Sub

    Private Sub menu_segments_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Menu_segmentTableAdapter.Fill(Me.Food_cost_xlDataSet.menu_segment)

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked

        Try
            ' Cancel leaves the picture as it was.
            If Me.OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
            ' Reading all the bytes first means the image keeps no handle open on the chosen file.
            Me.PicPictureBox.Image = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(Me.OpenFileDialog1.FileName)))
            PicPictureBox.DataBindings("Image").WriteValue() ' Mono's Validate() does nothing, so nothing else hands the picture to the row
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Menu_segmentDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Menu_segmentDataGridView.CellContentClick

    End Sub

    Private Sub Menu_segmentDataGridView_RowsAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsAddedEventArgs) Handles Menu_segmentDataGridView.RowsAdded

        ' Only a row whose first cell is still DBNull gets a new key, so a row that already has
        ' one keeps it.
        If Menu_segmentDataGridView.Rows(e.RowIndex).Cells(0).Value Is DBNull.Value Then
            Menu_segmentDataGridView.Rows(e.RowIndex).Cells(0).Value = Guid.NewGuid.ToString
        End If

    End Sub

    Private Sub Menu_segmentBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles Menu_segmentBindingSource.ListChanged
        grid_row_added(Menu_segmentDataGridView, Menu_segmentBindingSource, e, AddressOf Menu_segmentDataGridView_RowsAdded)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Runs the navigator's save handler, including its error message.
        Menu_segmentBindingNavigatorSaveItem.PerformClick()
    End Sub
End Class
