<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class asFrmSMS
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
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(asFrmSMS))
        Me.sysMonTray = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.dg = New System.Windows.Forms.DataGridView()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmShowBalance = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SMSSentHistoryLocalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MailSentHistoryLocalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TransactionSMSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TransactionSMSSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.lblMsg = New System.Windows.Forms.Label()
        Me.lblMailStatus = New System.Windows.Forms.Label()
        Me.lblSMS = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblMobileNo = New System.Windows.Forms.Label()
        Me.pnlMsg = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.BW = New System.ComponentModel.BackgroundWorker()
        Me.lblLink = New System.Windows.Forms.Label()
        Me.bwFillGrid = New System.ComponentModel.BackgroundWorker()
        Me.lblMSGText = New System.Windows.Forms.Label()
        Me.lblConnectionString = New System.Windows.Forms.Label()
        Me.lblClientURL = New System.Windows.Forms.Label()
        Me.lblPartyCode = New System.Windows.Forms.Label()
        Me.lblCounter = New System.Windows.Forms.Label()
        Me.bw1 = New System.ComponentModel.BackgroundWorker()
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.lblOperatorName = New System.Windows.Forms.Label()
        Me.lblFromMail = New System.Windows.Forms.Label()
        Me.lblMailPassword = New System.Windows.Forms.Label()
        Me.lblSMTPServer = New System.Windows.Forms.Label()
        Me.lblSMTPPortNo = New System.Windows.Forms.Label()
        Me.lblSSL = New System.Windows.Forms.Label()
        Me.lblUseAttachment = New System.Windows.Forms.Label()
        Me.lblSendFooter = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.cbFullSMs = New System.Windows.Forms.CheckBox()
        Me.cbFullMail = New System.Windows.Forms.CheckBox()
        Me.lblPartyName = New System.Windows.Forms.Label()
        Me.lblVerifyGUID = New System.Windows.Forms.Label()
        CType(Me.dg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.pnlMsg.SuspendLayout()
        Me.SuspendLayout()
        '
        'sysMonTray
        '
        Me.sysMonTray.BalloonTipText = "PMS (SMS Controller)"
        Me.sysMonTray.Visible = True
        '
        'dg
        '
        Me.dg.AllowUserToAddRows = False
        Me.dg.AllowUserToDeleteRows = False
        Me.dg.AllowUserToResizeColumns = False
        Me.dg.AllowUserToResizeRows = False
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.Cyan
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dg.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.dg.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dg.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column3, Me.Column4, Me.Column2, Me.Column1, Me.Column5})
        Me.dg.ContextMenuStrip = Me.ContextMenuStrip1
        Me.dg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.dg.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dg.Location = New System.Drawing.Point(0, 140)
        Me.dg.Name = "dg"
        Me.dg.RowHeadersVisible = False
        Me.dg.RowTemplate.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.dg.RowTemplate.DefaultCellStyle.SelectionForeColor = System.Drawing.Color.Blue
        Me.dg.RowTemplate.Height = 18
        Me.dg.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dg.Size = New System.Drawing.Size(288, 120)
        Me.dg.TabIndex = 3
        '
        'Column3
        '
        Me.Column3.HeaderText = "sno"
        Me.Column3.Name = "Column3"
        Me.Column3.Visible = False
        '
        'Column4
        '
        Me.Column4.HeaderText = ""
        Me.Column4.Name = "Column4"
        Me.Column4.Width = 20
        '
        'Column2
        '
        Me.Column2.HeaderText = "Mobile"
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 75
        '
        'Column1
        '
        Me.Column1.HeaderText = "Message"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 200
        '
        'Column5
        '
        Me.Column5.HeaderText = "url"
        Me.Column5.Name = "Column5"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ContextMenuStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ContextMenuStrip1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmShowBalance, Me.ToolStripMenuItem1, Me.ToolStripMenuItem4, Me.ToolStripSeparator2, Me.ToolStripMenuItem5, Me.ToolStripMenuItem2, Me.ToolStripMenuItem3, Me.ToolStripSeparator1, Me.CloseToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(229, 154)
        '
        'tsmShowBalance
        '
        Me.tsmShowBalance.Image = My.Resources.Resources.Mobile
        Me.tsmShowBalance.Name = "tsmShowBalance"
        Me.tsmShowBalance.Size = New System.Drawing.Size(228, 22)
        Me.tsmShowBalance.Text = "SMS Details (ORG)"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(225, 6)
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ToolStripMenuItem4.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SMSSentHistoryLocalToolStripMenuItem, Me.MailSentHistoryLocalToolStripMenuItem})
        Me.ToolStripMenuItem4.Image = My.Resources.Resources.img2
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(228, 22)
        Me.ToolStripMenuItem4.Text = "History"
        '
        'SMSSentHistoryLocalToolStripMenuItem
        '
        Me.SMSSentHistoryLocalToolStripMenuItem.Image = My.Resources.Resources.Mobile
        Me.SMSSentHistoryLocalToolStripMenuItem.Name = "SMSSentHistoryLocalToolStripMenuItem"
        Me.SMSSentHistoryLocalToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.SMSSentHistoryLocalToolStripMenuItem.Text = "SMS Sent History (Local)"
        '
        'MailSentHistoryLocalToolStripMenuItem
        '
        Me.MailSentHistoryLocalToolStripMenuItem.Image = My.Resources.Resources.email_attachment
        Me.MailSentHistoryLocalToolStripMenuItem.Name = "MailSentHistoryLocalToolStripMenuItem"
        Me.MailSentHistoryLocalToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.MailSentHistoryLocalToolStripMenuItem.Text = "Mail Sent History (Local)"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(225, 6)
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TransactionSMSToolStripMenuItem, Me.TransactionSMSSettingsToolStripMenuItem})
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(228, 22)
        Me.ToolStripMenuItem5.Text = "Other Informations"
        Me.ToolStripMenuItem5.Visible = False
        '
        'TransactionSMSToolStripMenuItem
        '
        Me.TransactionSMSToolStripMenuItem.Name = "TransactionSMSToolStripMenuItem"
        Me.TransactionSMSToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.TransactionSMSToolStripMenuItem.Text = "Transaction SMS To Admin"
        '
        'TransactionSMSSettingsToolStripMenuItem
        '
        Me.TransactionSMSSettingsToolStripMenuItem.Name = "TransactionSMSSettingsToolStripMenuItem"
        Me.TransactionSMSSettingsToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.TransactionSMSSettingsToolStripMenuItem.Text = "Transaction SMS Settings"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Checked = True
        Me.ToolStripMenuItem2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(228, 22)
        Me.ToolStripMenuItem2.Text = "Show Full SMS Sent Notification"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Checked = True
        Me.ToolStripMenuItem3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(228, 22)
        Me.ToolStripMenuItem3.Text = "Show Full Mail Sent Notification"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(225, 6)
        '
        'CloseToolStripMenuItem
        '
        Me.CloseToolStripMenuItem.Image = My.Resources.Resources.close_16
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        Me.CloseToolStripMenuItem.Size = New System.Drawing.Size(228, 22)
        Me.CloseToolStripMenuItem.Text = "Close"
        '
        'Timer1
        '
        Me.Timer1.Interval = 10000
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.ReshowDelay = 100
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label4.Font = New System.Drawing.Font("Wingdings", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(229, -4)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(28, 26)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "û"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label4, "Click to close.")
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Wingdings 2", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label6.Location = New System.Drawing.Point(410, -2)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(22, 20)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "O"
        Me.ToolTip1.SetToolTip(Me.Label6, "Click here to close.")
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.Panel1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(80, 20)
        Me.Panel1.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.Panel1, "Rigth click to show more options.")
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label5.Location = New System.Drawing.Point(0, 2)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(122, 16)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "PMS SMS Service"
        '
        'Timer2
        '
        Me.Timer2.Interval = 15000
        '
        'lblMsg
        '
        Me.lblMsg.AutoSize = True
        Me.lblMsg.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsg.Location = New System.Drawing.Point(4, 125)
        Me.lblMsg.Name = "lblMsg"
        Me.lblMsg.Size = New System.Drawing.Size(0, 12)
        Me.lblMsg.TabIndex = 4
        '
        'lblMailStatus
        '
        Me.lblMailStatus.AutoSize = True
        Me.lblMailStatus.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMailStatus.ForeColor = System.Drawing.Color.Blue
        Me.lblMailStatus.Location = New System.Drawing.Point(133, 124)
        Me.lblMailStatus.Name = "lblMailStatus"
        Me.lblMailStatus.Size = New System.Drawing.Size(0, 12)
        Me.lblMailStatus.TabIndex = 6
        '
        'lblSMS
        '
        Me.lblSMS.BackColor = System.Drawing.Color.Transparent
        Me.lblSMS.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSMS.Location = New System.Drawing.Point(4, 30)
        Me.lblSMS.Name = "lblSMS"
        Me.lblSMS.Size = New System.Drawing.Size(240, 62)
        Me.lblSMS.TabIndex = 3
        Me.lblSMS.Text = "Label5"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label1.Location = New System.Drawing.Point(4, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 14)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "SMS Details..."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(4, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 14)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Mobile No:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(4, 28)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(34, 14)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Msg:"
        '
        'lblMobileNo
        '
        Me.lblMobileNo.AutoSize = True
        Me.lblMobileNo.BackColor = System.Drawing.Color.White
        Me.lblMobileNo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMobileNo.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.lblMobileNo.Location = New System.Drawing.Point(68, 15)
        Me.lblMobileNo.Name = "lblMobileNo"
        Me.lblMobileNo.Size = New System.Drawing.Size(0, 14)
        Me.lblMobileNo.TabIndex = 0
        '
        'pnlMsg
        '
        Me.pnlMsg.BackColor = System.Drawing.Color.White
        Me.pnlMsg.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlMsg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMsg.Controls.Add(Me.Label4)
        Me.pnlMsg.Controls.Add(Me.Label7)
        Me.pnlMsg.Controls.Add(Me.lblMobileNo)
        Me.pnlMsg.Controls.Add(Me.Label3)
        Me.pnlMsg.Controls.Add(Me.Label2)
        Me.pnlMsg.Controls.Add(Me.Label1)
        Me.pnlMsg.Controls.Add(Me.lblSMS)
        Me.pnlMsg.Location = New System.Drawing.Point(6, 146)
        Me.pnlMsg.Name = "pnlMsg"
        Me.pnlMsg.Size = New System.Drawing.Size(252, 98)
        Me.pnlMsg.TabIndex = 5
        Me.pnlMsg.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(231, -9)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(39, 13)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "Label7"
        '
        'BW
        '
        Me.BW.WorkerReportsProgress = True
        Me.BW.WorkerSupportsCancellation = True
        '
        'lblLink
        '
        Me.lblLink.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLink.Location = New System.Drawing.Point(3, 146)
        Me.lblLink.Name = "lblLink"
        Me.lblLink.Size = New System.Drawing.Size(296, 147)
        Me.lblLink.TabIndex = 7
        Me.lblLink.Text = "Label5"
        '
        'lblMSGText
        '
        Me.lblMSGText.BackColor = System.Drawing.Color.Transparent
        Me.lblMSGText.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMSGText.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMSGText.Location = New System.Drawing.Point(0, 20)
        Me.lblMSGText.Name = "lblMSGText"
        Me.lblMSGText.Size = New System.Drawing.Size(80, 0)
        Me.lblMSGText.TabIndex = 9
        Me.lblMSGText.Text = "."
        Me.lblMSGText.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblConnectionString
        '
        Me.lblConnectionString.AutoSize = True
        Me.lblConnectionString.Location = New System.Drawing.Point(11, 23)
        Me.lblConnectionString.Name = "lblConnectionString"
        Me.lblConnectionString.Size = New System.Drawing.Size(0, 13)
        Me.lblConnectionString.TabIndex = 10
        '
        'lblClientURL
        '
        Me.lblClientURL.AutoSize = True
        Me.lblClientURL.Location = New System.Drawing.Point(11, 84)
        Me.lblClientURL.Name = "lblClientURL"
        Me.lblClientURL.Size = New System.Drawing.Size(39, 13)
        Me.lblClientURL.TabIndex = 10
        Me.lblClientURL.Text = "Label7"
        '
        'lblPartyCode
        '
        Me.lblPartyCode.AutoSize = True
        Me.lblPartyCode.Location = New System.Drawing.Point(11, 97)
        Me.lblPartyCode.Name = "lblPartyCode"
        Me.lblPartyCode.Size = New System.Drawing.Size(39, 13)
        Me.lblPartyCode.TabIndex = 10
        Me.lblPartyCode.Text = "Label7"
        '
        'lblCounter
        '
        Me.lblCounter.AutoSize = True
        Me.lblCounter.Location = New System.Drawing.Point(12, 110)
        Me.lblCounter.Name = "lblCounter"
        Me.lblCounter.Size = New System.Drawing.Size(39, 13)
        Me.lblCounter.TabIndex = 11
        Me.lblCounter.Text = "Label7"
        '
        'bw1
        '
        Me.bw1.WorkerReportsProgress = True
        Me.bw1.WorkerSupportsCancellation = True
        '
        'Timer3
        '
        Me.Timer3.Interval = 600000
        '
        'lblOperatorName
        '
        Me.lblOperatorName.AutoSize = True
        Me.lblOperatorName.Location = New System.Drawing.Point(94, 138)
        Me.lblOperatorName.Name = "lblOperatorName"
        Me.lblOperatorName.Size = New System.Drawing.Size(86, 13)
        Me.lblOperatorName.TabIndex = 12
        Me.lblOperatorName.Text = "lblOperatorName"
        '
        'lblFromMail
        '
        Me.lblFromMail.AutoSize = True
        Me.lblFromMail.Location = New System.Drawing.Point(194, 60)
        Me.lblFromMail.Name = "lblFromMail"
        Me.lblFromMail.Size = New System.Drawing.Size(59, 13)
        Me.lblFromMail.TabIndex = 13
        Me.lblFromMail.Text = "lblFromMail"
        '
        'lblMailPassword
        '
        Me.lblMailPassword.AutoSize = True
        Me.lblMailPassword.Location = New System.Drawing.Point(194, 75)
        Me.lblMailPassword.Name = "lblMailPassword"
        Me.lblMailPassword.Size = New System.Drawing.Size(82, 13)
        Me.lblMailPassword.TabIndex = 13
        Me.lblMailPassword.Text = "lblMailPassword"
        '
        'lblSMTPServer
        '
        Me.lblSMTPServer.AutoSize = True
        Me.lblSMTPServer.Location = New System.Drawing.Point(194, 89)
        Me.lblSMTPServer.Name = "lblSMTPServer"
        Me.lblSMTPServer.Size = New System.Drawing.Size(78, 13)
        Me.lblSMTPServer.TabIndex = 13
        Me.lblSMTPServer.Text = "lblSMTPServer"
        '
        'lblSMTPPortNo
        '
        Me.lblSMTPPortNo.AutoSize = True
        Me.lblSMTPPortNo.Location = New System.Drawing.Point(194, 106)
        Me.lblSMTPPortNo.Name = "lblSMTPPortNo"
        Me.lblSMTPPortNo.Size = New System.Drawing.Size(80, 13)
        Me.lblSMTPPortNo.TabIndex = 13
        Me.lblSMTPPortNo.Text = "lblSMTPPortNo"
        '
        'lblSSL
        '
        Me.lblSSL.AutoSize = True
        Me.lblSSL.Location = New System.Drawing.Point(194, 119)
        Me.lblSSL.Name = "lblSSL"
        Me.lblSSL.Size = New System.Drawing.Size(37, 13)
        Me.lblSSL.TabIndex = 13
        Me.lblSSL.Text = "lblSSL"
        '
        'lblUseAttachment
        '
        Me.lblUseAttachment.AutoSize = True
        Me.lblUseAttachment.Location = New System.Drawing.Point(194, 133)
        Me.lblUseAttachment.Name = "lblUseAttachment"
        Me.lblUseAttachment.Size = New System.Drawing.Size(90, 13)
        Me.lblUseAttachment.TabIndex = 13
        Me.lblUseAttachment.Text = "lblUseAttachment"
        '
        'lblSendFooter
        '
        Me.lblSendFooter.AutoSize = True
        Me.lblSendFooter.Location = New System.Drawing.Point(194, 147)
        Me.lblSendFooter.Name = "lblSendFooter"
        Me.lblSendFooter.Size = New System.Drawing.Size(72, 13)
        Me.lblSendFooter.TabIndex = 13
        Me.lblSendFooter.Text = "lblSendFooter"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(194, 38)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(174, 16)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "Mail Sending Parameter"
        '
        'cbFullSMs
        '
        Me.cbFullSMs.AutoSize = True
        Me.cbFullSMs.Location = New System.Drawing.Point(27, 223)
        Me.cbFullSMs.Name = "cbFullSMs"
        Me.cbFullSMs.Size = New System.Drawing.Size(75, 17)
        Me.cbFullSMs.TabIndex = 14
        Me.cbFullSMs.Text = "cbFullSMs"
        Me.cbFullSMs.UseVisualStyleBackColor = True
        '
        'cbFullMail
        '
        Me.cbFullMail.AutoSize = True
        Me.cbFullMail.Location = New System.Drawing.Point(27, 242)
        Me.cbFullMail.Name = "cbFullMail"
        Me.cbFullMail.Size = New System.Drawing.Size(73, 17)
        Me.cbFullMail.TabIndex = 15
        Me.cbFullMail.Text = "cbFullMail"
        Me.cbFullMail.UseVisualStyleBackColor = True
        '
        'lblPartyName
        '
        Me.lblPartyName.AutoSize = True
        Me.lblPartyName.Location = New System.Drawing.Point(165, 263)
        Me.lblPartyName.Name = "lblPartyName"
        Me.lblPartyName.Size = New System.Drawing.Size(69, 13)
        Me.lblPartyName.TabIndex = 12
        Me.lblPartyName.Text = "lblPartyName"
        '
        'lblVerifyGUID
        '
        Me.lblVerifyGUID.AutoSize = True
        Me.lblVerifyGUID.Location = New System.Drawing.Point(12, 41)
        Me.lblVerifyGUID.Name = "lblVerifyGUID"
        Me.lblVerifyGUID.Size = New System.Drawing.Size(70, 13)
        Me.lblVerifyGUID.TabIndex = 16
        Me.lblVerifyGUID.Text = "lblVerifyGUID"
        '
        'asFrmSMS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Lime
        Me.ClientSize = New System.Drawing.Size(80, 0)
        Me.Controls.Add(Me.lblVerifyGUID)
        Me.Controls.Add(Me.cbFullSMs)
        Me.Controls.Add(Me.cbFullMail)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.lblSendFooter)
        Me.Controls.Add(Me.lblUseAttachment)
        Me.Controls.Add(Me.lblSSL)
        Me.Controls.Add(Me.lblSMTPPortNo)
        Me.Controls.Add(Me.lblSMTPServer)
        Me.Controls.Add(Me.lblMailPassword)
        Me.Controls.Add(Me.lblOperatorName)
        Me.Controls.Add(Me.lblPartyName)
        Me.Controls.Add(Me.lblFromMail)
        Me.Controls.Add(Me.lblCounter)
        Me.Controls.Add(Me.lblClientURL)
        Me.Controls.Add(Me.lblPartyCode)
        Me.Controls.Add(Me.lblMSGText)
        Me.Controls.Add(Me.lblConnectionString)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.lblLink)
        Me.Controls.Add(Me.lblMailStatus)
        Me.Controls.Add(Me.lblMsg)
        Me.Controls.Add(Me.pnlMsg)
        Me.Controls.Add(Me.dg)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "asFrmSMS"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "PMS SMS Utility"
        Me.TransparencyKey = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(121, Byte), Integer))
        CType(Me.dg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.pnlMsg.ResumeLayout(False)
        Me.pnlMsg.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents sysMonTray As System.Windows.Forms.NotifyIcon
    Friend WithEvents dg As System.Windows.Forms.DataGridView
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents lblMsg As System.Windows.Forms.Label
    Friend WithEvents lblMailStatus As System.Windows.Forms.Label
    Friend WithEvents lblSMS As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblMobileNo As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents pnlMsg As System.Windows.Forms.Panel
    Friend WithEvents BW As System.ComponentModel.BackgroundWorker
    Friend WithEvents lblLink As System.Windows.Forms.Label
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents bwFillGrid As System.ComponentModel.BackgroundWorker
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblMSGText As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblConnectionString As System.Windows.Forms.Label
    Friend WithEvents lblClientURL As System.Windows.Forms.Label
    Friend WithEvents lblPartyCode As System.Windows.Forms.Label
    Friend WithEvents lblCounter As System.Windows.Forms.Label
    Friend WithEvents bw1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents tsmShowBalance As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblOperatorName As System.Windows.Forms.Label
    Friend WithEvents lblFromMail As System.Windows.Forms.Label
    Friend WithEvents lblMailPassword As System.Windows.Forms.Label
    Friend WithEvents lblSMTPServer As System.Windows.Forms.Label
    Friend WithEvents lblSMTPPortNo As System.Windows.Forms.Label
    Friend WithEvents lblSSL As System.Windows.Forms.Label
    Friend WithEvents lblUseAttachment As System.Windows.Forms.Label
    Friend WithEvents lblSendFooter As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SMSSentHistoryLocalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MailSentHistoryLocalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cbFullSMs As System.Windows.Forms.CheckBox
    Friend WithEvents cbFullMail As System.Windows.Forms.CheckBox
    Friend WithEvents lblPartyName As System.Windows.Forms.Label
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TransactionSMSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TransactionSMSSettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblVerifyGUID As System.Windows.Forms.Label

End Class
