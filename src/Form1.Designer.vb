<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.txtInputPath = New System.Windows.Forms.TextBox()
        Me.btnRead = New System.Windows.Forms.Button()
        Me.btnBrowse = New System.Windows.Forms.Button()
        Me.DataSet1 = New System.Data.DataSet()
        Me.tbl_data = New System.Data.DataTable()
        Me.DataColumn1 = New System.Data.DataColumn()
        Me.DataColumn2 = New System.Data.DataColumn()
        Me.DataColumn3 = New System.Data.DataColumn()
        Me.DataColumn4 = New System.Data.DataColumn()
        Me.DataColumn5 = New System.Data.DataColumn()
        Me.DataColumn6 = New System.Data.DataColumn()
        Me.DataColumn7 = New System.Data.DataColumn()
        Me.DataColumn8 = New System.Data.DataColumn()
        Me.DataColumn9 = New System.Data.DataColumn()
        Me.DataColumn10 = New System.Data.DataColumn()
        Me.DataColumn11 = New System.Data.DataColumn()
        Me.DataColumn12 = New System.Data.DataColumn()
        Me.dgvData = New System.Windows.Forms.DataGridView()
        Me.Column1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column11DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column12DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmdLoad = New System.Windows.Forms.Button()
        Me.cmdSync = New System.Windows.Forms.Button()
        Me.rtxtInputEditor = New System.Windows.Forms.RichTextBox()
        Me.btnRefresh = New System.Windows.Forms.Button()
        Me.btnBrowseEngine = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtAEMEngineLocation = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cmdRun = New System.Windows.Forms.Button()
        Me.cmdSaveEditor = New System.Windows.Forms.Button()
        Me.cmdSaveEditorBySync = New System.Windows.Forms.Button()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbl_data, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtInputPath
        '
        Me.txtInputPath.Font = New System.Drawing.Font("Consolas", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInputPath.Location = New System.Drawing.Point(311, 7)
        Me.txtInputPath.Name = "txtInputPath"
        Me.txtInputPath.Size = New System.Drawing.Size(571, 23)
        Me.txtInputPath.TabIndex = 3
        '
        'btnRead
        '
        Me.btnRead.Font = New System.Drawing.Font("Consolas", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRead.Location = New System.Drawing.Point(1067, 122)
        Me.btnRead.Name = "btnRead"
        Me.btnRead.Size = New System.Drawing.Size(104, 23)
        Me.btnRead.TabIndex = 5
        Me.btnRead.Text = "Read"
        Me.btnRead.UseVisualStyleBackColor = True
        '
        'btnBrowse
        '
        Me.btnBrowse.Font = New System.Drawing.Font("Consolas", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBrowse.Location = New System.Drawing.Point(230, 7)
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.Size = New System.Drawing.Size(75, 23)
        Me.btnBrowse.TabIndex = 4
        Me.btnBrowse.Text = "Browse"
        Me.btnBrowse.UseVisualStyleBackColor = True
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.tbl_data})
        '
        'tbl_data
        '
        Me.tbl_data.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.DataColumn11, Me.DataColumn12})
        Me.tbl_data.TableName = "tbl_data"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "Column1"
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "Column2"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "Column3"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "Column4"
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "Column5"
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "Column6"
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "Column7"
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "Column8"
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "Column9"
        '
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "Column10"
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "Column11"
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "Column12"
        '
        'dgvData
        '
        Me.dgvData.AllowDrop = True
        Me.dgvData.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Transparent
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Bookman Old Style", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        Me.dgvData.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvData.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgvData.AutoGenerateColumns = False
        Me.dgvData.BackgroundColor = System.Drawing.Color.Black
        Me.dgvData.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvData.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Raised
        Me.dgvData.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        Me.dgvData.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvData.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1DataGridViewTextBoxColumn, Me.Column2DataGridViewTextBoxColumn, Me.Column3DataGridViewTextBoxColumn, Me.Column4DataGridViewTextBoxColumn, Me.Column5DataGridViewTextBoxColumn, Me.Column6DataGridViewTextBoxColumn, Me.Column7DataGridViewTextBoxColumn, Me.Column8DataGridViewTextBoxColumn, Me.Column9DataGridViewTextBoxColumn, Me.Column10DataGridViewTextBoxColumn, Me.Column11DataGridViewTextBoxColumn, Me.Column12DataGridViewTextBoxColumn})
        Me.dgvData.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgvData.DataMember = "tbl_data"
        Me.dgvData.DataSource = Me.DataSet1
        Me.dgvData.GridColor = System.Drawing.SystemColors.ActiveCaption
        Me.dgvData.Location = New System.Drawing.Point(1065, 163)
        Me.dgvData.Name = "dgvData"
        Me.dgvData.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvData.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvData.Size = New System.Drawing.Size(950, 794)
        Me.dgvData.TabIndex = 6
        '
        'Column1DataGridViewTextBoxColumn
        '
        Me.Column1DataGridViewTextBoxColumn.DataPropertyName = "Column1"
        Me.Column1DataGridViewTextBoxColumn.HeaderText = "Column1"
        Me.Column1DataGridViewTextBoxColumn.Name = "Column1DataGridViewTextBoxColumn"
        Me.Column1DataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column1DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column1DataGridViewTextBoxColumn.Width = 74
        '
        'Column2DataGridViewTextBoxColumn
        '
        Me.Column2DataGridViewTextBoxColumn.DataPropertyName = "Column2"
        Me.Column2DataGridViewTextBoxColumn.HeaderText = "Column2"
        Me.Column2DataGridViewTextBoxColumn.Name = "Column2DataGridViewTextBoxColumn"
        Me.Column2DataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column2DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column2DataGridViewTextBoxColumn.Width = 74
        '
        'Column3DataGridViewTextBoxColumn
        '
        Me.Column3DataGridViewTextBoxColumn.DataPropertyName = "Column3"
        Me.Column3DataGridViewTextBoxColumn.HeaderText = "Column3"
        Me.Column3DataGridViewTextBoxColumn.Name = "Column3DataGridViewTextBoxColumn"
        Me.Column3DataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column3DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column3DataGridViewTextBoxColumn.Width = 74
        '
        'Column4DataGridViewTextBoxColumn
        '
        Me.Column4DataGridViewTextBoxColumn.DataPropertyName = "Column4"
        Me.Column4DataGridViewTextBoxColumn.HeaderText = "Column4"
        Me.Column4DataGridViewTextBoxColumn.Name = "Column4DataGridViewTextBoxColumn"
        Me.Column4DataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column4DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column4DataGridViewTextBoxColumn.Width = 74
        '
        'Column5DataGridViewTextBoxColumn
        '
        Me.Column5DataGridViewTextBoxColumn.DataPropertyName = "Column5"
        Me.Column5DataGridViewTextBoxColumn.HeaderText = "Column5"
        Me.Column5DataGridViewTextBoxColumn.Name = "Column5DataGridViewTextBoxColumn"
        Me.Column5DataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column5DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column5DataGridViewTextBoxColumn.Width = 74
        '
        'Column6DataGridViewTextBoxColumn
        '
        Me.Column6DataGridViewTextBoxColumn.DataPropertyName = "Column6"
        Me.Column6DataGridViewTextBoxColumn.HeaderText = "Column6"
        Me.Column6DataGridViewTextBoxColumn.Name = "Column6DataGridViewTextBoxColumn"
        Me.Column6DataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column6DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column6DataGridViewTextBoxColumn.Width = 74
        '
        'Column7DataGridViewTextBoxColumn
        '
        Me.Column7DataGridViewTextBoxColumn.DataPropertyName = "Column7"
        Me.Column7DataGridViewTextBoxColumn.HeaderText = "Column7"
        Me.Column7DataGridViewTextBoxColumn.Name = "Column7DataGridViewTextBoxColumn"
        Me.Column7DataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column7DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column7DataGridViewTextBoxColumn.Width = 74
        '
        'Column8DataGridViewTextBoxColumn
        '
        Me.Column8DataGridViewTextBoxColumn.DataPropertyName = "Column8"
        Me.Column8DataGridViewTextBoxColumn.HeaderText = "Column8"
        Me.Column8DataGridViewTextBoxColumn.Name = "Column8DataGridViewTextBoxColumn"
        Me.Column8DataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column8DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column8DataGridViewTextBoxColumn.Width = 74
        '
        'Column9DataGridViewTextBoxColumn
        '
        Me.Column9DataGridViewTextBoxColumn.DataPropertyName = "Column9"
        Me.Column9DataGridViewTextBoxColumn.HeaderText = "Column9"
        Me.Column9DataGridViewTextBoxColumn.Name = "Column9DataGridViewTextBoxColumn"
        Me.Column9DataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column9DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column9DataGridViewTextBoxColumn.Width = 74
        '
        'Column10DataGridViewTextBoxColumn
        '
        Me.Column10DataGridViewTextBoxColumn.DataPropertyName = "Column10"
        Me.Column10DataGridViewTextBoxColumn.HeaderText = "Column10"
        Me.Column10DataGridViewTextBoxColumn.Name = "Column10DataGridViewTextBoxColumn"
        Me.Column10DataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column10DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column10DataGridViewTextBoxColumn.Width = 80
        '
        'Column11DataGridViewTextBoxColumn
        '
        Me.Column11DataGridViewTextBoxColumn.DataPropertyName = "Column11"
        Me.Column11DataGridViewTextBoxColumn.HeaderText = "Column11"
        Me.Column11DataGridViewTextBoxColumn.Name = "Column11DataGridViewTextBoxColumn"
        Me.Column11DataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column11DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column11DataGridViewTextBoxColumn.Width = 80
        '
        'Column12DataGridViewTextBoxColumn
        '
        Me.Column12DataGridViewTextBoxColumn.DataPropertyName = "Column12"
        Me.Column12DataGridViewTextBoxColumn.HeaderText = "Column12"
        Me.Column12DataGridViewTextBoxColumn.Name = "Column12DataGridViewTextBoxColumn"
        Me.Column12DataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column12DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column12DataGridViewTextBoxColumn.Width = 80
        '
        'btnSave
        '
        Me.btnSave.Font = New System.Drawing.Font("Consolas", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Location = New System.Drawing.Point(1327, 123)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 7
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(1065, 148)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 12)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Grid Editor"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 148)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(94, 16)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Text Editor"
        '
        'cmdLoad
        '
        Me.cmdLoad.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdLoad.Location = New System.Drawing.Point(888, 7)
        Me.cmdLoad.Name = "cmdLoad"
        Me.cmdLoad.Size = New System.Drawing.Size(173, 30)
        Me.cmdLoad.TabIndex = 11
        Me.cmdLoad.Text = "Load"
        Me.cmdLoad.UseVisualStyleBackColor = True
        '
        'cmdSync
        '
        Me.cmdSync.Location = New System.Drawing.Point(970, 163)
        Me.cmdSync.Name = "cmdSync"
        Me.cmdSync.Size = New System.Drawing.Size(89, 23)
        Me.cmdSync.TabIndex = 12
        Me.cmdSync.Text = "<==Sync==>"
        Me.cmdSync.UseVisualStyleBackColor = True
        '
        'rtxtInputEditor
        '
        Me.rtxtInputEditor.BackColor = System.Drawing.Color.Black
        Me.rtxtInputEditor.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rtxtInputEditor.ForeColor = System.Drawing.Color.White
        Me.rtxtInputEditor.Location = New System.Drawing.Point(14, 163)
        Me.rtxtInputEditor.Name = "rtxtInputEditor"
        Me.rtxtInputEditor.Size = New System.Drawing.Size(950, 797)
        Me.rtxtInputEditor.TabIndex = 13
        Me.rtxtInputEditor.Text = ""
        '
        'btnRefresh
        '
        Me.btnRefresh.Location = New System.Drawing.Point(1196, 123)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(89, 23)
        Me.btnRefresh.TabIndex = 14
        Me.btnRefresh.Text = "Refresh"
        Me.btnRefresh.UseVisualStyleBackColor = True
        '
        'btnBrowseEngine
        '
        Me.btnBrowseEngine.Font = New System.Drawing.Font("Consolas", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBrowseEngine.Location = New System.Drawing.Point(230, 42)
        Me.btnBrowseEngine.Name = "btnBrowseEngine"
        Me.btnBrowseEngine.Size = New System.Drawing.Size(75, 23)
        Me.btnBrowseEngine.TabIndex = 15
        Me.btnBrowseEngine.Text = "Browse"
        Me.btnBrowseEngine.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(12, 11)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(93, 22)
        Me.Label3.TabIndex = 16
        Me.Label3.Text = "Input File "
        '
        'txtAEMEngineLocation
        '
        Me.txtAEMEngineLocation.Font = New System.Drawing.Font("Consolas", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAEMEngineLocation.Location = New System.Drawing.Point(311, 43)
        Me.txtAEMEngineLocation.Name = "txtAEMEngineLocation"
        Me.txtAEMEngineLocation.Size = New System.Drawing.Size(571, 23)
        Me.txtAEMEngineLocation.TabIndex = 17
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(12, 43)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(200, 22)
        Me.Label4.TabIndex = 18
        Me.Label4.Text = "Set ZENRATOR-AEM Engine "
        '
        'cmdRun
        '
        Me.cmdRun.Font = New System.Drawing.Font("Arial Narrow", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRun.Location = New System.Drawing.Point(888, 43)
        Me.cmdRun.Name = "cmdRun"
        Me.cmdRun.Size = New System.Drawing.Size(173, 117)
        Me.cmdRun.TabIndex = 19
        Me.cmdRun.Text = "RUN"
        Me.cmdRun.UseVisualStyleBackColor = True
        '
        'cmdSaveEditor
        '
        Me.cmdSaveEditor.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdSaveEditor.Location = New System.Drawing.Point(709, 73)
        Me.cmdSaveEditor.Name = "cmdSaveEditor"
        Me.cmdSaveEditor.Size = New System.Drawing.Size(173, 84)
        Me.cmdSaveEditor.TabIndex = 20
        Me.cmdSaveEditor.Text = "Save Editor"
        Me.cmdSaveEditor.UseVisualStyleBackColor = True
        '
        'cmdSaveEditorBySync
        '
        Me.cmdSaveEditorBySync.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdSaveEditorBySync.Location = New System.Drawing.Point(970, 192)
        Me.cmdSaveEditorBySync.Name = "cmdSaveEditorBySync"
        Me.cmdSaveEditorBySync.Size = New System.Drawing.Size(91, 42)
        Me.cmdSaveEditorBySync.TabIndex = 21
        Me.cmdSaveEditorBySync.Text = "Save Editor"
        Me.cmdSaveEditorBySync.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AllowDrop = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.ClientSize = New System.Drawing.Size(1092, 1114)
        Me.Controls.Add(Me.cmdSaveEditorBySync)
        Me.Controls.Add(Me.cmdSaveEditor)
        Me.Controls.Add(Me.cmdRun)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtAEMEngineLocation)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.btnBrowseEngine)
        Me.Controls.Add(Me.btnRefresh)
        Me.Controls.Add(Me.rtxtInputEditor)
        Me.Controls.Add(Me.cmdSync)
        Me.Controls.Add(Me.cmdLoad)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.dgvData)
        Me.Controls.Add(Me.txtInputPath)
        Me.Controls.Add(Me.btnRead)
        Me.Controls.Add(Me.btnBrowse)
        Me.DoubleBuffered = True
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Text = "ZENRATOR-AEM Input Editor"
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbl_data, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtInputPath As TextBox
    Friend WithEvents btnRead As Button
    Friend WithEvents btnBrowse As Button
    Friend WithEvents DataSet1 As DataSet
    Friend WithEvents tbl_data As DataTable
    Friend WithEvents DataColumn1 As DataColumn
    Friend WithEvents DataColumn2 As DataColumn
    Friend WithEvents DataColumn3 As DataColumn
    Friend WithEvents DataColumn4 As DataColumn
    Friend WithEvents DataColumn5 As DataColumn
    Friend WithEvents DataColumn6 As DataColumn
    Friend WithEvents DataColumn7 As DataColumn
    Friend WithEvents DataColumn8 As DataColumn
    Friend WithEvents DataColumn9 As DataColumn
    Friend WithEvents DataColumn10 As DataColumn
    Friend WithEvents DataColumn11 As DataColumn
    Friend WithEvents DataColumn12 As DataColumn
    Friend WithEvents dgvData As DataGridView
    Friend WithEvents Column1DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents Column2DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents Column3DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents Column4DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents Column5DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents Column6DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents Column7DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents Column8DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents Column9DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents Column10DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents Column11DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents Column12DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents btnSave As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents cmdLoad As Button
    Friend WithEvents cmdSync As Button
    Friend WithEvents rtxtInputEditor As RichTextBox
    Friend WithEvents btnRefresh As Button
    Friend WithEvents btnBrowseEngine As Button
    Friend WithEvents Label3 As Label
    Friend WithEvents txtAEMEngineLocation As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents cmdRun As Button
    Friend WithEvents cmdSaveEditor As Button
    Friend WithEvents cmdSaveEditorBySync As Button
End Class
