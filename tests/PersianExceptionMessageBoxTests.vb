''' <summary>
''' Checks the exception box through Driver. Report shows the box for a given exception and verifies
''' the title, support link and phone number. It checks that clicking the link without a mail
''' program doesn't end the run, then closes the box on the next tick and returns the report text.
''' The test expects the message, inner exception and stack trace in that text, and a literal
''' Nothing when there is no inner exception.
''' </summary>
Public Class PersianExceptionMessageBoxTests
    Private Shared Function Report(ByVal ex As Exception) As String
        Dim text As String = Nothing, shown As Form = Nothing
        Drive(Function()
                  PersianExceptionMessageBox.Show(ex, "خطا", "پشتیبانی", "support@example.com", "021-12345678", "برنامه")
                  Return True
              End Function,
              Sub(f)
                  Dim link = Find(Of LinkLabel)(f, "lnkSupport")
                  Assert.Equal("خطا", f.Text)
                  Assert.Equal("پشتیبانی", link.Text)
                  Assert.Equal("021-12345678", Find(Of Label)(f, "lblPhone").Text)
                  text = Find(Of TextBox)(f, "txtMessage").Text
                  ' No mail program opens mailto: here; the click must not end the program.
                  Raise(link, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(link.Links(0)))
              End Sub,
              Sub(f)
                  shown = f
                  f.Close()
              End Sub)
        ' Closing the box must leave its form disposed, so Show disposes it after the dialog ends.
        Assert.True(shown.IsDisposed)
        Return text
    End Function

    <Fact>
    Public Sub ReportsTheMessageInnerExceptionAndTrace()
        Dim ex As Exception = Nothing
        Try
            Throw New InvalidOperationException("خطای آزمون", New IO.FileNotFoundException("پرونده نیست"))
        Catch caught As Exception
            ex = caught
        End Try
        Dim text = Report(ex)
        Assert.Contains("خطای آزمون", text)
        Assert.Contains(ex.InnerException.ToString(), text)
        Assert.Contains(ex.StackTrace, text)

        ' An exception without an inner one gets the heading followed by the word Nothing on the
        ' next line.
        Assert.Contains("Inner Exception:" & vbCrLf & "Nothing", Report(New Exception("خطا")))
    End Sub
End Class
