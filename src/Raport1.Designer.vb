<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Raport1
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
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.DataSet1 = New TEXTBOOK.DataSet1()
        Me.DataSet1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.BACKToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EXITToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HandboekDataSet11 = New TEXTBOOK.handboekDataSet1()
        Me.Table1BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Table1TableAdapter1 = New TEXTBOOK.handboekDataSet1TableAdapters.Table1TableAdapter()
        Me.HandboekDataSet1BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.handboekDataSet1 = New TEXTBOOK.handboekDataSet()
        Me.HandboekDataSet1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Table1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Table1TableAdapter = New TEXTBOOK.handboekDataSetTableAdapters.Table1TableAdapter()
        Me.HandboekDataSet2 = New TEXTBOOK.handboekDataSet()
        Me.HandboekDataSet2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.HandboekDataSet11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Table1BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HandboekDataSet1BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.handboekDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HandboekDataSet1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Table1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HandboekDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HandboekDataSet2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        ReportDataSource1.Name = "handboekDataSet"
        ReportDataSource1.Value = Me.Table1BindingSource1
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "TEXTBOOK.Report1.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(-78, 27)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.ServerReport.BearerToken = Nothing
        Me.ReportViewer1.Size = New System.Drawing.Size(1050, 743)
        Me.ReportViewer1.TabIndex = 0
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataSet1BindingSource
        '
        Me.DataSet1BindingSource.DataSource = Me.DataSet1
        Me.DataSet1BindingSource.Position = 0
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BACKToolStripMenuItem, Me.EXITToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(984, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'BACKToolStripMenuItem
        '
        Me.BACKToolStripMenuItem.Name = "BACKToolStripMenuItem"
        Me.BACKToolStripMenuItem.Size = New System.Drawing.Size(49, 20)
        Me.BACKToolStripMenuItem.Text = "BACK"
        '
        'EXITToolStripMenuItem
        '
        Me.EXITToolStripMenuItem.Name = "EXITToolStripMenuItem"
        Me.EXITToolStripMenuItem.Size = New System.Drawing.Size(41, 20)
        Me.EXITToolStripMenuItem.Text = "EXIT"
        '
        'HandboekDataSet11
        '
        Me.HandboekDataSet11.DataSetName = "handboekDataSet1"
        Me.HandboekDataSet11.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Table1BindingSource1
        '
        Me.Table1BindingSource1.DataMember = "Table1"
        Me.Table1BindingSource1.DataSource = Me.HandboekDataSet11
        '
        'Table1TableAdapter1
        '
        Me.Table1TableAdapter1.ClearBeforeFill = True
        '
        'HandboekDataSet1BindingSource1
        '
        Me.HandboekDataSet1BindingSource1.DataSource = Me.handboekDataSet1
        Me.HandboekDataSet1BindingSource1.Position = 0
        '
        'handboekDataSet1
        '
        Me.handboekDataSet1.DataSetName = "handboekDataSet1"
        Me.handboekDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'HandboekDataSet1BindingSource
        '
        Me.HandboekDataSet1BindingSource.DataSource = Me.handboekDataSet1
        Me.HandboekDataSet1BindingSource.Position = 0
        '
        'Table1BindingSource
        '
        Me.Table1BindingSource.DataMember = "Table1"
        Me.Table1BindingSource.DataSource = Me.handboekDataSet1
        '
        'Table1TableAdapter
        '
        Me.Table1TableAdapter.ClearBeforeFill = True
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
        'Raport1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.ClientSize = New System.Drawing.Size(984, 761)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Raport1"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.HandboekDataSet11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Table1BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HandboekDataSet1BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.handboekDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HandboekDataSet1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Table1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HandboekDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HandboekDataSet2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents Table1BindingSource As BindingSource
    Friend WithEvents handboekDataSet1 As handboekDataSet
    Friend WithEvents Table1TableAdapter As handboekDataSetTableAdapters.Table1TableAdapter
    Friend WithEvents DataSet1 As DataSet1
    Friend WithEvents DataSet1BindingSource As BindingSource
    Friend WithEvents HandboekDataSet1BindingSource As BindingSource
    Friend WithEvents HandboekDataSet2 As handboekDataSet
    Friend WithEvents HandboekDataSet2BindingSource As BindingSource
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents BACKToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents EXITToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents HandboekDataSet1BindingSource1 As BindingSource
    Friend WithEvents HandboekDataSet11 As handboekDataSet1
    Friend WithEvents Table1BindingSource1 As BindingSource
    Friend WithEvents Table1TableAdapter1 As handboekDataSet1TableAdapters.Table1TableAdapter
End Class
