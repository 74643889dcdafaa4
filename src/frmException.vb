''' <summary>
''' For show an exception report with a support mail link and a phone number
''' </summary>
''' <remarks></remarks>
Friend Class frmException
    ''' <summary>
    ''' Open a new mail to the support address, with the application's name as its subject
    ''' </summary>
    ''' <remarks>No mail program may be there to open it, so the failure is swallowed.</remarks>
    Private Sub lnkSupport_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkSupport.LinkClicked
        Try
            System.Diagnostics.Process.Start("mailto:" & PersianExceptionMessageBox.Link & "?subject=" & PersianExceptionMessageBox.Appname)
        Catch ex As Exception

        End Try
    End Sub
End Class
