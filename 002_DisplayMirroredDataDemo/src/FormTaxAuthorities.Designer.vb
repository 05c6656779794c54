<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormTaxAuthorities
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
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.RefreshToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.LastModifiedDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LastUpdateCounterDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GUIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.VendorIndexDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AccountIndexDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TaxBasisDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TaxChangeAtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TaxUsesFormulaDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.Rate2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TaxAuthorityIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MenuStrip1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RefreshToolStripMenuItem, Me.CloseToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(665, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'RefreshToolStripMenuItem
        '
        Me.RefreshToolStripMenuItem.Name = "RefreshToolStripMenuItem"
        Me.RefreshToolStripMenuItem.Size = New System.Drawing.Size(57, 20)
        Me.RefreshToolStripMenuItem.Text = "Refresh"
        '
        'CloseToolStripMenuItem
        '
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        Me.CloseToolStripMenuItem.Size = New System.Drawing.Size(45, 20)
        Me.CloseToolStripMenuItem.Text = "Close"
        '
        'DataGridView1
        '
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TaxAuthorityIDDataGridViewTextBoxColumn, Me.NameDataGridViewTextBoxColumn, Me.RateDataGridViewTextBoxColumn, Me.Rate2DataGridViewTextBoxColumn, Me.TaxUsesFormulaDataGridViewCheckBoxColumn, Me.TaxChangeAtDataGridViewTextBoxColumn, Me.TaxBasisDataGridViewTextBoxColumn, Me.AccountIndexDataGridViewTextBoxColumn, Me.VendorIndexDataGridViewTextBoxColumn, Me.GUIDDataGridViewTextBoxColumn, Me.LastUpdateCounterDataGridViewTextBoxColumn, Me.LastModifiedDataGridViewTextBoxColumn})
        Me.DataGridView1.Location = New System.Drawing.Point(10, 35)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(643, 258)
        Me.DataGridView1.TabIndex = 1
        '
        'LastModifiedDataGridViewTextBoxColumn
        '
        Me.LastModifiedDataGridViewTextBoxColumn.DataPropertyName = "LastModified"
        Me.LastModifiedDataGridViewTextBoxColumn.HeaderText = "LastModified"
        Me.LastModifiedDataGridViewTextBoxColumn.Name = "LastModifiedDataGridViewTextBoxColumn"
        '
        'LastUpdateCounterDataGridViewTextBoxColumn
        '
        Me.LastUpdateCounterDataGridViewTextBoxColumn.DataPropertyName = "LastUpdateCounter"
        Me.LastUpdateCounterDataGridViewTextBoxColumn.HeaderText = "LastUpdateCounter"
        Me.LastUpdateCounterDataGridViewTextBoxColumn.Name = "LastUpdateCounterDataGridViewTextBoxColumn"
        '
        'GUIDDataGridViewTextBoxColumn
        '
        Me.GUIDDataGridViewTextBoxColumn.DataPropertyName = "GUID"
        Me.GUIDDataGridViewTextBoxColumn.HeaderText = "GUID"
        Me.GUIDDataGridViewTextBoxColumn.Name = "GUIDDataGridViewTextBoxColumn"
        '
        'VendorIndexDataGridViewTextBoxColumn
        '
        Me.VendorIndexDataGridViewTextBoxColumn.DataPropertyName = "VendorIndex"
        Me.VendorIndexDataGridViewTextBoxColumn.HeaderText = "VendorIndex"
        Me.VendorIndexDataGridViewTextBoxColumn.Name = "VendorIndexDataGridViewTextBoxColumn"
        '
        'AccountIndexDataGridViewTextBoxColumn
        '
        Me.AccountIndexDataGridViewTextBoxColumn.DataPropertyName = "AccountIndex"
        Me.AccountIndexDataGridViewTextBoxColumn.HeaderText = "AccountIndex"
        Me.AccountIndexDataGridViewTextBoxColumn.Name = "AccountIndexDataGridViewTextBoxColumn"
        '
        'TaxBasisDataGridViewTextBoxColumn
        '
        Me.TaxBasisDataGridViewTextBoxColumn.DataPropertyName = "TaxBasis"
        Me.TaxBasisDataGridViewTextBoxColumn.HeaderText = "TaxBasis"
        Me.TaxBasisDataGridViewTextBoxColumn.Name = "TaxBasisDataGridViewTextBoxColumn"
        '
        'TaxChangeAtDataGridViewTextBoxColumn
        '
        Me.TaxChangeAtDataGridViewTextBoxColumn.DataPropertyName = "TaxChangeAt"
        Me.TaxChangeAtDataGridViewTextBoxColumn.HeaderText = "TaxChangeAt"
        Me.TaxChangeAtDataGridViewTextBoxColumn.Name = "TaxChangeAtDataGridViewTextBoxColumn"
        '
        'TaxUsesFormulaDataGridViewCheckBoxColumn
        '
        Me.TaxUsesFormulaDataGridViewCheckBoxColumn.DataPropertyName = "TaxUsesFormula"
        Me.TaxUsesFormulaDataGridViewCheckBoxColumn.HeaderText = "TaxUsesFormula"
        Me.TaxUsesFormulaDataGridViewCheckBoxColumn.Name = "TaxUsesFormulaDataGridViewCheckBoxColumn"
        '
        'Rate2DataGridViewTextBoxColumn
        '
        Me.Rate2DataGridViewTextBoxColumn.DataPropertyName = "Rate2"
        Me.Rate2DataGridViewTextBoxColumn.HeaderText = "Rate2"
        Me.Rate2DataGridViewTextBoxColumn.Name = "Rate2DataGridViewTextBoxColumn"
        '
        'RateDataGridViewTextBoxColumn
        '
        Me.RateDataGridViewTextBoxColumn.DataPropertyName = "Rate"
        Me.RateDataGridViewTextBoxColumn.HeaderText = "Rate"
        Me.RateDataGridViewTextBoxColumn.Name = "RateDataGridViewTextBoxColumn"
        '
        'NameDataGridViewTextBoxColumn
        '
        Me.NameDataGridViewTextBoxColumn.DataPropertyName = "Name"
        Me.NameDataGridViewTextBoxColumn.HeaderText = "Name"
        Me.NameDataGridViewTextBoxColumn.Name = "NameDataGridViewTextBoxColumn"
        '
        'TaxAuthorityIDDataGridViewTextBoxColumn
        '
        Me.TaxAuthorityIDDataGridViewTextBoxColumn.DataPropertyName = "TaxAuthorityID"
        Me.TaxAuthorityIDDataGridViewTextBoxColumn.HeaderText = "TaxAuthorityID"
        Me.TaxAuthorityIDDataGridViewTextBoxColumn.Name = "TaxAuthorityIDDataGridViewTextBoxColumn"
        '
        'FormTaxAuthorities
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(665, 307)
        Me.ControlBox = False
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "FormTaxAuthorities"
        Me.Text = "Tax Authorities"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents RefreshToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents TaxAuthorityIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rate2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TaxUsesFormulaDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents TaxChangeAtDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TaxBasisDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AccountIndexDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VendorIndexDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GUIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LastUpdateCounterDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LastModifiedDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
