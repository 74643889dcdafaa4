<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMessageBox
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnYesNo_No = New System.Windows.Forms.Button()
        Me.btnYesNo_Yes = New System.Windows.Forms.Button()
        Me.btnOKCancel_Cancel = New System.Windows.Forms.Button()
        Me.btnOKCancel_OK = New System.Windows.Forms.Button()
        Me.btnYesNoCancel_No = New System.Windows.Forms.Button()
        Me.btnYesNoCancel_Yes = New System.Windows.Forms.Button()
        Me.btnYesNoCancel_Cancel = New System.Windows.Forms.Button()
        Me.btnRetryCancel_Cancel = New System.Windows.Forms.Button()
        Me.btnRetryCancel_Retry = New System.Windows.Forms.Button()
        Me.btnAbortRetryIgnore_RetryH = New System.Windows.Forms.Button()
        Me.btnAbortRetryIgnore_IgnoreH = New System.Windows.Forms.Button()
        Me.btnAbortRetryIgnore_AbortH = New System.Windows.Forms.Button()
        Me.btnYesNoCancel_Help = New System.Windows.Forms.Button()
        Me.btnRetryCancel_Help = New System.Windows.Forms.Button()
        Me.btnOKCancel_Help = New System.Windows.Forms.Button()
        Me.btnHelp = New System.Windows.Forms.Button()
        Me.HpnlAbortRetryIgnore = New System.Windows.Forms.Panel()
        Me.btnAbortRetryIgnore_Help = New System.Windows.Forms.Button()
        Me.pnlAbortRetryIgnore = New System.Windows.Forms.Panel()
        Me.btnAbortRetryIgnore_Abort = New System.Windows.Forms.Button()
        Me.btnAbortRetryIgnore_Retry = New System.Windows.Forms.Button()
        Me.btnAbortRetryIgnore_Ignore = New System.Windows.Forms.Button()
        Me.pnlYesNoCancel = New System.Windows.Forms.Panel()
        Me.HpnlYesNoCancel = New System.Windows.Forms.Panel()
        Me.btnYesNoCancel_YesH = New System.Windows.Forms.Button()
        Me.btnYesNoCancel_NoH = New System.Windows.Forms.Button()
        Me.btnYesNoCancel_CancelH = New System.Windows.Forms.Button()
        Me.pnlYesNo = New System.Windows.Forms.Panel()
        Me.HpnlYesNo = New System.Windows.Forms.Panel()
        Me.btnYesNo_YesH = New System.Windows.Forms.Button()
        Me.btnYesNo_NoH = New System.Windows.Forms.Button()
        Me.btnYesNo_Help = New System.Windows.Forms.Button()
        Me.pnlRetryCancel = New System.Windows.Forms.Panel()
        Me.HpnlRetryCancel = New System.Windows.Forms.Panel()
        Me.btnRetryCancel_RetryH = New System.Windows.Forms.Button()
        Me.btnRetryCancel_CancelH = New System.Windows.Forms.Button()
        Me.pnlOKCancel = New System.Windows.Forms.Panel()
        Me.HpnlOKCancel = New System.Windows.Forms.Panel()
        Me.btnOKCancel_OKH = New System.Windows.Forms.Button()
        Me.btnOKCancel_CancelH = New System.Windows.Forms.Button()
        Me.pnlOK = New System.Windows.Forms.Panel()
        Me.HpnlOK = New System.Windows.Forms.Panel()
        Me.btnOKH = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.HpnlAbortRetryIgnore.SuspendLayout()
        Me.pnlAbortRetryIgnore.SuspendLayout()
        Me.pnlYesNoCancel.SuspendLayout()
        Me.HpnlYesNoCancel.SuspendLayout()
        Me.pnlYesNo.SuspendLayout()
        Me.HpnlYesNo.SuspendLayout()
        Me.pnlRetryCancel.SuspendLayout()
        Me.HpnlRetryCancel.SuspendLayout()
        Me.pnlOKCancel.SuspendLayout()
        Me.HpnlOKCancel.SuspendLayout()
        Me.pnlOK.SuspendLayout()
        Me.HpnlOK.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(54, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(115, 18)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "بسم الله الرحمن الرحیم"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.UseCompatibleTextRendering = True
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.Location = New System.Drawing.Point(-1, 0)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 25)
        Me.btnOK.TabIndex = 2
        Me.btnOK.Text = "تایید"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnYesNo_No
        '
        Me.btnYesNo_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnYesNo_No.DialogResult = System.Windows.Forms.DialogResult.No
        Me.btnYesNo_No.Location = New System.Drawing.Point(0, 0)
        Me.btnYesNo_No.Name = "btnYesNo_No"
        Me.btnYesNo_No.Size = New System.Drawing.Size(75, 25)
        Me.btnYesNo_No.TabIndex = 2
        Me.btnYesNo_No.Text = "خیر"
        Me.btnYesNo_No.UseVisualStyleBackColor = True
        '
        'btnYesNo_Yes
        '
        Me.btnYesNo_Yes.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnYesNo_Yes.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.btnYesNo_Yes.Location = New System.Drawing.Point(81, 0)
        Me.btnYesNo_Yes.Name = "btnYesNo_Yes"
        Me.btnYesNo_Yes.Size = New System.Drawing.Size(75, 25)
        Me.btnYesNo_Yes.TabIndex = 2
        Me.btnYesNo_Yes.Text = "بله"
        Me.btnYesNo_Yes.UseVisualStyleBackColor = True
        '
        'btnOKCancel_Cancel
        '
        Me.btnOKCancel_Cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOKCancel_Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnOKCancel_Cancel.Location = New System.Drawing.Point(0, 0)
        Me.btnOKCancel_Cancel.Name = "btnOKCancel_Cancel"
        Me.btnOKCancel_Cancel.Size = New System.Drawing.Size(75, 25)
        Me.btnOKCancel_Cancel.TabIndex = 2
        Me.btnOKCancel_Cancel.Text = "لغو"
        Me.btnOKCancel_Cancel.UseVisualStyleBackColor = True
        '
        'btnOKCancel_OK
        '
        Me.btnOKCancel_OK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOKCancel_OK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOKCancel_OK.Location = New System.Drawing.Point(81, 0)
        Me.btnOKCancel_OK.Name = "btnOKCancel_OK"
        Me.btnOKCancel_OK.Size = New System.Drawing.Size(75, 25)
        Me.btnOKCancel_OK.TabIndex = 2
        Me.btnOKCancel_OK.Text = "تایید"
        Me.btnOKCancel_OK.UseVisualStyleBackColor = True
        '
        'btnYesNoCancel_No
        '
        Me.btnYesNoCancel_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnYesNoCancel_No.AutoSize = True
        Me.btnYesNoCancel_No.DialogResult = System.Windows.Forms.DialogResult.No
        Me.btnYesNoCancel_No.Location = New System.Drawing.Point(81, 0)
        Me.btnYesNoCancel_No.Name = "btnYesNoCancel_No"
        Me.btnYesNoCancel_No.Size = New System.Drawing.Size(75, 25)
        Me.btnYesNoCancel_No.TabIndex = 2
        Me.btnYesNoCancel_No.Text = "خیر"
        Me.btnYesNoCancel_No.UseVisualStyleBackColor = True
        '
        'btnYesNoCancel_Yes
        '
        Me.btnYesNoCancel_Yes.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnYesNoCancel_Yes.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.btnYesNoCancel_Yes.Location = New System.Drawing.Point(162, 0)
        Me.btnYesNoCancel_Yes.Name = "btnYesNoCancel_Yes"
        Me.btnYesNoCancel_Yes.Size = New System.Drawing.Size(75, 25)
        Me.btnYesNoCancel_Yes.TabIndex = 2
        Me.btnYesNoCancel_Yes.Text = "بله"
        Me.btnYesNoCancel_Yes.UseVisualStyleBackColor = True
        '
        'btnYesNoCancel_Cancel
        '
        Me.btnYesNoCancel_Cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnYesNoCancel_Cancel.AutoSize = True
        Me.btnYesNoCancel_Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnYesNoCancel_Cancel.Location = New System.Drawing.Point(0, 0)
        Me.btnYesNoCancel_Cancel.Name = "btnYesNoCancel_Cancel"
        Me.btnYesNoCancel_Cancel.Size = New System.Drawing.Size(75, 25)
        Me.btnYesNoCancel_Cancel.TabIndex = 2
        Me.btnYesNoCancel_Cancel.Text = "لغو"
        Me.btnYesNoCancel_Cancel.UseVisualStyleBackColor = True
        '
        'btnRetryCancel_Cancel
        '
        Me.btnRetryCancel_Cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRetryCancel_Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnRetryCancel_Cancel.Location = New System.Drawing.Point(0, 0)
        Me.btnRetryCancel_Cancel.Name = "btnRetryCancel_Cancel"
        Me.btnRetryCancel_Cancel.Size = New System.Drawing.Size(75, 25)
        Me.btnRetryCancel_Cancel.TabIndex = 2
        Me.btnRetryCancel_Cancel.Text = "لغو"
        Me.btnRetryCancel_Cancel.UseVisualStyleBackColor = True
        '
        'btnRetryCancel_Retry
        '
        Me.btnRetryCancel_Retry.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRetryCancel_Retry.AutoSize = True
        Me.btnRetryCancel_Retry.DialogResult = System.Windows.Forms.DialogResult.Retry
        Me.btnRetryCancel_Retry.Location = New System.Drawing.Point(81, 0)
        Me.btnRetryCancel_Retry.Name = "btnRetryCancel_Retry"
        Me.btnRetryCancel_Retry.Size = New System.Drawing.Size(79, 25)
        Me.btnRetryCancel_Retry.TabIndex = 2
        Me.btnRetryCancel_Retry.Text = "کوشش مجدد"
        Me.btnRetryCancel_Retry.UseVisualStyleBackColor = True
        '
        'btnAbortRetryIgnore_RetryH
        '
        Me.btnAbortRetryIgnore_RetryH.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAbortRetryIgnore_RetryH.AutoSize = True
        Me.btnAbortRetryIgnore_RetryH.DialogResult = System.Windows.Forms.DialogResult.Retry
        Me.btnAbortRetryIgnore_RetryH.Location = New System.Drawing.Point(164, 0)
        Me.btnAbortRetryIgnore_RetryH.Name = "btnAbortRetryIgnore_RetryH"
        Me.btnAbortRetryIgnore_RetryH.Size = New System.Drawing.Size(79, 25)
        Me.btnAbortRetryIgnore_RetryH.TabIndex = 2
        Me.btnAbortRetryIgnore_RetryH.Text = "کوشش مجدد"
        Me.btnAbortRetryIgnore_RetryH.UseVisualStyleBackColor = True
        '
        'btnAbortRetryIgnore_IgnoreH
        '
        Me.btnAbortRetryIgnore_IgnoreH.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAbortRetryIgnore_IgnoreH.AutoSize = True
        Me.btnAbortRetryIgnore_IgnoreH.DialogResult = System.Windows.Forms.DialogResult.Ignore
        Me.btnAbortRetryIgnore_IgnoreH.Location = New System.Drawing.Point(81, 0)
        Me.btnAbortRetryIgnore_IgnoreH.Name = "btnAbortRetryIgnore_IgnoreH"
        Me.btnAbortRetryIgnore_IgnoreH.Size = New System.Drawing.Size(77, 25)
        Me.btnAbortRetryIgnore_IgnoreH.TabIndex = 2
        Me.btnAbortRetryIgnore_IgnoreH.Text = "چشم پوشی"
        Me.btnAbortRetryIgnore_IgnoreH.UseVisualStyleBackColor = True
        '
        'btnAbortRetryIgnore_AbortH
        '
        Me.btnAbortRetryIgnore_AbortH.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAbortRetryIgnore_AbortH.DialogResult = System.Windows.Forms.DialogResult.Abort
        Me.btnAbortRetryIgnore_AbortH.Location = New System.Drawing.Point(249, 0)
        Me.btnAbortRetryIgnore_AbortH.Name = "btnAbortRetryIgnore_AbortH"
        Me.btnAbortRetryIgnore_AbortH.Size = New System.Drawing.Size(75, 25)
        Me.btnAbortRetryIgnore_AbortH.TabIndex = 2
        Me.btnAbortRetryIgnore_AbortH.Text = "رها کردن"
        Me.btnAbortRetryIgnore_AbortH.UseVisualStyleBackColor = True
        '
        'btnYesNoCancel_Help
        '
        Me.btnYesNoCancel_Help.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnYesNoCancel_Help.Location = New System.Drawing.Point(0, 0)
        Me.btnYesNoCancel_Help.Name = "btnYesNoCancel_Help"
        Me.btnYesNoCancel_Help.Size = New System.Drawing.Size(75, 25)
        Me.btnYesNoCancel_Help.TabIndex = 3
        Me.btnYesNoCancel_Help.Text = "راهنما"
        Me.btnYesNoCancel_Help.UseVisualStyleBackColor = True
        '
        'btnRetryCancel_Help
        '
        Me.btnRetryCancel_Help.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRetryCancel_Help.Location = New System.Drawing.Point(-1, 0)
        Me.btnRetryCancel_Help.Name = "btnRetryCancel_Help"
        Me.btnRetryCancel_Help.Size = New System.Drawing.Size(75, 25)
        Me.btnRetryCancel_Help.TabIndex = 3
        Me.btnRetryCancel_Help.Text = "راهنما"
        Me.btnRetryCancel_Help.UseVisualStyleBackColor = True
        '
        'btnOKCancel_Help
        '
        Me.btnOKCancel_Help.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOKCancel_Help.Location = New System.Drawing.Point(0, 0)
        Me.btnOKCancel_Help.Name = "btnOKCancel_Help"
        Me.btnOKCancel_Help.Size = New System.Drawing.Size(75, 25)
        Me.btnOKCancel_Help.TabIndex = 3
        Me.btnOKCancel_Help.Text = "راهنما"
        Me.btnOKCancel_Help.UseVisualStyleBackColor = True
        '
        'btnHelp
        '
        Me.btnHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnHelp.Location = New System.Drawing.Point(-1, 0)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.Size = New System.Drawing.Size(75, 25)
        Me.btnHelp.TabIndex = 3
        Me.btnHelp.Text = "راهنما"
        Me.btnHelp.UseVisualStyleBackColor = True
        '
        'HpnlAbortRetryIgnore
        '
        Me.HpnlAbortRetryIgnore.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.HpnlAbortRetryIgnore.AutoSize = True
        Me.HpnlAbortRetryIgnore.Controls.Add(Me.btnAbortRetryIgnore_AbortH)
        Me.HpnlAbortRetryIgnore.Controls.Add(Me.btnAbortRetryIgnore_RetryH)
        Me.HpnlAbortRetryIgnore.Controls.Add(Me.btnAbortRetryIgnore_IgnoreH)
        Me.HpnlAbortRetryIgnore.Controls.Add(Me.btnAbortRetryIgnore_Help)
        Me.HpnlAbortRetryIgnore.Location = New System.Drawing.Point(9, 54)
        Me.HpnlAbortRetryIgnore.Name = "HpnlAbortRetryIgnore"
        Me.HpnlAbortRetryIgnore.Size = New System.Drawing.Size(324, 25)
        Me.HpnlAbortRetryIgnore.TabIndex = 4
        Me.HpnlAbortRetryIgnore.Visible = False
        '
        'btnAbortRetryIgnore_Help
        '
        Me.btnAbortRetryIgnore_Help.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAbortRetryIgnore_Help.Location = New System.Drawing.Point(0, 0)
        Me.btnAbortRetryIgnore_Help.Name = "btnAbortRetryIgnore_Help"
        Me.btnAbortRetryIgnore_Help.Size = New System.Drawing.Size(75, 25)
        Me.btnAbortRetryIgnore_Help.TabIndex = 3
        Me.btnAbortRetryIgnore_Help.Text = "راهنما"
        Me.btnAbortRetryIgnore_Help.UseVisualStyleBackColor = True
        '
        'pnlAbortRetryIgnore
        '
        Me.pnlAbortRetryIgnore.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.pnlAbortRetryIgnore.AutoSize = True
        Me.pnlAbortRetryIgnore.Controls.Add(Me.btnAbortRetryIgnore_Abort)
        Me.pnlAbortRetryIgnore.Controls.Add(Me.btnAbortRetryIgnore_Retry)
        Me.pnlAbortRetryIgnore.Controls.Add(Me.btnAbortRetryIgnore_Ignore)
        Me.pnlAbortRetryIgnore.Location = New System.Drawing.Point(50, 54)
        Me.pnlAbortRetryIgnore.Name = "pnlAbortRetryIgnore"
        Me.pnlAbortRetryIgnore.Size = New System.Drawing.Size(242, 25)
        Me.pnlAbortRetryIgnore.TabIndex = 4
        Me.pnlAbortRetryIgnore.Visible = False
        '
        'btnAbortRetryIgnore_Abort
        '
        Me.btnAbortRetryIgnore_Abort.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAbortRetryIgnore_Abort.DialogResult = System.Windows.Forms.DialogResult.Abort
        Me.btnAbortRetryIgnore_Abort.Location = New System.Drawing.Point(167, 0)
        Me.btnAbortRetryIgnore_Abort.Name = "btnAbortRetryIgnore_Abort"
        Me.btnAbortRetryIgnore_Abort.Size = New System.Drawing.Size(75, 25)
        Me.btnAbortRetryIgnore_Abort.TabIndex = 2
        Me.btnAbortRetryIgnore_Abort.Text = "رها کردن"
        Me.btnAbortRetryIgnore_Abort.UseVisualStyleBackColor = True
        '
        'btnAbortRetryIgnore_Retry
        '
        Me.btnAbortRetryIgnore_Retry.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAbortRetryIgnore_Retry.AutoSize = True
        Me.btnAbortRetryIgnore_Retry.DialogResult = System.Windows.Forms.DialogResult.Retry
        Me.btnAbortRetryIgnore_Retry.Location = New System.Drawing.Point(82, 0)
        Me.btnAbortRetryIgnore_Retry.Name = "btnAbortRetryIgnore_Retry"
        Me.btnAbortRetryIgnore_Retry.Size = New System.Drawing.Size(79, 25)
        Me.btnAbortRetryIgnore_Retry.TabIndex = 2
        Me.btnAbortRetryIgnore_Retry.Text = "کوشش مجدد"
        Me.btnAbortRetryIgnore_Retry.UseVisualStyleBackColor = True
        '
        'btnAbortRetryIgnore_Ignore
        '
        Me.btnAbortRetryIgnore_Ignore.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAbortRetryIgnore_Ignore.AutoSize = True
        Me.btnAbortRetryIgnore_Ignore.DialogResult = System.Windows.Forms.DialogResult.Ignore
        Me.btnAbortRetryIgnore_Ignore.Location = New System.Drawing.Point(-1, 0)
        Me.btnAbortRetryIgnore_Ignore.Name = "btnAbortRetryIgnore_Ignore"
        Me.btnAbortRetryIgnore_Ignore.Size = New System.Drawing.Size(77, 25)
        Me.btnAbortRetryIgnore_Ignore.TabIndex = 2
        Me.btnAbortRetryIgnore_Ignore.Text = "چشم پوشی"
        Me.btnAbortRetryIgnore_Ignore.UseVisualStyleBackColor = True
        '
        'pnlYesNoCancel
        '
        Me.pnlYesNoCancel.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.pnlYesNoCancel.AutoSize = True
        Me.pnlYesNoCancel.Controls.Add(Me.btnYesNoCancel_Yes)
        Me.pnlYesNoCancel.Controls.Add(Me.btnYesNoCancel_No)
        Me.pnlYesNoCancel.Controls.Add(Me.btnYesNoCancel_Cancel)
        Me.pnlYesNoCancel.Location = New System.Drawing.Point(53, 54)
        Me.pnlYesNoCancel.Name = "pnlYesNoCancel"
        Me.pnlYesNoCancel.Size = New System.Drawing.Size(237, 25)
        Me.pnlYesNoCancel.TabIndex = 5
        Me.pnlYesNoCancel.Visible = False
        '
        'HpnlYesNoCancel
        '
        Me.HpnlYesNoCancel.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.HpnlYesNoCancel.AutoSize = True
        Me.HpnlYesNoCancel.Controls.Add(Me.btnYesNoCancel_YesH)
        Me.HpnlYesNoCancel.Controls.Add(Me.btnYesNoCancel_NoH)
        Me.HpnlYesNoCancel.Controls.Add(Me.btnYesNoCancel_CancelH)
        Me.HpnlYesNoCancel.Controls.Add(Me.btnYesNoCancel_Help)
        Me.HpnlYesNoCancel.Location = New System.Drawing.Point(12, 54)
        Me.HpnlYesNoCancel.Name = "HpnlYesNoCancel"
        Me.HpnlYesNoCancel.Size = New System.Drawing.Size(318, 25)
        Me.HpnlYesNoCancel.TabIndex = 5
        Me.HpnlYesNoCancel.Visible = False
        '
        'btnYesNoCancel_YesH
        '
        Me.btnYesNoCancel_YesH.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnYesNoCancel_YesH.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.btnYesNoCancel_YesH.Location = New System.Drawing.Point(243, 0)
        Me.btnYesNoCancel_YesH.Name = "btnYesNoCancel_YesH"
        Me.btnYesNoCancel_YesH.Size = New System.Drawing.Size(75, 25)
        Me.btnYesNoCancel_YesH.TabIndex = 2
        Me.btnYesNoCancel_YesH.Text = "بله"
        Me.btnYesNoCancel_YesH.UseVisualStyleBackColor = True
        '
        'btnYesNoCancel_NoH
        '
        Me.btnYesNoCancel_NoH.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnYesNoCancel_NoH.AutoSize = True
        Me.btnYesNoCancel_NoH.DialogResult = System.Windows.Forms.DialogResult.No
        Me.btnYesNoCancel_NoH.Location = New System.Drawing.Point(162, 0)
        Me.btnYesNoCancel_NoH.Name = "btnYesNoCancel_NoH"
        Me.btnYesNoCancel_NoH.Size = New System.Drawing.Size(75, 25)
        Me.btnYesNoCancel_NoH.TabIndex = 2
        Me.btnYesNoCancel_NoH.Text = "خیر"
        Me.btnYesNoCancel_NoH.UseVisualStyleBackColor = True
        '
        'btnYesNoCancel_CancelH
        '
        Me.btnYesNoCancel_CancelH.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnYesNoCancel_CancelH.AutoSize = True
        Me.btnYesNoCancel_CancelH.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnYesNoCancel_CancelH.Location = New System.Drawing.Point(81, 0)
        Me.btnYesNoCancel_CancelH.Name = "btnYesNoCancel_CancelH"
        Me.btnYesNoCancel_CancelH.Size = New System.Drawing.Size(75, 25)
        Me.btnYesNoCancel_CancelH.TabIndex = 2
        Me.btnYesNoCancel_CancelH.Text = "لغو"
        Me.btnYesNoCancel_CancelH.UseVisualStyleBackColor = True
        '
        'pnlYesNo
        '
        Me.pnlYesNo.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.pnlYesNo.Controls.Add(Me.btnYesNo_Yes)
        Me.pnlYesNo.Controls.Add(Me.btnYesNo_No)
        Me.pnlYesNo.Location = New System.Drawing.Point(93, 54)
        Me.pnlYesNo.Name = "pnlYesNo"
        Me.pnlYesNo.Size = New System.Drawing.Size(156, 25)
        Me.pnlYesNo.TabIndex = 6
        Me.pnlYesNo.Visible = False
        '
        'HpnlYesNo
        '
        Me.HpnlYesNo.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.HpnlYesNo.Controls.Add(Me.btnYesNo_YesH)
        Me.HpnlYesNo.Controls.Add(Me.btnYesNo_NoH)
        Me.HpnlYesNo.Controls.Add(Me.btnYesNo_Help)
        Me.HpnlYesNo.Location = New System.Drawing.Point(53, 54)
        Me.HpnlYesNo.Name = "HpnlYesNo"
        Me.HpnlYesNo.Size = New System.Drawing.Size(237, 25)
        Me.HpnlYesNo.TabIndex = 6
        Me.HpnlYesNo.Visible = False
        '
        'btnYesNo_YesH
        '
        Me.btnYesNo_YesH.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnYesNo_YesH.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.btnYesNo_YesH.Location = New System.Drawing.Point(162, 0)
        Me.btnYesNo_YesH.Name = "btnYesNo_YesH"
        Me.btnYesNo_YesH.Size = New System.Drawing.Size(75, 25)
        Me.btnYesNo_YesH.TabIndex = 2
        Me.btnYesNo_YesH.Text = "بله"
        Me.btnYesNo_YesH.UseVisualStyleBackColor = True
        '
        'btnYesNo_NoH
        '
        Me.btnYesNo_NoH.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnYesNo_NoH.DialogResult = System.Windows.Forms.DialogResult.No
        Me.btnYesNo_NoH.Location = New System.Drawing.Point(81, 0)
        Me.btnYesNo_NoH.Name = "btnYesNo_NoH"
        Me.btnYesNo_NoH.Size = New System.Drawing.Size(75, 25)
        Me.btnYesNo_NoH.TabIndex = 2
        Me.btnYesNo_NoH.Text = "خیر"
        Me.btnYesNo_NoH.UseVisualStyleBackColor = True
        '
        'btnYesNo_Help
        '
        Me.btnYesNo_Help.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnYesNo_Help.Location = New System.Drawing.Point(0, 0)
        Me.btnYesNo_Help.Name = "btnYesNo_Help"
        Me.btnYesNo_Help.Size = New System.Drawing.Size(75, 25)
        Me.btnYesNo_Help.TabIndex = 3
        Me.btnYesNo_Help.Text = "راهنما"
        Me.btnYesNo_Help.UseVisualStyleBackColor = True
        '
        'pnlRetryCancel
        '
        Me.pnlRetryCancel.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.pnlRetryCancel.Controls.Add(Me.btnRetryCancel_Retry)
        Me.pnlRetryCancel.Controls.Add(Me.btnRetryCancel_Cancel)
        Me.pnlRetryCancel.Location = New System.Drawing.Point(91, 54)
        Me.pnlRetryCancel.Name = "pnlRetryCancel"
        Me.pnlRetryCancel.Size = New System.Drawing.Size(160, 25)
        Me.pnlRetryCancel.TabIndex = 7
        Me.pnlRetryCancel.Visible = False
        '
        'HpnlRetryCancel
        '
        Me.HpnlRetryCancel.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.HpnlRetryCancel.Controls.Add(Me.btnRetryCancel_RetryH)
        Me.HpnlRetryCancel.Controls.Add(Me.btnRetryCancel_CancelH)
        Me.HpnlRetryCancel.Controls.Add(Me.btnRetryCancel_Help)
        Me.HpnlRetryCancel.Location = New System.Drawing.Point(51, 54)
        Me.HpnlRetryCancel.Name = "HpnlRetryCancel"
        Me.HpnlRetryCancel.Size = New System.Drawing.Size(240, 25)
        Me.HpnlRetryCancel.TabIndex = 7
        Me.HpnlRetryCancel.Visible = False
        '
        'btnRetryCancel_RetryH
        '
        Me.btnRetryCancel_RetryH.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRetryCancel_RetryH.AutoSize = True
        Me.btnRetryCancel_RetryH.DialogResult = System.Windows.Forms.DialogResult.Retry
        Me.btnRetryCancel_RetryH.Location = New System.Drawing.Point(161, 0)
        Me.btnRetryCancel_RetryH.Name = "btnRetryCancel_RetryH"
        Me.btnRetryCancel_RetryH.Size = New System.Drawing.Size(79, 25)
        Me.btnRetryCancel_RetryH.TabIndex = 2
        Me.btnRetryCancel_RetryH.Text = "کوشش مجدد"
        Me.btnRetryCancel_RetryH.UseVisualStyleBackColor = True
        '
        'btnRetryCancel_CancelH
        '
        Me.btnRetryCancel_CancelH.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRetryCancel_CancelH.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnRetryCancel_CancelH.Location = New System.Drawing.Point(80, 0)
        Me.btnRetryCancel_CancelH.Name = "btnRetryCancel_CancelH"
        Me.btnRetryCancel_CancelH.Size = New System.Drawing.Size(75, 25)
        Me.btnRetryCancel_CancelH.TabIndex = 2
        Me.btnRetryCancel_CancelH.Text = "لغو"
        Me.btnRetryCancel_CancelH.UseVisualStyleBackColor = True
        '
        'pnlOKCancel
        '
        Me.pnlOKCancel.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.pnlOKCancel.Controls.Add(Me.btnOKCancel_OK)
        Me.pnlOKCancel.Controls.Add(Me.btnOKCancel_Cancel)
        Me.pnlOKCancel.Location = New System.Drawing.Point(93, 54)
        Me.pnlOKCancel.Name = "pnlOKCancel"
        Me.pnlOKCancel.Size = New System.Drawing.Size(156, 25)
        Me.pnlOKCancel.TabIndex = 8
        Me.pnlOKCancel.Visible = False
        '
        'HpnlOKCancel
        '
        Me.HpnlOKCancel.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.HpnlOKCancel.Controls.Add(Me.btnOKCancel_OKH)
        Me.HpnlOKCancel.Controls.Add(Me.btnOKCancel_CancelH)
        Me.HpnlOKCancel.Controls.Add(Me.btnOKCancel_Help)
        Me.HpnlOKCancel.Location = New System.Drawing.Point(53, 54)
        Me.HpnlOKCancel.Name = "HpnlOKCancel"
        Me.HpnlOKCancel.Size = New System.Drawing.Size(237, 25)
        Me.HpnlOKCancel.TabIndex = 8
        Me.HpnlOKCancel.Visible = False
        '
        'btnOKCancel_OKH
        '
        Me.btnOKCancel_OKH.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOKCancel_OKH.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOKCancel_OKH.Location = New System.Drawing.Point(162, 0)
        Me.btnOKCancel_OKH.Name = "btnOKCancel_OKH"
        Me.btnOKCancel_OKH.Size = New System.Drawing.Size(75, 25)
        Me.btnOKCancel_OKH.TabIndex = 2
        Me.btnOKCancel_OKH.Text = "تایید"
        Me.btnOKCancel_OKH.UseVisualStyleBackColor = True
        '
        'btnOKCancel_CancelH
        '
        Me.btnOKCancel_CancelH.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOKCancel_CancelH.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnOKCancel_CancelH.Location = New System.Drawing.Point(81, 0)
        Me.btnOKCancel_CancelH.Name = "btnOKCancel_CancelH"
        Me.btnOKCancel_CancelH.Size = New System.Drawing.Size(75, 25)
        Me.btnOKCancel_CancelH.TabIndex = 2
        Me.btnOKCancel_CancelH.Text = "لغو"
        Me.btnOKCancel_CancelH.UseVisualStyleBackColor = True
        '
        'pnlOK
        '
        Me.pnlOK.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.pnlOK.Controls.Add(Me.btnOK)
        Me.pnlOK.Location = New System.Drawing.Point(134, 54)
        Me.pnlOK.Name = "pnlOK"
        Me.pnlOK.Size = New System.Drawing.Size(74, 25)
        Me.pnlOK.TabIndex = 9
        Me.pnlOK.Visible = False
        '
        'HpnlOK
        '
        Me.HpnlOK.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.HpnlOK.Controls.Add(Me.btnOKH)
        Me.HpnlOK.Controls.Add(Me.btnHelp)
        Me.HpnlOK.Location = New System.Drawing.Point(94, 54)
        Me.HpnlOK.Name = "HpnlOK"
        Me.HpnlOK.Size = New System.Drawing.Size(155, 25)
        Me.HpnlOK.TabIndex = 9
        Me.HpnlOK.Visible = False
        '
        'btnOKH
        '
        Me.btnOKH.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOKH.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOKH.Location = New System.Drawing.Point(80, 0)
        Me.btnOKH.Name = "btnOKH"
        Me.btnOKH.Size = New System.Drawing.Size(75, 25)
        Me.btnOKH.TabIndex = 2
        Me.btnOKH.Text = "تایید"
        Me.btnOKH.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = My.Resources.Resources.Warning
        Me.PictureBox1.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'frmMessageBox
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(343, 91)
        Me.Controls.Add(Me.HpnlOK)
        Me.Controls.Add(Me.pnlOK)
        Me.Controls.Add(Me.HpnlOKCancel)
        Me.Controls.Add(Me.pnlOKCancel)
        Me.Controls.Add(Me.HpnlRetryCancel)
        Me.Controls.Add(Me.pnlRetryCancel)
        Me.Controls.Add(Me.HpnlYesNo)
        Me.Controls.Add(Me.pnlYesNo)
        Me.Controls.Add(Me.HpnlYesNoCancel)
        Me.Controls.Add(Me.pnlYesNoCancel)
        Me.Controls.Add(Me.pnlAbortRetryIgnore)
        Me.Controls.Add(Me.HpnlAbortRetryIgnore)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(95, 122)
        Me.Name = "frmMessageBox"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.ShowInTaskbar = False
        Me.TopMost = True
        Me.HpnlAbortRetryIgnore.ResumeLayout(False)
        Me.HpnlAbortRetryIgnore.PerformLayout()
        Me.pnlAbortRetryIgnore.ResumeLayout(False)
        Me.pnlAbortRetryIgnore.PerformLayout()
        Me.pnlYesNoCancel.ResumeLayout(False)
        Me.pnlYesNoCancel.PerformLayout()
        Me.HpnlYesNoCancel.ResumeLayout(False)
        Me.HpnlYesNoCancel.PerformLayout()
        Me.pnlYesNo.ResumeLayout(False)
        Me.HpnlYesNo.ResumeLayout(False)
        Me.pnlRetryCancel.ResumeLayout(False)
        Me.pnlRetryCancel.PerformLayout()
        Me.HpnlRetryCancel.ResumeLayout(False)
        Me.HpnlRetryCancel.PerformLayout()
        Me.pnlOKCancel.ResumeLayout(False)
        Me.HpnlOKCancel.ResumeLayout(False)
        Me.pnlOK.ResumeLayout(False)
        Me.HpnlOK.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnYesNo_No As System.Windows.Forms.Button
    Friend WithEvents btnYesNo_Yes As System.Windows.Forms.Button
    Friend WithEvents btnOKCancel_Cancel As System.Windows.Forms.Button
    Friend WithEvents btnOKCancel_OK As System.Windows.Forms.Button
    Friend WithEvents btnYesNoCancel_No As System.Windows.Forms.Button
    Friend WithEvents btnYesNoCancel_Yes As System.Windows.Forms.Button
    Friend WithEvents btnYesNoCancel_Cancel As System.Windows.Forms.Button
    Friend WithEvents btnRetryCancel_Cancel As System.Windows.Forms.Button
    Friend WithEvents btnRetryCancel_Retry As System.Windows.Forms.Button
    Friend WithEvents btnAbortRetryIgnore_RetryH As System.Windows.Forms.Button
    Friend WithEvents btnAbortRetryIgnore_IgnoreH As System.Windows.Forms.Button
    Friend WithEvents btnAbortRetryIgnore_AbortH As System.Windows.Forms.Button
    Friend WithEvents btnYesNoCancel_Help As System.Windows.Forms.Button
    Friend WithEvents btnRetryCancel_Help As System.Windows.Forms.Button
    Friend WithEvents btnOKCancel_Help As System.Windows.Forms.Button
    Friend WithEvents btnHelp As System.Windows.Forms.Button
    Friend WithEvents HpnlAbortRetryIgnore As System.Windows.Forms.Panel
    Friend WithEvents btnAbortRetryIgnore_Help As System.Windows.Forms.Button
    Friend WithEvents pnlAbortRetryIgnore As System.Windows.Forms.Panel
    Friend WithEvents btnAbortRetryIgnore_Abort As System.Windows.Forms.Button
    Friend WithEvents btnAbortRetryIgnore_Retry As System.Windows.Forms.Button
    Friend WithEvents btnAbortRetryIgnore_Ignore As System.Windows.Forms.Button
    Friend WithEvents pnlYesNoCancel As System.Windows.Forms.Panel
    Friend WithEvents HpnlYesNoCancel As System.Windows.Forms.Panel
    Friend WithEvents btnYesNoCancel_YesH As System.Windows.Forms.Button
    Friend WithEvents btnYesNoCancel_NoH As System.Windows.Forms.Button
    Friend WithEvents btnYesNoCancel_CancelH As System.Windows.Forms.Button
    Friend WithEvents pnlYesNo As System.Windows.Forms.Panel
    Friend WithEvents HpnlYesNo As System.Windows.Forms.Panel
    Friend WithEvents btnYesNo_YesH As System.Windows.Forms.Button
    Friend WithEvents btnYesNo_NoH As System.Windows.Forms.Button
    Friend WithEvents btnYesNo_Help As System.Windows.Forms.Button
    Friend WithEvents pnlRetryCancel As System.Windows.Forms.Panel
    Friend WithEvents HpnlRetryCancel As System.Windows.Forms.Panel
    Friend WithEvents btnRetryCancel_RetryH As System.Windows.Forms.Button
    Friend WithEvents btnRetryCancel_CancelH As System.Windows.Forms.Button
    Friend WithEvents pnlOKCancel As System.Windows.Forms.Panel
    Friend WithEvents HpnlOKCancel As System.Windows.Forms.Panel
    Friend WithEvents btnOKCancel_OKH As System.Windows.Forms.Button
    Friend WithEvents btnOKCancel_CancelH As System.Windows.Forms.Button
    Friend WithEvents pnlOK As System.Windows.Forms.Panel
    Friend WithEvents HpnlOK As System.Windows.Forms.Panel
    Friend WithEvents btnOKH As System.Windows.Forms.Button
End Class
