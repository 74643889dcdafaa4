''' <summary>
''' Shows an exception's message, inner exception and stack trace in a modal dialog with support
''' contact text, keeping the email link and application name in shared properties.
''' </summary>
Public Class PersianExceptionMessageBox
    Friend Shared Property Link() As String
    Friend Shared Property Appname() As String
    Public Overloads Shared Sub Show(ByVal ex As Exception, _
                              ByVal Caption As String, _
                              ByVal EmailCaption As String, _
                              ByVal EmailLink As String, _
                              ByVal PhoneSupport As String, _
                              ByVal ApplicationName As String)

        Dim f As New frmException

        ' Typed as Object so the text "Nothing" can stand in when there is no inner exception,
        ' letting ToString below serve both cases.
        Dim InnerEx As Object = ex.InnerException
        If InnerEx Is Nothing Then InnerEx = "Nothing"

        f.Text = Caption
        f.lnkSupport.Text = EmailCaption
        Link = EmailLink
        f.lblPhone.Text = PhoneSupport

        f.txtMessage.Text = "Message:" & vbCrLf & ex.Message & _
                            vbCrLf & "-------------------------------------" & vbCrLf & vbCrLf & _
                            "Inner Exception:" & vbCrLf & InnerEx.ToString & _
                            vbCrLf & "-------------------------------------" & vbCrLf & vbCrLf & _
                            "Trace:" & vbCrLf & ex.StackTrace
        Appname = ApplicationName
        ' ShowDialog blocks until the form closes, and a form shown this way is not disposed on
        ' closing, so Dispose follows it.
        f.ShowDialog()
        f.Dispose()

    End Sub
End Class
