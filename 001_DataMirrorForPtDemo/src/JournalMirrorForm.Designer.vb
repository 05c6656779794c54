<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class JournalMirrorForm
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
        Me.JournalGrid = New System.Windows.Forms.DataGridView()
        Me.CodeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescriptionColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MirrorColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.JournalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.JournalDataSet = New DataMirrorForPt_Demo.JrnlDataSet()
        Me.JournalTableAdapter = New DataMirrorForPt_Demo.JrnlDataSetTableAdapters.DataToMirrorJournalsTableAdapter()
        Me.SaveButton = New System.Windows.Forms.Button()
        Me.TableAdapterManager = New DataMirrorForPt_Demo.JrnlDataSetTableAdapters.TableAdapterManager()
        Me.SelectAllButton = New System.Windows.Forms.Button()
        Me.SelectNoneButton = New System.Windows.Forms.Button()
        CType(Me.JournalGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JournalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JournalDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'JournalGrid
        '
        Me.JournalGrid.AllowUserToAddRows = False
        Me.JournalGrid.AllowUserToDeleteRows = False
        Me.JournalGrid.AllowUserToOrderColumns = True
        Me.JournalGrid.AutoGenerateColumns = False
        Me.JournalGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.JournalGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CodeColumn, Me.DescriptionColumn, Me.MirrorColumn})
        Me.JournalGrid.DataSource = Me.JournalBindingSource
        Me.JournalGrid.Location = New System.Drawing.Point(22, 12)
        Me.JournalGrid.Name = "DataGridView1"
        Me.JournalGrid.Size = New System.Drawing.Size(354, 307)
        Me.JournalGrid.TabIndex = 0
        '
        'CodeColumn
        '
        Me.CodeColumn.DataPropertyName = "L0"
        Me.CodeColumn.FillWeight = 60.0!
        Me.CodeColumn.HeaderText = "Ln"
        Me.CodeColumn.Name = "txt0"
        Me.CodeColumn.ReadOnly = True
        Me.CodeColumn.Width = 60
        '
        'DescriptionColumn
        '
        Me.DescriptionColumn.DataPropertyName = "L1"
        Me.DescriptionColumn.FillWeight = 200.0!
        Me.DescriptionColumn.HeaderText = "Text for Ln"
        Me.DescriptionColumn.Name = "txt1"
        Me.DescriptionColumn.ReadOnly = True
        Me.DescriptionColumn.Width = 200
        '
        'MirrorColumn
        '
        Me.MirrorColumn.DataPropertyName = "Mirror"
        Me.MirrorColumn.HeaderText = "Mirror"
        Me.MirrorColumn.Name = "Mirror"
        Me.MirrorColumn.Width = 50
        '
        'JournalBindingSource
        '
        Me.JournalBindingSource.DataMember = "DataToMirrorJournals"
        Me.JournalBindingSource.DataSource = Me.JournalDataSet
        '
        'JournalDataSet
        '
        Me.JournalDataSet.DataSetName = "JrnlDataSet"
        Me.JournalDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'JournalTableAdapter
        '
        Me.JournalTableAdapter.ClearBeforeFill = True
        '
        'SaveButton
        '
        Me.SaveButton.Location = New System.Drawing.Point(312, 338)
        Me.SaveButton.Name = "btnUpdate"
        Me.SaveButton.Size = New System.Drawing.Size(68, 23)
        Me.SaveButton.TabIndex = 2
        Me.SaveButton.Text = "Save"
        Me.SaveButton.UseVisualStyleBackColor = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.DataToMirrorJournalsTableAdapter = Me.JournalTableAdapter
        Me.TableAdapterManager.JrnlHdrDirectDepositDataTableAdapter = Nothing
        Me.TableAdapterManager.JrnlHdrTableAdapter = Nothing
        Me.TableAdapterManager.JrnlRowTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = DataMirrorForPt_Demo.JrnlDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'SelectAllButton
        '
        Me.SelectAllButton.Location = New System.Drawing.Point(44, 338)
        Me.SelectAllButton.Name = "btnSelectAll"
        Me.SelectAllButton.Size = New System.Drawing.Size(75, 23)
        Me.SelectAllButton.TabIndex = 3
        Me.SelectAllButton.Text = "Select All"
        Me.SelectAllButton.UseVisualStyleBackColor = True
        '
        'SelectNoneButton
        '
        Me.SelectNoneButton.Location = New System.Drawing.Point(160, 338)
        Me.SelectNoneButton.Name = "btnSelectNone"
        Me.SelectNoneButton.Size = New System.Drawing.Size(75, 23)
        Me.SelectNoneButton.TabIndex = 4
        Me.SelectNoneButton.Text = "Select None"
        Me.SelectNoneButton.UseVisualStyleBackColor = True
        '
        'JournalMirrorForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(406, 378)
        Me.Controls.Add(Me.SelectNoneButton)
        Me.Controls.Add(Me.SelectAllButton)
        Me.Controls.Add(Me.SaveButton)
        Me.Controls.Add(Me.JournalGrid)
        Me.Name = "JournalMirrorForm"
        Me.Text = "Select/Deselect Journals for Data Mirroring"
        CType(Me.JournalGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JournalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JournalDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents JournalGrid As System.Windows.Forms.DataGridView
    Friend WithEvents JournalBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents JournalDataSet As DataMirrorForPt_Demo.JrnlDataSet
    Friend WithEvents JournalTableAdapter As DataMirrorForPt_Demo.JrnlDataSetTableAdapters.DataToMirrorJournalsTableAdapter
    Friend WithEvents CodeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescriptionColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MirrorColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents TableAdapterManager As DataMirrorForPt_Demo.JrnlDataSetTableAdapters.TableAdapterManager
    Private WithEvents SelectAllButton As System.Windows.Forms.Button
    Private WithEvents SelectNoneButton As System.Windows.Forms.Button
End Class
