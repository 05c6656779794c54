<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DataToMirrorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionalDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Journals2MirrorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AuditTrailToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChartOfAccountsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CompanyInfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContactsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CustomersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EmployeesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EventLogToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InventoryCostToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JobsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JobDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PhasesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CostsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.JrnlHdrToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JrnlRowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JrnlSNoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LineItemsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalesTaxCodesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TaxAuthoritiesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TaxTablesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TicketsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VendorsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WorkTicketsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnSelectCompany = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tbPath = New System.Windows.Forms.TextBox()
        Me.tbCompanyName = New System.Windows.Forms.TextBox()
        Me.btnClearAll = New System.Windows.Forms.Button()
        Me.btnReadAll = New System.Windows.Forms.Button()
        Me.btnMirrorControl = New System.Windows.Forms.Button()
        Me.imgLedRed = New System.Windows.Forms.PictureBox()
        Me.imgLedYellow = New System.Windows.Forms.PictureBox()
        Me.imgLedGreen = New System.Windows.Forms.PictureBox()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripProgressBar1 = New System.Windows.Forms.ToolStripProgressBar()
        Me.lbl_ActivityLog = New System.Windows.Forms.Label()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.Index = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Time = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Message = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btn_ApplyChangesOnly = New System.Windows.Forms.Button()
        Me.lbl_ApplyChangesOnly = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.imgLedRed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgLedYellow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgLedGreen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OptionsToolStripMenuItem, Me.DataToMirrorToolStripMenuItem, Me.OptionalDataToolStripMenuItem, Me.Journals2MirrorToolStripMenuItem, Me.ShowToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(622, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(56, 20)
        Me.OptionsToolStripMenuItem.Text = "Options"
        '
        'DataToMirrorToolStripMenuItem
        '
        Me.DataToMirrorToolStripMenuItem.Name = "DataToMirrorToolStripMenuItem"
        Me.DataToMirrorToolStripMenuItem.Size = New System.Drawing.Size(86, 20)
        Me.DataToMirrorToolStripMenuItem.Text = "Data to Mirror"
        '
        'OptionalDataToolStripMenuItem
        '
        Me.OptionalDataToolStripMenuItem.Name = "OptionalDataToolStripMenuItem"
        Me.OptionalDataToolStripMenuItem.Size = New System.Drawing.Size(85, 20)
        Me.OptionalDataToolStripMenuItem.Text = "Optional Data"
        '
        'Journals2MirrorToolStripMenuItem
        '
        Me.Journals2MirrorToolStripMenuItem.Name = "Journals2MirrorToolStripMenuItem"
        Me.Journals2MirrorToolStripMenuItem.Size = New System.Drawing.Size(103, 20)
        Me.Journals2MirrorToolStripMenuItem.Text = "Journals to Mirror"
        '
        'ShowToolStripMenuItem
        '
        Me.ShowToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AuditTrailToolStripMenuItem, Me.ChartOfAccountsToolStripMenuItem, Me.CompanyInfoToolStripMenuItem, Me.ContactsToolStripMenuItem, Me.CustomersToolStripMenuItem, Me.EmployeesToolStripMenuItem, Me.EventLogToolStripMenuItem, Me.InventoryCostToolStripMenuItem, Me.JobsToolStripMenuItem, Me.JrnlHdrToolStripMenuItem, Me.JrnlRowToolStripMenuItem, Me.JrnlSNoToolStripMenuItem, Me.LineItemsToolStripMenuItem, Me.SalesTaxCodesToolStripMenuItem, Me.TaxAuthoritiesToolStripMenuItem, Me.TaxTablesToolStripMenuItem, Me.TicketsToolStripMenuItem, Me.VendorsToolStripMenuItem, Me.WorkTicketsToolStripMenuItem})
        Me.ShowToolStripMenuItem.Name = "ShowToolStripMenuItem"
        Me.ShowToolStripMenuItem.Size = New System.Drawing.Size(45, 20)
        Me.ShowToolStripMenuItem.Text = "Show"
        '
        'AuditTrailToolStripMenuItem
        '
        Me.AuditTrailToolStripMenuItem.Name = "AuditTrailToolStripMenuItem"
        Me.AuditTrailToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.AuditTrailToolStripMenuItem.Text = "Audit Trail"
        '
        'ChartOfAccountsToolStripMenuItem
        '
        Me.ChartOfAccountsToolStripMenuItem.Name = "ChartOfAccountsToolStripMenuItem"
        Me.ChartOfAccountsToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.ChartOfAccountsToolStripMenuItem.Text = "Chart of Accounts"
        '
        'CompanyInfoToolStripMenuItem
        '
        Me.CompanyInfoToolStripMenuItem.Name = "CompanyInfoToolStripMenuItem"
        Me.CompanyInfoToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.CompanyInfoToolStripMenuItem.Text = "Company Info"
        '
        'ContactsToolStripMenuItem
        '
        Me.ContactsToolStripMenuItem.Name = "ContactsToolStripMenuItem"
        Me.ContactsToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.ContactsToolStripMenuItem.Text = "Contacts"
        '
        'CustomersToolStripMenuItem
        '
        Me.CustomersToolStripMenuItem.Name = "CustomersToolStripMenuItem"
        Me.CustomersToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.CustomersToolStripMenuItem.Text = "Customers"
        '
        'EmployeesToolStripMenuItem
        '
        Me.EmployeesToolStripMenuItem.Name = "EmployeesToolStripMenuItem"
        Me.EmployeesToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.EmployeesToolStripMenuItem.Text = "Employees"
        '
        'EventLogToolStripMenuItem
        '
        Me.EventLogToolStripMenuItem.Name = "EventLogToolStripMenuItem"
        Me.EventLogToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.EventLogToolStripMenuItem.Text = "Event Log"
        '
        'InventoryCostToolStripMenuItem
        '
        Me.InventoryCostToolStripMenuItem.Name = "InventoryCostToolStripMenuItem"
        Me.InventoryCostToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.InventoryCostToolStripMenuItem.Text = "Inventory Cost"
        '
        'JobsToolStripMenuItem
        '
        Me.JobsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.JobDataToolStripMenuItem, Me.PhasesToolStripMenuItem, Me.CostsToolStripMenuItem1})
        Me.JobsToolStripMenuItem.Name = "JobsToolStripMenuItem"
        Me.JobsToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.JobsToolStripMenuItem.Text = "Jobs"
        '
        'JobDataToolStripMenuItem
        '
        Me.JobDataToolStripMenuItem.Name = "JobDataToolStripMenuItem"
        Me.JobDataToolStripMenuItem.Size = New System.Drawing.Size(117, 22)
        Me.JobDataToolStripMenuItem.Text = "Job Data"
        '
        'PhasesToolStripMenuItem
        '
        Me.PhasesToolStripMenuItem.Name = "PhasesToolStripMenuItem"
        Me.PhasesToolStripMenuItem.Size = New System.Drawing.Size(117, 22)
        Me.PhasesToolStripMenuItem.Text = "Phases"
        '
        'CostsToolStripMenuItem1
        '
        Me.CostsToolStripMenuItem1.Name = "CostsToolStripMenuItem1"
        Me.CostsToolStripMenuItem1.Size = New System.Drawing.Size(117, 22)
        Me.CostsToolStripMenuItem1.Text = "Costs"
        '
        'JrnlHdrToolStripMenuItem
        '
        Me.JrnlHdrToolStripMenuItem.Name = "JrnlHdrToolStripMenuItem"
        Me.JrnlHdrToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.JrnlHdrToolStripMenuItem.Text = "JrnlHdr"
        '
        'JrnlRowToolStripMenuItem
        '
        Me.JrnlRowToolStripMenuItem.Name = "JrnlRowToolStripMenuItem"
        Me.JrnlRowToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.JrnlRowToolStripMenuItem.Text = "JrnlRow"
        '
        'JrnlSNoToolStripMenuItem
        '
        Me.JrnlSNoToolStripMenuItem.Name = "JrnlSNoToolStripMenuItem"
        Me.JrnlSNoToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.JrnlSNoToolStripMenuItem.Text = "JrnlSNo"
        '
        'LineItemsToolStripMenuItem
        '
        Me.LineItemsToolStripMenuItem.Name = "LineItemsToolStripMenuItem"
        Me.LineItemsToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.LineItemsToolStripMenuItem.Text = "Line Items"
        '
        'SalesTaxCodesToolStripMenuItem
        '
        Me.SalesTaxCodesToolStripMenuItem.Name = "SalesTaxCodesToolStripMenuItem"
        Me.SalesTaxCodesToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.SalesTaxCodesToolStripMenuItem.Text = "Sales Tax Codes"
        '
        'TaxAuthoritiesToolStripMenuItem
        '
        Me.TaxAuthoritiesToolStripMenuItem.Name = "TaxAuthoritiesToolStripMenuItem"
        Me.TaxAuthoritiesToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.TaxAuthoritiesToolStripMenuItem.Text = "Tax Authorities"
        '
        'TaxTablesToolStripMenuItem
        '
        Me.TaxTablesToolStripMenuItem.Name = "TaxTablesToolStripMenuItem"
        Me.TaxTablesToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.TaxTablesToolStripMenuItem.Text = "Tax Tables"
        '
        'TicketsToolStripMenuItem
        '
        Me.TicketsToolStripMenuItem.Name = "TicketsToolStripMenuItem"
        Me.TicketsToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.TicketsToolStripMenuItem.Text = "Tickets"
        '
        'VendorsToolStripMenuItem
        '
        Me.VendorsToolStripMenuItem.Name = "VendorsToolStripMenuItem"
        Me.VendorsToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.VendorsToolStripMenuItem.Text = "Vendors"
        '
        'WorkTicketsToolStripMenuItem
        '
        Me.WorkTicketsToolStripMenuItem.Name = "WorkTicketsToolStripMenuItem"
        Me.WorkTicketsToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.WorkTicketsToolStripMenuItem.Text = "Work Tickets"
        '
        'btnSelectCompany
        '
        Me.btnSelectCompany.Location = New System.Drawing.Point(12, 36)
        Me.btnSelectCompany.Name = "btnSelectCompany"
        Me.btnSelectCompany.Size = New System.Drawing.Size(152, 30)
        Me.btnSelectCompany.TabIndex = 1
        Me.btnSelectCompany.Text = "Select Peachtree Company"
        Me.btnSelectCompany.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(170, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(32, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Path:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(170, 53)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(38, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Name:"
        '
        'tbPath
        '
        Me.tbPath.BackColor = System.Drawing.SystemColors.MenuBar
        Me.tbPath.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbPath.Location = New System.Drawing.Point(213, 35)
        Me.tbPath.Name = "tbPath"
        Me.tbPath.Size = New System.Drawing.Size(397, 13)
        Me.tbPath.TabIndex = 4
        '
        'tbCompanyName
        '
        Me.tbCompanyName.BackColor = System.Drawing.SystemColors.MenuBar
        Me.tbCompanyName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbCompanyName.Location = New System.Drawing.Point(214, 53)
        Me.tbCompanyName.Name = "tbCompanyName"
        Me.tbCompanyName.Size = New System.Drawing.Size(397, 13)
        Me.tbCompanyName.TabIndex = 5
        '
        'btnClearAll
        '
        Me.btnClearAll.Location = New System.Drawing.Point(12, 72)
        Me.btnClearAll.Name = "btnClearAll"
        Me.btnClearAll.Size = New System.Drawing.Size(152, 30)
        Me.btnClearAll.TabIndex = 6
        Me.btnClearAll.Text = "Clear Peachtree Data"
        Me.btnClearAll.UseVisualStyleBackColor = True
        '
        'btnReadAll
        '
        Me.btnReadAll.Location = New System.Drawing.Point(12, 108)
        Me.btnReadAll.Name = "btnReadAll"
        Me.btnReadAll.Size = New System.Drawing.Size(152, 30)
        Me.btnReadAll.TabIndex = 7
        Me.btnReadAll.Text = "Read Peachtree Data"
        Me.btnReadAll.UseVisualStyleBackColor = True
        '
        'btnMirrorControl
        '
        Me.btnMirrorControl.Location = New System.Drawing.Point(412, 108)
        Me.btnMirrorControl.Name = "btnMirrorControl"
        Me.btnMirrorControl.Size = New System.Drawing.Size(152, 30)
        Me.btnMirrorControl.TabIndex = 9
        Me.btnMirrorControl.Text = "Start Mirroring"
        Me.btnMirrorControl.UseVisualStyleBackColor = True
        '
        'imgLedRed
        '
        Me.imgLedRed.Image = CType(resources.GetObject("imgLedRed.Image"), System.Drawing.Image)
        Me.imgLedRed.InitialImage = Nothing
        Me.imgLedRed.Location = New System.Drawing.Point(582, 110)
        Me.imgLedRed.Name = "imgLedRed"
        Me.imgLedRed.Size = New System.Drawing.Size(28, 28)
        Me.imgLedRed.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.imgLedRed.TabIndex = 10
        Me.imgLedRed.TabStop = False
        '
        'imgLedYellow
        '
        Me.imgLedYellow.Image = CType(resources.GetObject("imgLedYellow.Image"), System.Drawing.Image)
        Me.imgLedYellow.Location = New System.Drawing.Point(582, 108)
        Me.imgLedYellow.Name = "imgLedYellow"
        Me.imgLedYellow.Size = New System.Drawing.Size(28, 28)
        Me.imgLedYellow.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.imgLedYellow.TabIndex = 11
        Me.imgLedYellow.TabStop = False
        '
        'imgLedGreen
        '
        Me.imgLedGreen.Image = CType(resources.GetObject("imgLedGreen.Image"), System.Drawing.Image)
        Me.imgLedGreen.Location = New System.Drawing.Point(582, 108)
        Me.imgLedGreen.Name = "imgLedGreen"
        Me.imgLedGreen.Size = New System.Drawing.Size(28, 28)
        Me.imgLedGreen.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.imgLedGreen.TabIndex = 12
        Me.imgLedGreen.TabStop = False
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripProgressBar1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 448)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.StatusStrip1.Size = New System.Drawing.Size(622, 22)
        Me.StatusStrip1.TabIndex = 23
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(0, 17)
        '
        'ToolStripProgressBar1
        '
        Me.ToolStripProgressBar1.ForeColor = System.Drawing.Color.Black
        Me.ToolStripProgressBar1.Name = "ToolStripProgressBar1"
        Me.ToolStripProgressBar1.Size = New System.Drawing.Size(300, 16)
        Me.ToolStripProgressBar1.Visible = False
        '
        'lbl_ActivityLog
        '
        Me.lbl_ActivityLog.AutoSize = True
        Me.lbl_ActivityLog.Location = New System.Drawing.Point(12, 149)
        Me.lbl_ActivityLog.Name = "lbl_ActivityLog"
        Me.lbl_ActivityLog.Size = New System.Drawing.Size(68, 13)
        Me.lbl_ActivityLog.TabIndex = 24
        Me.lbl_ActivityLog.Text = "Activity Log :"
        '
        'ListView1
        '
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.Index, Me.Time, Me.Message})
        Me.ListView1.FullRowSelect = True
        Me.ListView1.Location = New System.Drawing.Point(16, 165)
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(595, 270)
        Me.ListView1.Sorting = System.Windows.Forms.SortOrder.Descending
        Me.ListView1.TabIndex = 25
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'Index
        '
        Me.Index.Width = 0
        '
        'Time
        '
        Me.Time.Text = "Time"
        Me.Time.Width = 160
        '
        'Message
        '
        Me.Message.Text = "Message"
        Me.Message.Width = 410
        '
        'btn_ApplyChangesOnly
        '
        Me.btn_ApplyChangesOnly.Location = New System.Drawing.Point(193, 108)
        Me.btn_ApplyChangesOnly.Name = "btn_ApplyChangesOnly"
        Me.btn_ApplyChangesOnly.Size = New System.Drawing.Size(131, 30)
        Me.btn_ApplyChangesOnly.TabIndex = 26
        Me.btn_ApplyChangesOnly.Text = "Apply Changes Only"
        Me.btn_ApplyChangesOnly.UseVisualStyleBackColor = True
        '
        'lbl_ApplyChangesOnly
        '
        Me.lbl_ApplyChangesOnly.AutoSize = True
        Me.lbl_ApplyChangesOnly.Location = New System.Drawing.Point(191, 79)
        Me.lbl_ApplyChangesOnly.Name = "lbl_ApplyChangesOnly"
        Me.lbl_ApplyChangesOnly.Size = New System.Drawing.Size(133, 26)
        Me.lbl_ApplyChangesOnly.TabIndex = 27
        Me.lbl_ApplyChangesOnly.Text = "Use Read Peachtree Data" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for bulk updates"
        Me.lbl_ApplyChangesOnly.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(622, 470)
        Me.Controls.Add(Me.lbl_ApplyChangesOnly)
        Me.Controls.Add(Me.btn_ApplyChangesOnly)
        Me.Controls.Add(Me.ListView1)
        Me.Controls.Add(Me.lbl_ActivityLog)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.imgLedGreen)
        Me.Controls.Add(Me.imgLedYellow)
        Me.Controls.Add(Me.imgLedRed)
        Me.Controls.Add(Me.btnMirrorControl)
        Me.Controls.Add(Me.btnReadAll)
        Me.Controls.Add(Me.btnClearAll)
        Me.Controls.Add(Me.tbCompanyName)
        Me.Controls.Add(Me.tbPath)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnSelectCompany)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "MainForm"
        Me.Text = "Data Display for Peachtree Mirror"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.imgLedRed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgLedYellow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgLedGreen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents btnSelectCompany As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tbPath As System.Windows.Forms.TextBox
    Friend WithEvents tbCompanyName As System.Windows.Forms.TextBox
    Friend WithEvents btnClearAll As System.Windows.Forms.Button
    Friend WithEvents btnReadAll As System.Windows.Forms.Button
    Friend WithEvents btnMirrorControl As System.Windows.Forms.Button
    Friend WithEvents imgLedRed As System.Windows.Forms.PictureBox
    Friend WithEvents imgLedYellow As System.Windows.Forms.PictureBox
    Friend WithEvents imgLedGreen As System.Windows.Forms.PictureBox
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DataToMirrorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChartOfAccountsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripProgressBar1 As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents OptionalDataToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AuditTrailToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CompanyInfoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContactsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CustomersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EmployeesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EventLogToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InventoryCostToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JobsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JrnlHdrToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JrnlRowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JrnlSNoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lbl_ActivityLog As System.Windows.Forms.Label
    Friend WithEvents LineItemsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JobDataToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PhasesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CostsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SalesTaxCodesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TaxAuthoritiesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TaxTablesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TicketsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VendorsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WorkTicketsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents Time As System.Windows.Forms.ColumnHeader
    Friend WithEvents Message As System.Windows.Forms.ColumnHeader
    Friend WithEvents Index As System.Windows.Forms.ColumnHeader
    Friend WithEvents btn_ApplyChangesOnly As System.Windows.Forms.Button
    Friend WithEvents lbl_ApplyChangesOnly As System.Windows.Forms.Label
    Friend WithEvents Journals2MirrorToolStripMenuItem As ToolStripMenuItem
End Class
