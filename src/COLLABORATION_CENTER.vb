''' <summary>
''' The program's partner and sponsor sites (the ones the main window links to); each link opens
''' the browser.
''' </summary>
Public Class COLLABORATION_CENTER

    Private Sub LinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked, LinkLabel2.LinkClicked, LinkLabel3.LinkClicked, LinkLabel4.LinkClicked, LinkLabel5.LinkClicked, LinkLabel6.LinkClicked, LinkLabel7.LinkClicked
        Try
            System.Diagnostics.Process.Start(CType(sender, LinkLabel).Text)
        Catch ex As Exception
        End Try
    End Sub
End Class
