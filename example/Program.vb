''' <summary>
''' Shows a Persian Yes/No/Cancel question and prints the answer. It then reads a file that isn't
''' there, so the exception box reports the error with support contact details.
''' </summary>
Module Program
    Sub Main()
        Dim answer = PersianMessageBox.Show("تغییرات ذخیره شود؟", "ذخیره", PersianMessageBox.Buttons.YesNoCancel, PersianMessageBox.Icon.Question)
        Console.WriteLine(answer.ToString())

        Try
            IO.File.ReadAllText("نیست.txt")
        Catch ex As Exception
            PersianExceptionMessageBox.Show(ex, "خطا", "ارسال گزارش به پشتیبانی", "support@example.com", "021-00000000", "Example")
        End Try
    End Sub
End Module
