' Shows a custom message box and reports the user's choice through shared PersianMessageBox
' members: Panel picks the button layout, Esc enables the Escape key, Result receives the outcome
' and ClickedButton records whether a button set it. On load the form is sized to fit the message
' label and the active button panel, then centred. The button handlers only record a result. The
' closing handler then fills in OK or Cancel when no button did.
Imports System.Threading

''' <summary>
''' For show a custom messagebox with customized font  
''' </summary>
''' <remarks></remarks>
Friend Class frmMessageBox
#Region "Methods"
#Region "Private"
    ''' <summary>
    ''' Run the help file
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub RunHelpFile()
        ' Any failure of Process.Start on the help path, such as a missing file, is swallowed so
        ' the help button never disrupts the dialog.
        Try
            System.Diagnostics.Process.Start(PersianMessageBox.SendHelpFilePath)
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Check to set a new size for the messagebox
    ''' </summary>
    ''' <param name="Panel">Current panel</param>
    ''' <remarks></remarks>
    Private Sub NewSize(ByVal Panel As Panel)
        ' Width follows the wider of the message label and the button panel, plus a 60-pixel
        ' margin; height is the label height plus 95. For example, a 200x40 label with a 250-wide
        ' panel gives a 310x135 form.
        If (Label1.Size.Width < Panel.Size.Width) Then
            Me.Size = New Size(Panel.Width + 60, Label1.Height + 95)
        Else
            Me.Size = New Size(Label1.Width + 60, Label1.Height + 95)
        End If
    End Sub

#Region "Formates"

    Private Sub frmMessageBox_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' OK-only panels report OK however the form closes. Otherwise Cancel is set only when no
        ' button handler set ClickedButton, so closing from the title bar yields Cancel while a
        ' clicked button's result is kept.
        If PersianMessageBox.Panel Is pnlOK Or PersianMessageBox.Panel Is HpnlOK Then
            PersianMessageBox.Result = Windows.Forms.DialogResult.OK
        ElseIf PersianMessageBox.ClickedButton = False Then
            PersianMessageBox.Result = Windows.Forms.DialogResult.Cancel
        End If
    End Sub

    Private Sub frmMessageBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Escape cancels only when PersianMessageBox.Esc allows it.
        If e.KeyCode = Keys.Escape _
        AndAlso PersianMessageBox.Esc Then
            PersianMessageBox.Result = Windows.Forms.DialogResult.Cancel
            Me.Close()
        End If
        ' On an OK-only panel any key press closes the form with OK.
        If PersianMessageBox.Panel Is pnlOK Or PersianMessageBox.Panel Is HpnlOK Then
            PersianMessageBox.Result = Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Sizing must come before centring, because the centring uses the new Me.Width and Me.Height.
    ''' </summary>
    Private Sub frmMessageBox_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        'set new size
        NewSize(PersianMessageBox.Panel)

        'put the messagebox exact at the center of screen
        Me.Left = (Screen.PrimaryScreen.WorkingArea.Width / 2) - (Me.Width / 2)
        ' The division yields a Double that is converted to Integer. For example, a working area
        ' 1040 high and a 135-high form give 452.5, which becomes 452.
        Me.Top = (Screen.PrimaryScreen.WorkingArea.Height / 2) - (Me.Height / 2)
    End Sub

#End Region

#End Region
#End Region

#Region "Events"
#Region "Buttons"
    ''' <summary>
    ''' Each handler serves a button and its H counterpart and only records the result. Setting
    ''' ClickedButton stops FormClosing from replacing that choice with Cancel.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click, btnOKH.Click, btnOKCancel_OK.Click, btnOKCancel_OKH.Click
        PersianMessageBox.Result = Windows.Forms.DialogResult.OK
        PersianMessageBox.ClickedButton = True
    End Sub
    Private Sub btnYes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnYesNo_Yes.Click, btnYesNo_YesH.Click, btnYesNoCancel_Yes.Click, btnYesNoCancel_YesH.Click
        PersianMessageBox.Result = Windows.Forms.DialogResult.Yes
        PersianMessageBox.ClickedButton = True
    End Sub
    Private Sub btnNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnYesNo_NoH.Click, btnYesNo_No.Click, btnYesNoCancel_No.Click, btnYesNoCancel_NoH.Click
        PersianMessageBox.Result = Windows.Forms.DialogResult.No
        PersianMessageBox.ClickedButton = True
    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRetryCancel_Cancel.Click, btnYesNoCancel_Cancel.Click, btnYesNoCancel_CancelH.Click, btnRetryCancel_CancelH.Click, btnOKCancel_Cancel.Click, btnOKCancel_CancelH.Click
        PersianMessageBox.Result = Windows.Forms.DialogResult.Cancel
        PersianMessageBox.ClickedButton = True
    End Sub
    Private Sub btnAbort_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAbortRetryIgnore_Abort.Click, btnAbortRetryIgnore_AbortH.Click
        PersianMessageBox.Result = Windows.Forms.DialogResult.Abort
        PersianMessageBox.ClickedButton = True
    End Sub
    Private Sub btnRetry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRetryCancel_Retry.Click, btnAbortRetryIgnore_Retry.Click, btnAbortRetryIgnore_RetryH.Click, btnRetryCancel_RetryH.Click
        PersianMessageBox.Result = Windows.Forms.DialogResult.Retry
        PersianMessageBox.ClickedButton = True
    End Sub
    Private Sub btnIgnore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAbortRetryIgnore_Ignore.Click, btnAbortRetryIgnore_IgnoreH.Click
        PersianMessageBox.Result = Windows.Forms.DialogResult.Ignore
        PersianMessageBox.ClickedButton = True
    End Sub
    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnYesNoCancel_Help.Click, btnRetryCancel_Help.Click, btnOKCancel_Help.Click, btnHelp.Click, btnAbortRetryIgnore_Help.Click, btnYesNo_Help.Click
        Try
            ' The help file is started on its own thread so the dialog does not wait for
            ' Process.Start. Errors creating or starting the thread are ignored.
            Dim t As New Threading.Thread(AddressOf RunHelpFile)
            t.Start()
        Catch ex As Exception
            'nothing
        End Try
    End Sub
#End Region
#End Region
End Class
