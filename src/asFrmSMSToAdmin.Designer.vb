<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class asFrmSMSToAdmin
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(asFrmSMSToAdmin))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.cms = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.FirmInformationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SCOMPToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LCOMPToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PH1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PH2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PH3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EMLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CSTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BSTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FNYRToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.PARTYDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PARTYAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NOOFINVOCEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.INVDATEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TOTAMOUNTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GROSSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TAXToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DISToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ITMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PAIDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BALToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.QTYToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FREEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.REPLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker
        Me.Label6 = New System.Windows.Forms.Label
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.Button3 = New System.Windows.Forms.Button
        Me.pnlNewTemp = New System.Windows.Forms.Panel
        Me.txtAdminTemplateSetting = New System.Windows.Forms.TextBox
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Label7 = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cms.SuspendLayout()
        Me.pnlNewTemp.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(556, 39)
        Me.Panel1.TabIndex = 1
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.pmsUtility4.My.Resources.Resources.sms
        Me.PictureBox1.Location = New System.Drawing.Point(4, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(36, 34)
        Me.PictureBox1.TabIndex = 10
        Me.PictureBox1.TabStop = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label5.Location = New System.Drawing.Point(43, 10)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(161, 19)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "MAIL/SMS to  Admin"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(13, 74)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(78, 16)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Inovice Type"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox1
        '
        Me.ComboBox1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"All", "SALE", "TRANSFEROUT", "PURCHASE", "TRANSFERIN", "MONEYRECEIPT", "CREDIT", "DEBIT", "REPLACEIN", "REPLACEOUT", "JOURNAL", "VOUCHER"})
        Me.ComboBox1.Location = New System.Drawing.Point(144, 71)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(238, 24)
        Me.ComboBox1.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(13, 133)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(54, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "SMS To"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox2
        '
        Me.ComboBox2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"", "PHONE-1", "PHONE-2", "PHONE-3"})
        Me.ComboBox2.Location = New System.Drawing.Point(144, 132)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(238, 24)
        Me.ComboBox2.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(13, 189)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(65, 16)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "SMS Text"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(144, 189)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(400, 77)
        Me.TextBox1.TabIndex = 4
        '
        'cms
        '
        Me.cms.DropShadowEnabled = False
        Me.cms.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FirmInformationToolStripMenuItem, Me.ToolStripMenuItem2, Me.NOOFINVOCEToolStripMenuItem, Me.INVDATEToolStripMenuItem, Me.TOTAMOUNTToolStripMenuItem, Me.GROSSToolStripMenuItem, Me.TAXToolStripMenuItem, Me.DISToolStripMenuItem, Me.ITMToolStripMenuItem, Me.PAIDToolStripMenuItem, Me.BALToolStripMenuItem, Me.QTYToolStripMenuItem, Me.FREEToolStripMenuItem, Me.REPLToolStripMenuItem})
        Me.cms.Name = "cms"
        Me.cms.ShowImageMargin = False
        Me.cms.Size = New System.Drawing.Size(143, 312)
        '
        'FirmInformationToolStripMenuItem
        '
        Me.FirmInformationToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SCOMPToolStripMenuItem, Me.LCOMPToolStripMenuItem, Me.PH1ToolStripMenuItem, Me.PH2ToolStripMenuItem, Me.PH3ToolStripMenuItem, Me.EMLToolStripMenuItem, Me.DLToolStripMenuItem, Me.CSTToolStripMenuItem, Me.BSTToolStripMenuItem, Me.FNYRToolStripMenuItem})
        Me.FirmInformationToolStripMenuItem.Name = "FirmInformationToolStripMenuItem"
        Me.FirmInformationToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.FirmInformationToolStripMenuItem.Text = "Firm Information"
        '
        'SCOMPToolStripMenuItem
        '
        Me.SCOMPToolStripMenuItem.Name = "SCOMPToolStripMenuItem"
        Me.SCOMPToolStripMenuItem.Size = New System.Drawing.Size(115, 22)
        Me.SCOMPToolStripMenuItem.Text = "SCOMP"
        Me.SCOMPToolStripMenuItem.ToolTipText = "Short company name."
        '
        'LCOMPToolStripMenuItem
        '
        Me.LCOMPToolStripMenuItem.Name = "LCOMPToolStripMenuItem"
        Me.LCOMPToolStripMenuItem.Size = New System.Drawing.Size(115, 22)
        Me.LCOMPToolStripMenuItem.Text = "LCOMP"
        Me.LCOMPToolStripMenuItem.ToolTipText = "Long Company Name."
        '
        'PH1ToolStripMenuItem
        '
        Me.PH1ToolStripMenuItem.Name = "PH1ToolStripMenuItem"
        Me.PH1ToolStripMenuItem.Size = New System.Drawing.Size(115, 22)
        Me.PH1ToolStripMenuItem.Text = "PH1"
        Me.PH1ToolStripMenuItem.ToolTipText = "Firm Phone-1."
        '
        'PH2ToolStripMenuItem
        '
        Me.PH2ToolStripMenuItem.Name = "PH2ToolStripMenuItem"
        Me.PH2ToolStripMenuItem.Size = New System.Drawing.Size(115, 22)
        Me.PH2ToolStripMenuItem.Text = "PH2"
        Me.PH2ToolStripMenuItem.ToolTipText = "Firm Phone-2"
        '
        'PH3ToolStripMenuItem
        '
        Me.PH3ToolStripMenuItem.Name = "PH3ToolStripMenuItem"
        Me.PH3ToolStripMenuItem.Size = New System.Drawing.Size(115, 22)
        Me.PH3ToolStripMenuItem.Text = "PH3"
        Me.PH3ToolStripMenuItem.ToolTipText = "Firm Phone-2"
        '
        'EMLToolStripMenuItem
        '
        Me.EMLToolStripMenuItem.Name = "EMLToolStripMenuItem"
        Me.EMLToolStripMenuItem.Size = New System.Drawing.Size(115, 22)
        Me.EMLToolStripMenuItem.Text = "EML"
        Me.EMLToolStripMenuItem.ToolTipText = "Firm Email id."
        '
        'DLToolStripMenuItem
        '
        Me.DLToolStripMenuItem.Name = "DLToolStripMenuItem"
        Me.DLToolStripMenuItem.Size = New System.Drawing.Size(115, 22)
        Me.DLToolStripMenuItem.Text = "DL"
        Me.DLToolStripMenuItem.ToolTipText = "Firm DL No."
        '
        'CSTToolStripMenuItem
        '
        Me.CSTToolStripMenuItem.Name = "CSTToolStripMenuItem"
        Me.CSTToolStripMenuItem.Size = New System.Drawing.Size(115, 22)
        Me.CSTToolStripMenuItem.Text = "CST"
        Me.CSTToolStripMenuItem.ToolTipText = "Firm CST No."
        '
        'BSTToolStripMenuItem
        '
        Me.BSTToolStripMenuItem.Name = "BSTToolStripMenuItem"
        Me.BSTToolStripMenuItem.Size = New System.Drawing.Size(115, 22)
        Me.BSTToolStripMenuItem.Text = "BST"
        Me.BSTToolStripMenuItem.ToolTipText = "Firm BST No."
        '
        'FNYRToolStripMenuItem
        '
        Me.FNYRToolStripMenuItem.Name = "FNYRToolStripMenuItem"
        Me.FNYRToolStripMenuItem.Size = New System.Drawing.Size(115, 22)
        Me.FNYRToolStripMenuItem.Text = "FNYR"
        Me.FNYRToolStripMenuItem.ToolTipText = "Current Financial Range e.g. yy-yy (15-16)"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PARTYDToolStripMenuItem, Me.PARTYAToolStripMenuItem})
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(142, 22)
        Me.ToolStripMenuItem2.Text = "Party Information"
        '
        'PARTYDToolStripMenuItem
        '
        Me.PARTYDToolStripMenuItem.Name = "PARTYDToolStripMenuItem"
        Me.PARTYDToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.PARTYDToolStripMenuItem.Text = "PARTYD"
        '
        'PARTYAToolStripMenuItem
        '
        Me.PARTYAToolStripMenuItem.Name = "PARTYAToolStripMenuItem"
        Me.PARTYAToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.PARTYAToolStripMenuItem.Text = "PARTYA"
        '
        'NOOFINVOCEToolStripMenuItem
        '
        Me.NOOFINVOCEToolStripMenuItem.Name = "NOOFINVOCEToolStripMenuItem"
        Me.NOOFINVOCEToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.NOOFINVOCEToolStripMenuItem.Text = "INV"
        Me.NOOFINVOCEToolStripMenuItem.ToolTipText = "Total count of inovice in given date range."
        '
        'INVDATEToolStripMenuItem
        '
        Me.INVDATEToolStripMenuItem.Name = "INVDATEToolStripMenuItem"
        Me.INVDATEToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.INVDATEToolStripMenuItem.Text = "DATE"
        Me.INVDATEToolStripMenuItem.ToolTipText = "Date range e.g. dd-dd/MM/yy."
        '
        'TOTAMOUNTToolStripMenuItem
        '
        Me.TOTAMOUNTToolStripMenuItem.Name = "TOTAMOUNTToolStripMenuItem"
        Me.TOTAMOUNTToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.TOTAMOUNTToolStripMenuItem.Text = "AMT"
        Me.TOTAMOUNTToolStripMenuItem.ToolTipText = "Sum of Amount (Without tax and discount)"
        '
        'GROSSToolStripMenuItem
        '
        Me.GROSSToolStripMenuItem.Name = "GROSSToolStripMenuItem"
        Me.GROSSToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.GROSSToolStripMenuItem.Text = "GROSS"
        Me.GROSSToolStripMenuItem.ToolTipText = "Sum of gross amount."
        '
        'TAXToolStripMenuItem
        '
        Me.TAXToolStripMenuItem.Name = "TAXToolStripMenuItem"
        Me.TAXToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.TAXToolStripMenuItem.Text = "TAX"
        Me.TAXToolStripMenuItem.ToolTipText = "Sum of Tax Amount"
        '
        'DISToolStripMenuItem
        '
        Me.DISToolStripMenuItem.Name = "DISToolStripMenuItem"
        Me.DISToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.DISToolStripMenuItem.Text = "DIS"
        Me.DISToolStripMenuItem.ToolTipText = "Sum of Discount Amount"
        '
        'ITMToolStripMenuItem
        '
        Me.ITMToolStripMenuItem.Name = "ITMToolStripMenuItem"
        Me.ITMToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.ITMToolStripMenuItem.Text = "ITM"
        Me.ITMToolStripMenuItem.ToolTipText = "Total No of items sold/purchased/transacted."
        '
        'PAIDToolStripMenuItem
        '
        Me.PAIDToolStripMenuItem.Name = "PAIDToolStripMenuItem"
        Me.PAIDToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.PAIDToolStripMenuItem.Text = "PAID"
        Me.PAIDToolStripMenuItem.ToolTipText = "Total Paid Amount."
        '
        'BALToolStripMenuItem
        '
        Me.BALToolStripMenuItem.Name = "BALToolStripMenuItem"
        Me.BALToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.BALToolStripMenuItem.Text = "BAL"
        Me.BALToolStripMenuItem.ToolTipText = "Total Balance Amount."
        '
        'QTYToolStripMenuItem
        '
        Me.QTYToolStripMenuItem.Name = "QTYToolStripMenuItem"
        Me.QTYToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.QTYToolStripMenuItem.Text = "QTY"
        Me.QTYToolStripMenuItem.ToolTipText = "Sum of quantity."
        '
        'FREEToolStripMenuItem
        '
        Me.FREEToolStripMenuItem.Name = "FREEToolStripMenuItem"
        Me.FREEToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.FREEToolStripMenuItem.Text = "FREE"
        Me.FREEToolStripMenuItem.ToolTipText = "Sum of free quantity transacted."
        '
        'REPLToolStripMenuItem
        '
        Me.REPLToolStripMenuItem.Name = "REPLToolStripMenuItem"
        Me.REPLToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.REPLToolStripMenuItem.Text = "REPL"
        Me.REPLToolStripMenuItem.ToolTipText = "Sum of replaced transacted quantity."
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(144, 313)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(116, 23)
        Me.Button2.TabIndex = 14
        Me.Button2.Text = "Sned SMS"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(266, 313)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(116, 23)
        Me.Button1.TabIndex = 14
        Me.Button1.Text = "&Reject"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(13, 106)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(76, 16)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Date Range"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CalendarFont = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.CustomFormat = "dd/MM/yyyy"
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker1.Location = New System.Drawing.Point(144, 102)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(92, 20)
        Me.DateTimePicker1.TabIndex = 15
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.CalendarFont = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker2.CustomFormat = "dd/MM/yyyy"
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker2.Location = New System.Drawing.Point(290, 102)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(92, 20)
        Me.DateTimePicker2.TabIndex = 15
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(251, 104)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(21, 16)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "To"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.Location = New System.Drawing.Point(146, 286)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(161, 14)
        Me.LinkLabel1.TabIndex = 18
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Message Setting Templates"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.Location = New System.Drawing.Point(144, 159)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(238, 23)
        Me.Button3.TabIndex = 14
        Me.Button3.Text = "Generate/Prepair Message"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'pnlNewTemp
        '
        Me.pnlNewTemp.BackColor = System.Drawing.Color.White
        Me.pnlNewTemp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlNewTemp.Controls.Add(Me.Label7)
        Me.pnlNewTemp.Controls.Add(Me.txtAdminTemplateSetting)
        Me.pnlNewTemp.Controls.Add(Me.Button5)
        Me.pnlNewTemp.Controls.Add(Me.Button4)
        Me.pnlNewTemp.Location = New System.Drawing.Point(161, 189)
        Me.pnlNewTemp.Name = "pnlNewTemp"
        Me.pnlNewTemp.Size = New System.Drawing.Size(405, 95)
        Me.pnlNewTemp.TabIndex = 20
        Me.pnlNewTemp.Visible = False
        '
        'txtAdminTemplateSetting
        '
        Me.txtAdminTemplateSetting.BackColor = System.Drawing.Color.White
        Me.txtAdminTemplateSetting.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAdminTemplateSetting.ContextMenuStrip = Me.cms
        Me.txtAdminTemplateSetting.Location = New System.Drawing.Point(4, 3)
        Me.txtAdminTemplateSetting.Multiline = True
        Me.txtAdminTemplateSetting.Name = "txtAdminTemplateSetting"
        Me.txtAdminTemplateSetting.Size = New System.Drawing.Size(359, 73)
        Me.txtAdminTemplateSetting.TabIndex = 20
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.White
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.Black
        Me.Button4.Image = Global.pmsUtility4.My.Resources.Resources.Check
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.Location = New System.Drawing.Point(364, 3)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(36, 23)
        Me.Button4.TabIndex = 14
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.White
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.Black
        Me.Button5.Image = Global.pmsUtility4.My.Resources.Resources.Delete
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.Location = New System.Drawing.Point(364, 32)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(36, 23)
        Me.Button5.TabIndex = 14
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(4, 77)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(188, 14)
        Me.Label7.TabIndex = 21
        Me.Label7.Text = "Right click in box to add more options."
        '
        'asFrmSMSToAdmin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(556, 424)
        Me.Controls.Add(Me.pnlNewTemp)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.DateTimePicker2)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "asFrmSMSToAdmin"
        Me.Text = "MAIL/SMS To Administrator"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cms.ResumeLayout(False)
        Me.pnlNewTemp.ResumeLayout(False)
        Me.pnlNewTemp.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cms As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents NOOFINVOCEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents INVDATEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TOTAMOUNTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GROSSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TAXToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DISToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PAIDToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BALToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QTYToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FREEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents REPLToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FirmInformationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SCOMPToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LCOMPToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PARTYDToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PARTYAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PH1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PH2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PH3ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EMLToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DLToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CSTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BSTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FNYRToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents pnlNewTemp As System.Windows.Forms.Panel
    Friend WithEvents txtAdminTemplateSetting As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
End Class
