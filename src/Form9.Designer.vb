<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form9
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.btnhome = New System.Windows.Forms.Button()
        Me.btnNew = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.HboekDataSet = New TEXTBOOK.hboekDataSet()
        Me.Table2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Table2TableAdapter = New TEXTBOOK.hboekDataSetTableAdapters.Table2TableAdapter()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Table2BindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.HboekDataSet11 = New TEXTBOOK.hboekDataSet()
        Me.Table2BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.HboekDataSet5 = New TEXTBOOK.hboekDataSet()
        Me.Table2TableAdapter1 = New TEXTBOOK.hboekDataSetTableAdapters.Table2TableAdapter()
        Me.HboekDataSet2 = New TEXTBOOK.hboekDataSet()
        Me.HboekDataSet2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HboekDataSet1 = New TEXTBOOK.hboekDataSet()
        Me.HboekDataSet1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HboekDataSet3 = New TEXTBOOK.hboekDataSet()
        Me.HboekDataSet3BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HboekDataSet5BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Table2TableAdapter2 = New TEXTBOOK.hboekDataSetTableAdapters.Table2TableAdapter()
        Me.HandboekDataSet2 = New TEXTBOOK.handboekDataSet()
        Me.HandboekDataSet2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LEARNERDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PHASEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GRADEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLASSNAME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SUBJECTDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CEMISDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TEXTBOOKDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NUMDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Q1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LQ1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DQ1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Q2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LQ2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DQ2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Q3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LQ3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DQ3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Q4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LQ4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DQ4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ISSUEDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RETURNDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox1.SuspendLayout()
        CType(Me.HboekDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Table2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Table2BindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HboekDataSet11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Table2BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HboekDataSet5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HboekDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HboekDataSet2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HboekDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HboekDataSet1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HboekDataSet3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HboekDataSet3BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HboekDataSet5BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HandboekDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HandboekDataSet2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.btnSave)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.btnhome)
        Me.GroupBox1.Controls.Add(Me.btnNew)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox1.Location = New System.Drawing.Point(126, 54)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(895, 79)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
        '
        'btnSave
        '
        Me.btnSave.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnSave.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnSave.FlatAppearance.BorderSize = 2
        Me.btnSave.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Yellow
        Me.btnSave.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Location = New System.Drawing.Point(407, 24)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(181, 49)
        Me.btnSave.TabIndex = 2
        Me.btnSave.Text = "SAVE"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.FlatAppearance.BorderSize = 2
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Yellow
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(31, 19)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(127, 49)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "BROWSE FILE"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'btnhome
        '
        Me.btnhome.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnhome.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnhome.FlatAppearance.BorderSize = 2
        Me.btnhome.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Yellow
        Me.btnhome.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.btnhome.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnhome.Location = New System.Drawing.Point(624, 24)
        Me.btnhome.Name = "btnhome"
        Me.btnhome.Size = New System.Drawing.Size(181, 49)
        Me.btnhome.TabIndex = 3
        Me.btnhome.Text = "HOME"
        Me.btnhome.UseVisualStyleBackColor = False
        '
        'btnNew
        '
        Me.btnNew.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnNew.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnNew.FlatAppearance.BorderSize = 2
        Me.btnNew.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Yellow
        Me.btnNew.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.btnNew.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNew.Location = New System.Drawing.Point(187, 19)
        Me.btnNew.Name = "btnNew"
        Me.btnNew.Size = New System.Drawing.Size(181, 49)
        Me.btnNew.TabIndex = 1
        Me.btnNew.Text = "NEW"
        Me.btnNew.UseVisualStyleBackColor = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'HboekDataSet
        '
        Me.HboekDataSet.DataSetName = "hboekDataSet"
        Me.HboekDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Table2BindingSource
        '
        Me.Table2BindingSource.DataMember = "Table2"
        Me.Table2BindingSource.DataSource = Me.HboekDataSet
        '
        'Table2TableAdapter
        '
        Me.Table2TableAdapter.ClearBeforeFill = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.LEARNERDataGridViewTextBoxColumn, Me.PHASEDataGridViewTextBoxColumn, Me.GRADEDataGridViewTextBoxColumn, Me.CLASSNAME, Me.SUBJECTDataGridViewTextBoxColumn, Me.CEMISDataGridViewTextBoxColumn, Me.TEXTBOOKDataGridViewTextBoxColumn, Me.NUMDataGridViewTextBoxColumn, Me.Q1DataGridViewTextBoxColumn, Me.LQ1DataGridViewTextBoxColumn, Me.DQ1DataGridViewTextBoxColumn, Me.Q2DataGridViewTextBoxColumn, Me.LQ2DataGridViewTextBoxColumn, Me.DQ2DataGridViewTextBoxColumn, Me.Q3DataGridViewTextBoxColumn, Me.LQ3DataGridViewTextBoxColumn, Me.DQ3DataGridViewTextBoxColumn, Me.Q4DataGridViewTextBoxColumn, Me.LQ4DataGridViewTextBoxColumn, Me.DQ4DataGridViewTextBoxColumn, Me.ISSUEDDataGridViewTextBoxColumn, Me.RETURNDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.Table2BindingSource2
        Me.DataGridView1.Location = New System.Drawing.Point(12, 161)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.Size = New System.Drawing.Size(1283, 497)
        Me.DataGridView1.TabIndex = 8
        '
        'Table2BindingSource2
        '
        Me.Table2BindingSource2.DataMember = "Table2"
        Me.Table2BindingSource2.DataSource = Me.HboekDataSet11
        '
        'HboekDataSet11
        '
        Me.HboekDataSet11.DataSetName = "hboekDataSet1"
        Me.HboekDataSet11.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Table2BindingSource1
        '
        Me.Table2BindingSource1.DataMember = "Table2"
        Me.Table2BindingSource1.DataSource = Me.HboekDataSet5
        '
        'HboekDataSet5
        '
        Me.HboekDataSet5.DataSetName = "hboekDataSet5"
        Me.HboekDataSet5.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Table2TableAdapter1
        '
        Me.Table2TableAdapter1.ClearBeforeFill = True
        '
        'HboekDataSet2
        '
        Me.HboekDataSet2.DataSetName = "hboekDataSet2"
        Me.HboekDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'HboekDataSet2BindingSource
        '
        Me.HboekDataSet2BindingSource.DataSource = Me.HboekDataSet2
        Me.HboekDataSet2BindingSource.Position = 0
        '
        'HboekDataSet1
        '
        Me.HboekDataSet1.DataSetName = "hboekDataSet"
        Me.HboekDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'HboekDataSet1BindingSource
        '
        Me.HboekDataSet1BindingSource.DataSource = Me.HboekDataSet1
        Me.HboekDataSet1BindingSource.Position = 0
        '
        'HboekDataSet3
        '
        Me.HboekDataSet3.DataSetName = "hboekDataSet3"
        Me.HboekDataSet3.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'HboekDataSet3BindingSource
        '
        Me.HboekDataSet3BindingSource.DataSource = Me.HboekDataSet3
        Me.HboekDataSet3BindingSource.Position = 0
        '
        'HboekDataSet5BindingSource
        '
        Me.HboekDataSet5BindingSource.DataSource = Me.HboekDataSet5
        Me.HboekDataSet5BindingSource.Position = 0
        '
        'Table2TableAdapter2
        '
        Me.Table2TableAdapter2.ClearBeforeFill = True
        '
        'HandboekDataSet2
        '
        Me.HandboekDataSet2.DataSetName = "handboekDataSet2"
        Me.HandboekDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'HandboekDataSet2BindingSource
        '
        Me.HandboekDataSet2BindingSource.DataSource = Me.HandboekDataSet2
        Me.HandboekDataSet2BindingSource.Position = 0
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.Width = 40
        '
        'LEARNERDataGridViewTextBoxColumn
        '
        Me.LEARNERDataGridViewTextBoxColumn.DataPropertyName = "LEARNER"
        Me.LEARNERDataGridViewTextBoxColumn.HeaderText = "LEARNER"
        Me.LEARNERDataGridViewTextBoxColumn.Name = "LEARNERDataGridViewTextBoxColumn"
        '
        'PHASEDataGridViewTextBoxColumn
        '
        Me.PHASEDataGridViewTextBoxColumn.DataPropertyName = "PHASE"
        Me.PHASEDataGridViewTextBoxColumn.HeaderText = "PHASE"
        Me.PHASEDataGridViewTextBoxColumn.Name = "PHASEDataGridViewTextBoxColumn"
        '
        'GRADEDataGridViewTextBoxColumn
        '
        Me.GRADEDataGridViewTextBoxColumn.DataPropertyName = "GRADE"
        Me.GRADEDataGridViewTextBoxColumn.HeaderText = "GRADE"
        Me.GRADEDataGridViewTextBoxColumn.Name = "GRADEDataGridViewTextBoxColumn"
        '
        'CLASSNAME
        '
        Me.CLASSNAME.DataPropertyName = "CLASSNAME"
        Me.CLASSNAME.HeaderText = "CLASSNAME"
        Me.CLASSNAME.Name = "CLASSNAME"
        '
        'SUBJECTDataGridViewTextBoxColumn
        '
        Me.SUBJECTDataGridViewTextBoxColumn.DataPropertyName = "SUBJECT"
        Me.SUBJECTDataGridViewTextBoxColumn.HeaderText = "SUBJECT"
        Me.SUBJECTDataGridViewTextBoxColumn.Name = "SUBJECTDataGridViewTextBoxColumn"
        '
        'CEMISDataGridViewTextBoxColumn
        '
        Me.CEMISDataGridViewTextBoxColumn.DataPropertyName = "CEMIS"
        Me.CEMISDataGridViewTextBoxColumn.HeaderText = "CEMIS"
        Me.CEMISDataGridViewTextBoxColumn.Name = "CEMISDataGridViewTextBoxColumn"
        '
        'TEXTBOOKDataGridViewTextBoxColumn
        '
        Me.TEXTBOOKDataGridViewTextBoxColumn.DataPropertyName = "TEXTBOOK"
        Me.TEXTBOOKDataGridViewTextBoxColumn.HeaderText = "TEXTBOOK"
        Me.TEXTBOOKDataGridViewTextBoxColumn.Name = "TEXTBOOKDataGridViewTextBoxColumn"
        '
        'NUMDataGridViewTextBoxColumn
        '
        Me.NUMDataGridViewTextBoxColumn.DataPropertyName = "NUM"
        Me.NUMDataGridViewTextBoxColumn.HeaderText = "NUM"
        Me.NUMDataGridViewTextBoxColumn.Name = "NUMDataGridViewTextBoxColumn"
        Me.NUMDataGridViewTextBoxColumn.Width = 35
        '
        'Q1DataGridViewTextBoxColumn
        '
        Me.Q1DataGridViewTextBoxColumn.DataPropertyName = "Q1"
        Me.Q1DataGridViewTextBoxColumn.HeaderText = "Q1"
        Me.Q1DataGridViewTextBoxColumn.Name = "Q1DataGridViewTextBoxColumn"
        Me.Q1DataGridViewTextBoxColumn.Width = 30
        '
        'LQ1DataGridViewTextBoxColumn
        '
        Me.LQ1DataGridViewTextBoxColumn.DataPropertyName = "LQ1"
        Me.LQ1DataGridViewTextBoxColumn.HeaderText = "LQ1"
        Me.LQ1DataGridViewTextBoxColumn.Name = "LQ1DataGridViewTextBoxColumn"
        Me.LQ1DataGridViewTextBoxColumn.Width = 30
        '
        'DQ1DataGridViewTextBoxColumn
        '
        Me.DQ1DataGridViewTextBoxColumn.DataPropertyName = "DQ1"
        Me.DQ1DataGridViewTextBoxColumn.HeaderText = "DQ1"
        Me.DQ1DataGridViewTextBoxColumn.Name = "DQ1DataGridViewTextBoxColumn"
        Me.DQ1DataGridViewTextBoxColumn.Width = 30
        '
        'Q2DataGridViewTextBoxColumn
        '
        Me.Q2DataGridViewTextBoxColumn.DataPropertyName = "Q2"
        Me.Q2DataGridViewTextBoxColumn.HeaderText = "Q2"
        Me.Q2DataGridViewTextBoxColumn.Name = "Q2DataGridViewTextBoxColumn"
        Me.Q2DataGridViewTextBoxColumn.Width = 30
        '
        'LQ2DataGridViewTextBoxColumn
        '
        Me.LQ2DataGridViewTextBoxColumn.DataPropertyName = "LQ2"
        Me.LQ2DataGridViewTextBoxColumn.HeaderText = "LQ2"
        Me.LQ2DataGridViewTextBoxColumn.Name = "LQ2DataGridViewTextBoxColumn"
        Me.LQ2DataGridViewTextBoxColumn.Width = 30
        '
        'DQ2DataGridViewTextBoxColumn
        '
        Me.DQ2DataGridViewTextBoxColumn.DataPropertyName = "DQ2"
        Me.DQ2DataGridViewTextBoxColumn.HeaderText = "DQ2"
        Me.DQ2DataGridViewTextBoxColumn.Name = "DQ2DataGridViewTextBoxColumn"
        Me.DQ2DataGridViewTextBoxColumn.Width = 30
        '
        'Q3DataGridViewTextBoxColumn
        '
        Me.Q3DataGridViewTextBoxColumn.DataPropertyName = "Q3"
        Me.Q3DataGridViewTextBoxColumn.HeaderText = "Q3"
        Me.Q3DataGridViewTextBoxColumn.Name = "Q3DataGridViewTextBoxColumn"
        Me.Q3DataGridViewTextBoxColumn.Width = 30
        '
        'LQ3DataGridViewTextBoxColumn
        '
        Me.LQ3DataGridViewTextBoxColumn.DataPropertyName = "LQ3"
        Me.LQ3DataGridViewTextBoxColumn.HeaderText = "LQ3"
        Me.LQ3DataGridViewTextBoxColumn.Name = "LQ3DataGridViewTextBoxColumn"
        Me.LQ3DataGridViewTextBoxColumn.Width = 30
        '
        'DQ3DataGridViewTextBoxColumn
        '
        Me.DQ3DataGridViewTextBoxColumn.DataPropertyName = "DQ3"
        Me.DQ3DataGridViewTextBoxColumn.HeaderText = "DQ3"
        Me.DQ3DataGridViewTextBoxColumn.Name = "DQ3DataGridViewTextBoxColumn"
        Me.DQ3DataGridViewTextBoxColumn.Width = 30
        '
        'Q4DataGridViewTextBoxColumn
        '
        Me.Q4DataGridViewTextBoxColumn.DataPropertyName = "Q4"
        Me.Q4DataGridViewTextBoxColumn.HeaderText = "Q4"
        Me.Q4DataGridViewTextBoxColumn.Name = "Q4DataGridViewTextBoxColumn"
        Me.Q4DataGridViewTextBoxColumn.Width = 30
        '
        'LQ4DataGridViewTextBoxColumn
        '
        Me.LQ4DataGridViewTextBoxColumn.DataPropertyName = "LQ4"
        Me.LQ4DataGridViewTextBoxColumn.HeaderText = "LQ4"
        Me.LQ4DataGridViewTextBoxColumn.Name = "LQ4DataGridViewTextBoxColumn"
        Me.LQ4DataGridViewTextBoxColumn.Width = 30
        '
        'DQ4DataGridViewTextBoxColumn
        '
        Me.DQ4DataGridViewTextBoxColumn.DataPropertyName = "DQ4"
        Me.DQ4DataGridViewTextBoxColumn.HeaderText = "DQ4"
        Me.DQ4DataGridViewTextBoxColumn.Name = "DQ4DataGridViewTextBoxColumn"
        Me.DQ4DataGridViewTextBoxColumn.Width = 30
        '
        'ISSUEDDataGridViewTextBoxColumn
        '
        Me.ISSUEDDataGridViewTextBoxColumn.DataPropertyName = "ISSUED"
        Me.ISSUEDDataGridViewTextBoxColumn.HeaderText = "ISSUED"
        Me.ISSUEDDataGridViewTextBoxColumn.Name = "ISSUEDDataGridViewTextBoxColumn"
        Me.ISSUEDDataGridViewTextBoxColumn.Width = 80
        '
        'RETURNDataGridViewTextBoxColumn
        '
        Me.RETURNDataGridViewTextBoxColumn.DataPropertyName = "RETURN"
        Me.RETURNDataGridViewTextBoxColumn.HeaderText = "RETURN"
        Me.RETURNDataGridViewTextBoxColumn.Name = "RETURNDataGridViewTextBoxColumn"
        Me.RETURNDataGridViewTextBoxColumn.Width = 80
        '
        'Form9
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1284, 1005)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.GroupBox1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form9"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.HboekDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Table2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Table2BindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HboekDataSet11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Table2BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HboekDataSet5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HboekDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HboekDataSet2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HboekDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HboekDataSet1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HboekDataSet3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HboekDataSet3BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HboekDataSet5BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HandboekDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HandboekDataSet2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents btnSave As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents btnhome As Button
    Friend WithEvents btnNew As Button
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents HboekDataSet As hboekDataSet
    Friend WithEvents Table2BindingSource As BindingSource
    Friend WithEvents Table2TableAdapter As hboekDataSetTableAdapters.Table2TableAdapter
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents LOSTDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DAMAGEDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents HboekDataSet5 As hboekDataSet
    Friend WithEvents Table2BindingSource1 As BindingSource
    Friend WithEvents Table2TableAdapter1 As hboekDataSetTableAdapters.Table2TableAdapter
    Friend WithEvents HboekDataSet3BindingSource As BindingSource
    Friend WithEvents HboekDataSet3 As hboekDataSet
    Friend WithEvents HandboekDataSet2 As handboekDataSet
    Friend WithEvents HandboekDataSet2BindingSource As BindingSource
    Friend WithEvents HboekDataSet2 As hboekDataSet
    Friend WithEvents HboekDataSet2BindingSource As BindingSource
    Friend WithEvents HboekDataSet1 As hboekDataSet
    Friend WithEvents HboekDataSet1BindingSource As BindingSource
    Friend WithEvents HboekDataSet5BindingSource As BindingSource
    Friend WithEvents TEXTBNUMDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents LOSTQ1DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DAMAGEQ1DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents LOSTQ2DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DAMAGEQ2DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents LOSTQ3DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DAMAGEQ3DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents LOSTQ4DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DAMAGEQ4DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents HboekDataSet11 As hboekDataSet
    Friend WithEvents Table2BindingSource2 As BindingSource
    Friend WithEvents Table2TableAdapter2 As hboekDataSetTableAdapters.Table2TableAdapter
    Friend WithEvents IDDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents LEARNERDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents PHASEDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents GRADEDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CLASSNAME As DataGridViewTextBoxColumn
    Friend WithEvents SUBJECTDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CEMISDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TEXTBOOKDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents NUMDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents Q1DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents LQ1DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DQ1DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents Q2DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents LQ2DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DQ2DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents Q3DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents LQ3DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DQ3DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents Q4DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents LQ4DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DQ4DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ISSUEDDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents RETURNDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
End Class
