<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test passes Show to Drive, whose steps run one per timer tick inside the modal loop, so
''' boxes are answered by clicks or raised key events. Tests run one at a time because Show keeps
''' its state in shared properties.
''' </summary>
Public Class PersianMessageBoxTests
    <Fact>
    Public Sub AnswersTheClickedButtonAndShowsTheIcon()
        Dim shown As Form = Nothing
        Dim answer = Drive(Function() PersianMessageBox.Show("ذخیره شود؟", "پرسش", PersianMessageBox.Buttons.YesNoCancel, PersianMessageBox.Icon.Question),
                           Sub(f)
                               shown = f
                               Assert.Equal("پرسش", f.Text)
                               Assert.NotNull(Find(Of PictureBox)(f, "PictureBox1").Image)
                               Click(f, "btnYesNoCancel_No")
                           End Sub)
        ' Clicking No answers No, and Show has disposed the form by the time it returns.
        Assert.Equal(DialogResult.No, answer)
        Assert.True(shown.IsDisposed)
    End Sub

    <Fact>
    Public Sub IconNoneHidesThePictureAndMovesTheText()
        Drive(Function() PersianMessageBox.Show("متن"),
              Sub(f)
                  ' Show's defaults give Icon.None, so ShowIcon hides the picture and puts the
                  ' label at 15, 19.
                  Assert.False(Find(Of PictureBox)(f, "PictureBox1").Visible)
                  Assert.Equal(New Point(15, 19), Find(Of Label)(f, "Label1").Location)
                  Click(f, "btnOK")
              End Sub)
    End Sub

    <Fact>
    Public Sub DefaultButtonTakesTheFocus()
        Drive(Function() PersianMessageBox.Show("متن", "", PersianMessageBox.Buttons.OKCancel, PersianMessageBox.Icon.None, PersianMessageBox.DefaultButton.Button2),
              Sub(f)
                  ' Button2 of OKCancel is Cancel, and selecting it makes it the form's
                  ' ActiveControl.
                  Assert.Same(Find(Of Button)(f, "btnOKCancel_Cancel"), f.ActiveControl)
                  Click(f, "btnOKCancel_Cancel")
              End Sub)
    End Sub

    <Fact>
    Public Sub HelpStartsTheHelpFileAndKeepsTheBoxOpen()
        ' A fresh temp folder holding an executable shell script that creates the mark file when
        ' run; chmod and /bin/sh need a Unix-like system.
        Dim folder = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString())
        IO.Directory.CreateDirectory(folder)
        Dim help = IO.Path.Combine(folder, "help.sh"), mark = IO.Path.Combine(folder, "opened")
        IO.File.WriteAllText(help, "#!/bin/sh" & vbLf & "touch '" & mark & "'" & vbLf)
        Diagnostics.Process.Start("chmod", "+x " & help).WaitForExit()

        Dim answer = Drive(Function() PersianMessageBox.Show("متن", "", PersianMessageBox.Buttons.YesNo, PersianMessageBox.Icon.None, PersianMessageBox.DefaultButton.Button1, True, help),
                           Sub(f)
                               Assert.True(Find(Of Panel)(f, "HpnlYesNo").Visible)
                               ' The help panel is shown, and the Help click must leave the box
                               ' open for the next step.
                               Click(f, "btnYesNo_Help")
                           End Sub,
                           Sub(f)
                               ' Polls every 100 ms for up to 10 s while the script runs on its
                               ' own, then answers with the help panel's Yes button.
                               Dim waited = Diagnostics.Stopwatch.StartNew()
                               Do Until IO.File.Exists(mark) OrElse waited.ElapsedMilliseconds > 10000
                                   Threading.Thread.Sleep(100)
                               Loop
                               Assert.True(IO.File.Exists(mark))
                               Click(f, "btnYesNo_YesH")
                           End Sub)
        Assert.Equal(DialogResult.Yes, answer)

        ' No help file: Help fails quietly on its own thread, and the box waits for an answer.
        answer = Drive(Function() PersianMessageBox.Show("متن", "", PersianMessageBox.Buttons.OKCancel, PersianMessageBox.Icon.None, PersianMessageBox.DefaultButton.Button1, True),
                       Sub(f) Click(f, "btnOKCancel_Help"),
                       Sub(f) Click(f, "btnOKCancel_CancelH"))
        ' After the failed Help, Cancel on the help panel still answers Cancel.
        Assert.Equal(DialogResult.Cancel, answer)
    End Sub

    <Fact>
    Public Sub EscCancelsAndAnyKeyAnswersAnOKBox()
        ' Escape answers an OKCancel box, where Esc is set, with Cancel; any key, here A, answers
        ' an OK box with OK.
        Assert.Equal(DialogResult.Cancel, Drive(Function() PersianMessageBox.Show("متن", "", PersianMessageBox.Buttons.OKCancel),
                                                Sub(f) Raise(f, "OnKeyDown", New KeyEventArgs(Keys.Escape))))
        Assert.Equal(DialogResult.OK, Drive(Function() PersianMessageBox.Show("متن"),
                                            Sub(f) Raise(f, "OnKeyDown", New KeyEventArgs(Keys.A))))
    End Sub

    <Fact>
    Public Sub SizesToTheWiderOfTextAndButtonsAndCentres()
        ' Two lines each, so that the text is taller than the box's MinimumSize allows for.
        For Each message In {"متن" & vbCrLf & "متن", New String("ب"c, 150) & vbCrLf & "متن"}
            Drive(Function() PersianMessageBox.Show(message, "", PersianMessageBox.Buttons.YesNoCancel),
                  Sub(f)
                      Dim label = Find(Of Label)(f, "Label1"), panel = Find(Of Panel)(f, "pnlYesNoCancel")
                      Dim area = Screen.PrimaryScreen.WorkingArea
                      ' Width is the wider of label and panel plus 60, and height is the label's
                      ' plus 95. For example, a label 400 wide and 40 tall with a 250-wide panel
                      ' gives 460 by 135. The box is then centred in the primary working area; a
                      ' 1920-wide area gives Left = CInt(960 - 230) = 730.
                      Assert.Equal(Math.Max(label.Width, panel.Width) + 60, f.Width)
                      Assert.Equal(label.Height + 95, f.Height)
                      Assert.Equal(CInt(area.Width / 2 - f.Width / 2), f.Left)
                      Assert.Equal(CInt(area.Height / 2 - f.Height / 2), f.Top)
                      Click(f, "btnYesNoCancel_Yes")
                  End Sub)
        Next
    End Sub

    <Fact>
    Public Sub BoxesWithoutCancelHaveNoCloseButton()
        Assert.Equal(DialogResult.Yes, Drive(Function() PersianMessageBox.Show("متن", "", PersianMessageBox.Buttons.YesNo),
                                             Sub(f)
                                                 ' YesNo has no Cancel, so CloseButton.Disable has
                                                 ' removed the title bar buttons; OKCancel keeps
                                                 ' them.
                                                 Assert.False(f.ControlBox)
                                                 Click(f, "btnYesNo_Yes")
                                             End Sub))
        Drive(Function() PersianMessageBox.Show("متن", "", PersianMessageBox.Buttons.OKCancel),
              Sub(f)
                  Assert.True(f.ControlBox)
                  Click(f, "btnOKCancel_OK")
              End Sub)
    End Sub

    <Fact>
    Public Sub EachBoxStartsWithoutTheLastOnesAnswer()
        Drive(Function() PersianMessageBox.Show("متن", "", PersianMessageBox.Buttons.YesNo), Sub(f) Click(f, "btnYesNo_Yes"))
        ' Result is shared, so after a Yes, an OKCancel box closed from outside must answer Cancel
        ' and not the stale Yes.
        Assert.Equal(DialogResult.Cancel, Drive(Function() PersianMessageBox.Show("متن", "", PersianMessageBox.Buttons.OKCancel), Sub(f) f.Close()))

        Drive(Function() PersianMessageBox.Show("متن", "", PersianMessageBox.Buttons.OKCancel), Sub(f) Click(f, "btnOKCancel_OK"))
        ' Escape doesn't answer a YesNo box, where Esc stays False. The second step therefore
        ' still finds the box open, and the No click, not the earlier OK, is returned.
        Assert.Equal(DialogResult.No, Drive(Function() PersianMessageBox.Show("متن", "", PersianMessageBox.Buttons.YesNo),
                                            Sub(f) Raise(f, "OnKeyDown", New KeyEventArgs(Keys.Escape)),
                                            Sub(f) Click(f, "btnYesNo_No")))
    End Sub
End Class
