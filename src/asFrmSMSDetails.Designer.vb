<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class asFrmSMSDetails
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(asFrmSMSDetails))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblPartyName = New System.Windows.Forms.Label()
        Me.lblPartyCode = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.rbBalanceSMS = New System.Windows.Forms.RadioButton()
        Me.rbSMSAllotmentDetails = New System.Windows.Forms.RadioButton()
        Me.rbSentSMSHistory = New System.Windows.Forms.RadioButton()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.p2 = New System.Windows.Forms.PictureBox()
        Me.p1 = New System.Windows.Forms.PictureBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.cbFilterCriteria = New System.Windows.Forms.CheckBox()
        Me.pnlSMSHistoryDetails = New System.Windows.Forms.Panel()
        Me.p3 = New System.Windows.Forms.PictureBox()
        Me.btnShow = New System.Windows.Forms.Button()
        Me.dtToDate = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.dtFromDate = New System.Windows.Forms.DateTimePicker()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cbOrderBy = New System.Windows.Forms.ComboBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.pnlProblem = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.pnlLoad = New System.Windows.Forms.Panel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.dg = New System.Windows.Forms.DataGridView()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblOtherTitle = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.p2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSMSHistoryDetails.SuspendLayout()
        CType(Me.p3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.pnlProblem.SuspendLayout()
        Me.pnlLoad.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1.Controls.Add(Me.lblPartyName)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.lblPartyCode)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(879, 36)
        Me.Panel1.TabIndex = 0
        '
        'lblPartyName
        '
        Me.lblPartyName.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPartyName.Location = New System.Drawing.Point(487, 9)
        Me.lblPartyName.Name = "lblPartyName"
        Me.lblPartyName.Size = New System.Drawing.Size(389, 18)
        Me.lblPartyName.TabIndex = 11
        Me.lblPartyName.Text = "Label6"
        Me.lblPartyName.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPartyCode
        '
        Me.lblPartyCode.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPartyCode.Location = New System.Drawing.Point(379, 8)
        Me.lblPartyCode.Name = "lblPartyCode"
        Me.lblPartyCode.Size = New System.Drawing.Size(102, 20)
        Me.lblPartyCode.TabIndex = 11
        Me.lblPartyCode.Text = "Label6"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.sms
        Me.PictureBox1.Location = New System.Drawing.Point(4, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(36, 32)
        Me.PictureBox1.TabIndex = 10
        Me.PictureBox1.TabStop = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label5.Location = New System.Drawing.Point(43, 9)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(169, 19)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Mail/SMS Information"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel2.Controls.Add(Me.Button3)
        Me.Panel2.Controls.Add(Me.Button2)
        Me.Panel2.Controls.Add(Me.lblOtherTitle)
        Me.Panel2.Controls.Add(Me.Button1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 503)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(879, 31)
        Me.Panel2.TabIndex = 1
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button3.Image = My.Resources.Resources.pdfexport
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.Location = New System.Drawing.Point(127, 3)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(116, 23)
        Me.Button3.TabIndex = 13
        Me.Button3.Text = "To PDF"
        Me.Button3.UseVisualStyleBackColor = False
        Me.Button3.Visible = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button2.Image = My.Resources.Resources.excel
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(4, 3)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(116, 23)
        Me.Button2.TabIndex = 13
        Me.Button2.Text = "To Excel"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button1.Image = My.Resources.Resources.Reject
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(772, 5)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(104, 23)
        Me.Button1.TabIndex = 13
        Me.Button1.Text = "Reject"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'rbBalanceSMS
        '
        Me.rbBalanceSMS.AutoSize = True
        Me.rbBalanceSMS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rbBalanceSMS.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.rbBalanceSMS.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbBalanceSMS.Location = New System.Drawing.Point(12, 3)
        Me.rbBalanceSMS.Name = "rbBalanceSMS"
        Me.rbBalanceSMS.Size = New System.Drawing.Size(113, 21)
        Me.rbBalanceSMS.TabIndex = 4
        Me.rbBalanceSMS.Text = "Balance SMS"
        Me.rbBalanceSMS.UseVisualStyleBackColor = True
        '
        'rbSMSAllotmentDetails
        '
        Me.rbSMSAllotmentDetails.AutoSize = True
        Me.rbSMSAllotmentDetails.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rbSMSAllotmentDetails.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.rbSMSAllotmentDetails.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbSMSAllotmentDetails.Location = New System.Drawing.Point(12, 30)
        Me.rbSMSAllotmentDetails.Name = "rbSMSAllotmentDetails"
        Me.rbSMSAllotmentDetails.Size = New System.Drawing.Size(169, 21)
        Me.rbSMSAllotmentDetails.TabIndex = 4
        Me.rbSMSAllotmentDetails.Text = "SMS Allotment Details"
        Me.rbSMSAllotmentDetails.UseVisualStyleBackColor = True
        '
        'rbSentSMSHistory
        '
        Me.rbSentSMSHistory.AutoSize = True
        Me.rbSentSMSHistory.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rbSentSMSHistory.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.rbSentSMSHistory.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbSentSMSHistory.Location = New System.Drawing.Point(12, 57)
        Me.rbSentSMSHistory.Name = "rbSentSMSHistory"
        Me.rbSentSMSHistory.Size = New System.Drawing.Size(139, 21)
        Me.rbSentSMSHistory.TabIndex = 4
        Me.rbSentSMSHistory.Text = "Sent SMS History"
        Me.rbSentSMSHistory.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.p2)
        Me.Panel3.Controls.Add(Me.p1)
        Me.Panel3.Controls.Add(Me.Panel5)
        Me.Panel3.Controls.Add(Me.cbFilterCriteria)
        Me.Panel3.Controls.Add(Me.pnlSMSHistoryDetails)
        Me.Panel3.Controls.Add(Me.rbBalanceSMS)
        Me.Panel3.Controls.Add(Me.rbSentSMSHistory)
        Me.Panel3.Controls.Add(Me.rbSMSAllotmentDetails)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel3.Location = New System.Drawing.Point(0, 36)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(207, 467)
        Me.Panel3.TabIndex = 3
        '
        'p2
        '
        Me.p2.BackgroundImage = My.Resources.Resources.loading
        Me.p2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p2.Location = New System.Drawing.Point(180, 32)
        Me.p2.Name = "p2"
        Me.p2.Size = New System.Drawing.Size(19, 17)
        Me.p2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.p2.TabIndex = 12
        Me.p2.TabStop = False
        Me.p2.Visible = False
        '
        'p1
        '
        Me.p1.BackgroundImage = My.Resources.Resources.spinner
        Me.p1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p1.Location = New System.Drawing.Point(126, 5)
        Me.p1.Name = "p1"
        Me.p1.Size = New System.Drawing.Size(19, 17)
        Me.p1.TabIndex = 12
        Me.p1.TabStop = False
        Me.p1.Visible = False
        '
        'Panel5
        '
        Me.Panel5.BackgroundImage = My.Resources.Resources.smsBackupImage
        Me.Panel5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel5.Location = New System.Drawing.Point(0, 277)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(205, 188)
        Me.Panel5.TabIndex = 11
        '
        'cbFilterCriteria
        '
        Me.cbFilterCriteria.AutoSize = True
        Me.cbFilterCriteria.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cbFilterCriteria.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbFilterCriteria.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbFilterCriteria.Location = New System.Drawing.Point(32, 84)
        Me.cbFilterCriteria.Name = "cbFilterCriteria"
        Me.cbFilterCriteria.Size = New System.Drawing.Size(119, 19)
        Me.cbFilterCriteria.TabIndex = 10
        Me.cbFilterCriteria.Text = "Set Filter Creteria"
        Me.cbFilterCriteria.UseVisualStyleBackColor = True
        Me.cbFilterCriteria.Visible = False
        '
        'pnlSMSHistoryDetails
        '
        Me.pnlSMSHistoryDetails.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pnlSMSHistoryDetails.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlSMSHistoryDetails.Controls.Add(Me.p3)
        Me.pnlSMSHistoryDetails.Controls.Add(Me.btnShow)
        Me.pnlSMSHistoryDetails.Controls.Add(Me.dtToDate)
        Me.pnlSMSHistoryDetails.Controls.Add(Me.Label3)
        Me.pnlSMSHistoryDetails.Controls.Add(Me.dtFromDate)
        Me.pnlSMSHistoryDetails.Controls.Add(Me.Label4)
        Me.pnlSMSHistoryDetails.Controls.Add(Me.Label2)
        Me.pnlSMSHistoryDetails.Controls.Add(Me.Label1)
        Me.pnlSMSHistoryDetails.Controls.Add(Me.cbOrderBy)
        Me.pnlSMSHistoryDetails.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlSMSHistoryDetails.Location = New System.Drawing.Point(-3, 84)
        Me.pnlSMSHistoryDetails.Name = "pnlSMSHistoryDetails"
        Me.pnlSMSHistoryDetails.Size = New System.Drawing.Size(215, 134)
        Me.pnlSMSHistoryDetails.TabIndex = 9
        Me.pnlSMSHistoryDetails.Visible = False
        '
        'p3
        '
        Me.p3.BackgroundImage = My.Resources.Resources.loading
        Me.p3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p3.Location = New System.Drawing.Point(87, 106)
        Me.p3.Name = "p3"
        Me.p3.Size = New System.Drawing.Size(19, 17)
        Me.p3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.p3.TabIndex = 12
        Me.p3.TabStop = False
        Me.p3.Visible = False
        '
        'btnShow
        '
        Me.btnShow.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnShow.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnShow.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnShow.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.btnShow.Image = My.Resources.Resources.search_button
        Me.btnShow.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnShow.Location = New System.Drawing.Point(112, 104)
        Me.btnShow.Name = "btnShow"
        Me.btnShow.Size = New System.Drawing.Size(92, 23)
        Me.btnShow.TabIndex = 12
        Me.btnShow.Text = "Show"
        Me.btnShow.UseVisualStyleBackColor = True
        '
        'dtToDate
        '
        Me.dtToDate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.dtToDate.CustomFormat = "dd/MM/yyyy"
        Me.dtToDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtToDate.Location = New System.Drawing.Point(112, 68)
        Me.dtToDate.Name = "dtToDate"
        Me.dtToDate.Size = New System.Drawing.Size(95, 20)
        Me.dtToDate.TabIndex = 11
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(4, 68)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(44, 14)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "To Date"
        '
        'dtFromDate
        '
        Me.dtFromDate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.dtFromDate.CustomFormat = "dd/MM/yyyy"
        Me.dtFromDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtFromDate.Location = New System.Drawing.Point(112, 44)
        Me.dtFromDate.Name = "dtFromDate"
        Me.dtFromDate.Size = New System.Drawing.Size(95, 20)
        Me.dtFromDate.TabIndex = 11
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(4, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(51, 14)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Order By"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(4, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 14)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "From Date"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label1.Location = New System.Drawing.Point(4, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(86, 14)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Filter Creteria:"
        '
        'cbOrderBy
        '
        Me.cbOrderBy.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cbOrderBy.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbOrderBy.FormattingEnabled = True
        Me.cbOrderBy.Items.AddRange(New Object() {"", "Date Wise Descending", "Date Wise Ascending", "Received Mobile No Wise", "Operator Name Wise", "Computer Name Wise"})
        Me.cbOrderBy.Location = New System.Drawing.Point(60, 20)
        Me.cbOrderBy.Name = "cbOrderBy"
        Me.cbOrderBy.Size = New System.Drawing.Size(148, 22)
        Me.cbOrderBy.TabIndex = 8
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.pnlProblem)
        Me.Panel4.Controls.Add(Me.pnlLoad)
        Me.Panel4.Controls.Add(Me.dg)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(207, 36)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(672, 467)
        Me.Panel4.TabIndex = 4
        '
        'pnlProblem
        '
        Me.pnlProblem.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pnlProblem.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlProblem.Controls.Add(Me.Label7)
        Me.pnlProblem.Location = New System.Drawing.Point(69, 202)
        Me.pnlProblem.Name = "pnlProblem"
        Me.pnlProblem.Size = New System.Drawing.Size(541, 50)
        Me.pnlProblem.TabIndex = 5
        Me.pnlProblem.Visible = False
        '
        'Label7
        '
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(0, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(539, 48)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "Problem"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlLoad
        '
        Me.pnlLoad.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pnlLoad.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlLoad.Controls.Add(Me.PictureBox2)
        Me.pnlLoad.Controls.Add(Me.Label6)
        Me.pnlLoad.Location = New System.Drawing.Point(294, 214)
        Me.pnlLoad.Name = "pnlLoad"
        Me.pnlLoad.Size = New System.Drawing.Size(108, 29)
        Me.pnlLoad.TabIndex = 4
        Me.pnlLoad.Visible = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Image = My.Resources.Resources.spinner
        Me.PictureBox2.Location = New System.Drawing.Point(3, 6)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(19, 17)
        Me.PictureBox2.TabIndex = 13
        Me.PictureBox2.TabStop = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label6.Location = New System.Drawing.Point(28, 7)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(63, 14)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Loading...."
        '
        'dg
        '
        Me.dg.AllowUserToAddRows = False
        Me.dg.AllowUserToDeleteRows = False
        Me.dg.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.ColumnHeader
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dg.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dg.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dg.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dg.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dg.Location = New System.Drawing.Point(0, 0)
        Me.dg.Name = "dg"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dg.RowHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dg.Size = New System.Drawing.Size(672, 467)
        Me.dg.TabIndex = 3
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(311, 7)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(65, 18)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "Reg No:"
        '
        'lblOtherTitle
        '
        Me.lblOtherTitle.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOtherTitle.Location = New System.Drawing.Point(143, 6)
        Me.lblOtherTitle.Name = "lblOtherTitle"
        Me.lblOtherTitle.Size = New System.Drawing.Size(598, 20)
        Me.lblOtherTitle.TabIndex = 11
        Me.lblOtherTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'asFrmSMSDetails
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(879, 534)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "asFrmSMSDetails"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SMS/Mail Information"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.p2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSMSHistoryDetails.ResumeLayout(False)
        Me.pnlSMSHistoryDetails.PerformLayout()
        CType(Me.p3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.pnlProblem.ResumeLayout(False)
        Me.pnlLoad.ResumeLayout(False)
        Me.pnlLoad.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents rbBalanceSMS As System.Windows.Forms.RadioButton
    Friend WithEvents rbSentSMSHistory As System.Windows.Forms.RadioButton
    Friend WithEvents rbSMSAllotmentDetails As System.Windows.Forms.RadioButton
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents dg As System.Windows.Forms.DataGridView
    Friend WithEvents pnlSMSHistoryDetails As System.Windows.Forms.Panel
    Friend WithEvents dtFromDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cbOrderBy As System.Windows.Forms.ComboBox
    Friend WithEvents dtToDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cbFilterCriteria As System.Windows.Forms.CheckBox
    Friend WithEvents btnShow As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents lblPartyCode As System.Windows.Forms.Label
    Friend WithEvents p2 As System.Windows.Forms.PictureBox
    Friend WithEvents p1 As System.Windows.Forms.PictureBox
    Friend WithEvents p3 As System.Windows.Forms.PictureBox
    Friend WithEvents lblPartyName As System.Windows.Forms.Label
    Friend WithEvents pnlLoad As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents pnlProblem As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblOtherTitle As System.Windows.Forms.Label

End Class
