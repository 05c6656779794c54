<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MirrorForm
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
        Me.MirrorGrid = New System.Windows.Forms.DataGridView()
        Me.NameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MirrorColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.PathColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ModifiedColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StatusColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MirrorDataSet = New DataMirrorForPt_Demo.MirroredDataDataSet()
        Me.SaveButton = New System.Windows.Forms.Button()
        Me.DataToMirrorAdapter = New DataMirrorForPt_Demo.MirroredDataDataSetTableAdapters.DataToMirrorTableAdapter()
        Me.TableAdapterManager = New DataMirrorForPt_Demo.MirroredDataDataSetTableAdapters.TableAdapterManager()
        Me.btnSelectAll = New System.Windows.Forms.Button()
        Me.btnSelectnone = New System.Windows.Forms.Button()
        CType(Me.MirrorGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MirrorDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MirrorGrid
        '
        Me.MirrorGrid.AllowUserToAddRows = False
        Me.MirrorGrid.AllowUserToDeleteRows = False
        Me.MirrorGrid.AllowUserToOrderColumns = True
        Me.MirrorGrid.AutoGenerateColumns = False
        Me.MirrorGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MirrorGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NameColumn, Me.MirrorColumn, Me.PathColumn, Me.ModifiedColumn, Me.StatusColumn})
        Me.MirrorGrid.DataSource = Me.BindingSource
        Me.MirrorGrid.Location = New System.Drawing.Point(12, 12)
        Me.MirrorGrid.Name = "DataGridView1"
        Me.MirrorGrid.Size = New System.Drawing.Size(650, 502)
        Me.MirrorGrid.TabIndex = 0
        '
        'NameColumn
        '
        Me.NameColumn.DataPropertyName = "ID"
        Me.NameColumn.HeaderText = "ID"
        Me.NameColumn.Name = "ID"
        Me.NameColumn.ReadOnly = True
        '
        'MirrorColumn
        '
        Me.MirrorColumn.DataPropertyName = "Mirror"
        Me.MirrorColumn.HeaderText = "Mirror"
        Me.MirrorColumn.Name = "Mirror"
        Me.MirrorColumn.Width = 40
        '
        'PathColumn
        '
        Me.PathColumn.DataPropertyName = "TableName"
        Me.PathColumn.HeaderText = "TableName"
        Me.PathColumn.Name = "TableName"
        Me.PathColumn.ReadOnly = True
        Me.PathColumn.Width = 150
        '
        'ModifiedColumn
        '
        Me.ModifiedColumn.DataPropertyName = "ColumnName"
        Me.ModifiedColumn.HeaderText = "ColumnName"
        Me.ModifiedColumn.Name = "ColumnName"
        Me.ModifiedColumn.ReadOnly = True
        Me.ModifiedColumn.Width = 150
        '
        'StatusColumn
        '
        Me.StatusColumn.DataPropertyName = "ColumnDefaultValue"
        Me.StatusColumn.HeaderText = "ColumnDefaultValue"
        Me.StatusColumn.Name = "ColumnDefaultValue"
        Me.StatusColumn.ReadOnly = True
        Me.StatusColumn.Width = 150
        '
        'BindingSource
        '
        Me.BindingSource.DataMember = "DataToMirror"
        Me.BindingSource.DataSource = Me.MirrorDataSet
        '
        'MirrorDataSet
        '
        Me.MirrorDataSet.DataSetName = "MirroredDataDataSet"
        Me.MirrorDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SaveButton
        '
        Me.SaveButton.Location = New System.Drawing.Point(561, 520)
        Me.SaveButton.Name = "btnOK"
        Me.SaveButton.Size = New System.Drawing.Size(63, 23)
        Me.SaveButton.TabIndex = 1
        Me.SaveButton.Text = "OK"
        Me.SaveButton.UseVisualStyleBackColor = True
        '
        'DataToMirrorAdapter
        '
        Me.DataToMirrorAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.Account_SegmentsTableAdapter = Nothing
        Me.TableAdapterManager.AddressesTableAdapter = Nothing
        Me.TableAdapterManager.AuditTrailTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Batch_Posting_DataTableAdapter = Nothing
        Me.TableAdapterManager.BOM_History_ComponentsTableAdapter = Nothing
        Me.TableAdapterManager.BOM_HistoryTableAdapter = Nothing
        Me.TableAdapterManager.BOM_ItemsTableAdapter = Nothing
        Me.TableAdapterManager.ChartHistoryTableAdapter = Nothing
        Me.TableAdapterManager.ChartPurgeDataTableAdapter = Nothing
        Me.TableAdapterManager.ChartTableAdapter = Nothing
        Me.TableAdapterManager.CompanyInformationTableAdapter = Nothing
        Me.TableAdapterManager.CompanySetupFlagsTableAdapter = Nothing
        Me.TableAdapterManager.ContactsTableAdapter = Nothing
        Me.TableAdapterManager.CostTableAdapter = Nothing
        Me.TableAdapterManager.CurrentCompany1TableAdapter = Nothing
        Me.TableAdapterManager.CurrentCompanyTableAdapter = Nothing
        Me.TableAdapterManager.CustomerHistoryTableAdapter = Nothing
        Me.TableAdapterManager.CustomersTableAdapter = Nothing
        Me.TableAdapterManager.DataToMirrorTableAdapter = Me.DataToMirrorAdapter
        Me.TableAdapterManager.Default_Customer_DataTableAdapter = Nothing
        Me.TableAdapterManager.Default_Employee_EE_FieldsTableAdapter = Nothing
        Me.TableAdapterManager.Default_Employee_ER_FieldsTableAdapter = Nothing
        Me.TableAdapterManager.Default_Employee_General_DataTableAdapter = Nothing
        Me.TableAdapterManager.Default_Employee_Pay_LevelTableAdapter = Nothing
        Me.TableAdapterManager.Default_Employee_Payroll_LookupTableAdapter = Nothing
        Me.TableAdapterManager.Default_Employee_W2_BoxesTableAdapter = Nothing
        Me.TableAdapterManager.Default_Employee_W2_FieldsTableAdapter = Nothing
        Me.TableAdapterManager.Default_GL_AccountsTableAdapter = Nothing
        Me.TableAdapterManager.Default_Inventory_DataTableAdapter = Nothing
        Me.TableAdapterManager.Default_Item_Tax_TypesTableAdapter = Nothing
        Me.TableAdapterManager.Default_Job_DataTableAdapter = Nothing
        Me.TableAdapterManager.Default_Pay_MethodTableAdapter = Nothing
        Me.TableAdapterManager.Default_Price_LevelsTableAdapter = Nothing
        Me.TableAdapterManager.Default_Ship_MethodTableAdapter = Nothing
        Me.TableAdapterManager.Default_Statement_DataTableAdapter = Nothing
        Me.TableAdapterManager.Default_Vendor_DataTableAdapter = Nothing
        Me.TableAdapterManager.EmployeeDirectDepositDataTableAdapter = Nothing
        Me.TableAdapterManager.EmployeeEEDetailTableAdapter = Nothing
        Me.TableAdapterManager.EmployeeERDetailTableAdapter = Nothing
        Me.TableAdapterManager.EmployeePayInfoTableAdapter = Nothing
        Me.TableAdapterManager.EmployeePayrollDetailTableAdapter = Nothing
        Me.TableAdapterManager.EmployeesTableAdapter = Nothing
        Me.TableAdapterManager.EventLogTableAdapter = Nothing
        Me.TableAdapterManager.General_Data_2TableAdapter = Nothing
        Me.TableAdapterManager.General_DataTableAdapter = Nothing
        Me.TableAdapterManager.InventoryCostTableAdapter = Nothing
        Me.TableAdapterManager.JobDataTableAdapter = Nothing
        Me.TableAdapterManager.JrnlSNoTableAdapter = Nothing
        Me.TableAdapterManager.LineItemAttributesTableAdapter = Nothing
        Me.TableAdapterManager.LineItemComponentsTableAdapter = Nothing
        Me.TableAdapterManager.LineItemHistoryTableAdapter = Nothing
        Me.TableAdapterManager.LineItemPriceLevelsTableAdapter = Nothing
        Me.TableAdapterManager.LineItemsTableAdapter = Nothing
        Me.TableAdapterManager.OptionalDataTableAdapter = Nothing
        Me.TableAdapterManager.OptionsTableAdapter = Nothing
        Me.TableAdapterManager.PeriodsTableAdapter = Nothing
        Me.TableAdapterManager.PhaseTableAdapter = Nothing
        Me.TableAdapterManager.TaxAuthoritiesTableAdapter = Nothing
        Me.TableAdapterManager.TaxCodesTableAdapter = Nothing
        Me.TableAdapterManager.TaxTableDetailTableAdapter = Nothing
        Me.TableAdapterManager.TaxTableTableAdapter = Nothing
        Me.TableAdapterManager.TicketRegisterTableAdapter = Nothing
        Me.TableAdapterManager.Transaction_LogTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = DataMirrorForPt_Demo.MirroredDataDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.VendorHistoryTableAdapter = Nothing
        Me.TableAdapterManager.VendorsTableAdapter = Nothing
        Me.TableAdapterManager.VersionTableAdapter = Nothing
        Me.TableAdapterManager.Work_Ticket_DetailTableAdapter = Nothing
        Me.TableAdapterManager.Work_Ticket_HeaderTableAdapter = Nothing
        '
        'btnSelectAll
        '
        Me.btnSelectAll.Location = New System.Drawing.Point(64, 520)
        Me.btnSelectAll.Name = "btnSelectAll"
        Me.btnSelectAll.Size = New System.Drawing.Size(79, 23)
        Me.btnSelectAll.TabIndex = 2
        Me.btnSelectAll.Text = "Select All"
        Me.btnSelectAll.UseVisualStyleBackColor = True
        '
        'btnSelectnone
        '
        Me.btnSelectnone.Location = New System.Drawing.Point(200, 520)
        Me.btnSelectnone.Name = "btnSelectnone"
        Me.btnSelectnone.Size = New System.Drawing.Size(79, 23)
        Me.btnSelectnone.TabIndex = 3
        Me.btnSelectnone.Text = "Select None"
        Me.btnSelectnone.UseVisualStyleBackColor = True
        '
        'MirrorForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(674, 551)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnSelectnone)
        Me.Controls.Add(Me.btnSelectAll)
        Me.Controls.Add(Me.SaveButton)
        Me.Controls.Add(Me.MirrorGrid)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "myAvailableDataConfiguration"
        Me.Text = "myAvailableDataConfiguration"
        CType(Me.MirrorGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MirrorDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MirrorGrid As System.Windows.Forms.DataGridView
    Friend WithEvents MirrorDataSet As DataMirrorForPt_Demo.MirroredDataDataSet
    Friend WithEvents BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataToMirrorAdapter As DataMirrorForPt_Demo.MirroredDataDataSetTableAdapters.DataToMirrorTableAdapter
    Friend WithEvents TableAdapterManager As DataMirrorForPt_Demo.MirroredDataDataSetTableAdapters.TableAdapterManager
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents NameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MirrorColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents PathColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ModifiedColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatusColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Private WithEvents btnSelectAll As System.Windows.Forms.Button
    Private WithEvents btnSelectnone As System.Windows.Forms.Button
End Class
