''' <summary>
''' Shows a modal frmMessageBox with a chosen text, title, icon, button set, default button and
''' optional help panel, and returns the answer as a DialogResult. Show resets the per-call flags
''' and fills the form through ShowButtons and ShowIcon. It then stores the help settings, blocks in
''' ShowDialog and disposes the form. All state lives in shared properties, so they describe the box
''' now open and are overwritten by the next Show call. Result is read back after the dialog closes.
''' </summary>
Public Class PersianMessageBox
#Region " propertys "
    ''' <summary>
    ''' ShowIcon picks the picture and the system sound from this value; None also hides the picture
    ''' and moves the text to a fixed point.
    ''' </summary>
    Public Enum Icon As Byte
        [None]
        [Error]
        Warning
        Question
        Information
    End Enum

    ''' <summary>
    ''' Each set maps to one pnl panel, or to one Hpnl panel when the help button is asked for. The
    ''' sets with a Cancel button turn Esc on, and AbortRetryIgnore and YesNo lose the title bar
    ''' close button.
    ''' </summary>
    Public Enum Buttons As Byte
        OK
        OKCancel
        AbortRetryIgnore
        YesNoCancel
        YesNo
        RetryCancel
    End Enum

    ''' <summary>
    ''' A position in the chosen button set, counted from its first button. A position the set
    ''' doesn't have, such as Button3 with OKCancel, selects nothing, and OK selects nothing at any
    ''' position.
    ''' </summary>
    Public Enum DefaultButton As Byte
        Button1
        Button2
        Button3
    End Enum

    ''' <summary>
    ''' Copied from Show's arguments before the dialog opens, so they hold this call's help settings
    ''' while the box is up.
    ''' </summary>
    Friend Shared Property HelpButton() As Boolean
    Friend Shared Property SendHelpFilePath() As String

    ''' <summary>
    ''' Reset to False at the start of every Show; nothing in this class sets it True.
    ''' </summary>
    Private Shared _ClickedButton As Boolean = False
    Friend Shared Property ClickedButton() As Boolean
        Get
            Return _ClickedButton
        End Get
        Set(ByVal value As Boolean)
            _ClickedButton = value
        End Set
    End Property

    ''' <summary>
    ''' Returned by Show after ShowDialog, but Show never resets it. The answer therefore comes from
    ''' whatever writes it while the box is open; without that write, a call returns the previous
    ''' box's answer, or OK before the first box.
    ''' </summary>
    Private Shared _result As DialogResult = DialogResult.OK
    Friend Shared Property Result() As DialogResult
        Get
            Return _result
        End Get
        Set(ByVal value As DialogResult)
            _result = value
        End Set
    End Property

    ''' <summary>
    ''' The button panel that ShowButtons made visible for the current box.
    ''' </summary>
    Friend Shared Property Panel() As Windows.Forms.Panel
    ''' <summary>
    ''' True only for OKCancel, RetryCancel and YesNoCancel. Show clears it first, so a box without
    ''' Cancel never inherits True from an earlier one.
    ''' </summary>
    Friend Shared Property Esc() As Boolean
#End Region

    ''' <summary>
    ''' Sets the picture and plays the matching system sound as soon as it runs, before the box is
    ''' drawn. A value outside the enum matches no case and leaves the form as designed.
    ''' </summary>
    Private Shared Sub ShowIcon(ByVal ico As Icon, ByVal f As frmMessageBox)
        Select Case ico
            Case Icon.Error
                f.PictureBox1.Image = My.Resources.Err
                My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Hand)
            Case Icon.Information
                f.PictureBox1.Image = My.Resources.Information
                My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
            ' With no picture, it is hidden and the text is moved to a fixed point so it doesn't
            ' keep the gap; the beep is the same one Information plays.
            Case Icon.None
                f.PictureBox1.Image = Nothing
                My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
                f.Label1.Location = New Point(15, 19)
                f.PictureBox1.Visible = False
            Case Icon.Question
                f.PictureBox1.Image = My.Resources.Question
                My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Question)
            Case Icon.Warning
                f.PictureBox1.Image = My.Resources.Warning
                My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Exclamation)
        End Select
    End Sub

    ''' <summary>
    ''' Makes one panel visible and records it in Panel, choosing the help (Hpnl) or plain (pnl)
    ''' controls by displayhelpbutton, then selects the default button. For example, YesNoCancel
    ''' with Button2 and no help shows pnlYesNoCancel, sets Esc and selects btnYesNoCancel_No.
    ''' </summary>
    Private Shared Sub ShowButtons(ByVal button As Buttons, ByVal displayhelpbutton As Boolean, ByVal f As frmMessageBox, ByVal mDefaultButton As DefaultButton)
        If displayhelpbutton = True Then
            Select Case button
                Case Buttons.AbortRetryIgnore
                    f.HpnlAbortRetryIgnore.Visible = True
                    Panel = f.HpnlAbortRetryIgnore
                    ' This set has no Cancel, so the title bar close button is removed and the
                    ' answer must come from Abort, Retry or Ignore.
                    CloseButton.Disable(f)
                    Select Case mDefaultButton
                        Case DefaultButton.Button1
                            f.btnAbortRetryIgnore_AbortH.Select()
                        Case DefaultButton.Button2
                            f.btnAbortRetryIgnore_RetryH.Select()
                        Case DefaultButton.Button3
                            f.btnAbortRetryIgnore_IgnoreH.Select()
                    End Select
                ' OK keeps the close button, and with a single button there is no default to
                ' select.
                Case Buttons.OK
                    f.HpnlOK.Visible = True
                    Panel = f.HpnlOK
                Case Buttons.OKCancel
                    f.HpnlOKCancel.Visible = True
                    Panel = f.HpnlOKCancel
                    Esc = True

                    Select Case mDefaultButton
                        Case DefaultButton.Button1
                            f.btnOKCancel_OKH.Select()
                        Case DefaultButton.Button2
                            f.btnOKCancel_CancelH.Select()
                    End Select
                Case Buttons.RetryCancel
                    f.HpnlRetryCancel.Visible = True
                    Panel = f.HpnlRetryCancel
                    Esc = True

                    Select Case mDefaultButton
                        Case DefaultButton.Button1
                            f.btnRetryCancel_RetryH.Select()
                        Case DefaultButton.Button2
                            f.btnRetryCancel_CancelH.Select()
                    End Select
                Case Buttons.YesNo
                    f.HpnlYesNo.Visible = True
                    Panel = f.HpnlYesNo
                    CloseButton.Disable(f)

                    Select Case mDefaultButton
                        Case DefaultButton.Button1
                            f.btnYesNo_YesH.Select()
                        Case DefaultButton.Button2
                            f.btnYesNo_NoH.Select()
                    End Select
                Case Buttons.YesNoCancel
                    f.HpnlYesNoCancel.Visible = True
                    Panel = f.HpnlYesNoCancel
                    Esc = True

                    Select Case mDefaultButton
                        Case DefaultButton.Button1
                            f.btnYesNoCancel_YesH.Select()
                        Case DefaultButton.Button2
                            f.btnYesNoCancel_NoH.Select()
                        Case DefaultButton.Button3
                            f.btnYesNoCancel_CancelH.Select()
                    End Select
            End Select
        Else
            ' Same mapping as above, using the plain panels and buttons, whose names lack the H
            ' suffix.
            Select Case button
                Case Buttons.AbortRetryIgnore
                    f.pnlAbortRetryIgnore.Visible = True
                    Panel = f.pnlAbortRetryIgnore
                    CloseButton.Disable(f)

                    Select Case mDefaultButton
                        Case DefaultButton.Button1
                            f.btnAbortRetryIgnore_Abort.Select()
                        Case DefaultButton.Button2
                            f.btnAbortRetryIgnore_Retry.Select()
                        Case DefaultButton.Button3
                            f.btnAbortRetryIgnore_Ignore.Select()
                    End Select
                Case Buttons.OK
                    f.pnlOK.Visible = True
                    Panel = f.pnlOK
                Case Buttons.OKCancel
                    f.pnlOKCancel.Visible = True
                    Panel = f.pnlOKCancel
                    Esc = True

                    Select Case mDefaultButton
                        Case DefaultButton.Button1
                            f.btnOKCancel_OK.Select()
                        Case DefaultButton.Button2
                            f.btnOKCancel_Cancel.Select()
                    End Select
                Case Buttons.RetryCancel
                    f.pnlRetryCancel.Visible = True
                    Panel = f.pnlRetryCancel
                    Esc = True

                    Select Case mDefaultButton
                        Case DefaultButton.Button1
                            f.btnRetryCancel_Retry.Select()
                        Case DefaultButton.Button2
                            f.btnRetryCancel_Cancel.Select()
                    End Select
                Case Buttons.YesNo
                    f.pnlYesNo.Visible = True
                    Panel = f.pnlYesNo
                    CloseButton.Disable(f)
                    Select Case mDefaultButton
                        Case DefaultButton.Button1
                            f.btnYesNo_Yes.Select()
                        Case DefaultButton.Button2
                            f.btnYesNo_No.Select()
                    End Select
                Case Buttons.YesNoCancel
                    f.pnlYesNoCancel.Visible = True
                    Panel = f.pnlYesNoCancel
                    Esc = True

                    Select Case mDefaultButton
                        Case DefaultButton.Button1
                            f.btnYesNoCancel_Yes.Select()
                        Case DefaultButton.Button2
                            f.btnYesNoCancel_No.Select()
                        Case DefaultButton.Button3
                            f.btnYesNoCancel_Cancel.Select()
                    End Select
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Text is trimmed, so it must not be Nothing or Trim throws; the empty Title default leaves
    ''' the title bar blank.
    ''' </summary>
    Public Overloads Shared Function Show(ByVal Text As String, _
                            Optional ByVal Title As String = "", _
                            Optional ByVal Button As Buttons = Buttons.OK, _
                            Optional ByVal Icon As Icon = Icon.None, _
                            Optional ByVal DefaultButton As DefaultButton = DefaultButton.Button1, _
                            Optional ByVal DisplayHelpButton As Boolean = False, _
                            Optional ByVal HelpFilePath As String = "") As DialogResult

        ' A new form for each call, disposed once ShowDialog returns, so only the shared
        ' properties outlive the call.
        Dim f As New frmMessageBox()
        ' Clear the flags before ShowButtons, which may set Esc for this box.
        ClickedButton = False
        Esc = False
        Try
        Catch ex As Exception
        End Try
        f.Text = Title
        f.Label1.Text = Text.Trim
        ' Buttons come first, then the icon; ShowIcon's sound plays here, before the box appears.
        ShowButtons(Button, DisplayHelpButton, f, DefaultButton)
        ShowIcon(Icon, f)
        ' Stored before ShowDialog, so they are in place for the whole time the box is open.
        HelpButton = DisplayHelpButton
        SendHelpFilePath = HelpFilePath
        f.ShowDialog()
        ' ShowDialog doesn't dispose a form when it closes, hence the explicit Dispose.
        f.Dispose()
        ' The answer is the shared Result, not ShowDialog's own return value, which is dropped.
        Return Result

    End Function

End Class
