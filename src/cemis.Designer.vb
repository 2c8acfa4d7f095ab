<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class cemis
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
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.Table2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HboekDataSet2 = New TEXTBOOK.hboekDataSet()
        Me.HboekDataSet2BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.Table2TableAdapter = New TEXTBOOK.hboekDataSetTableAdapters.Table2TableAdapter()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.BACKToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HboekDataSet2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HboekDataSet1 = New TEXTBOOK.hboekDataSet()
        Me.Table2BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Table2TableAdapter1 = New TEXTBOOK.hboekDataSetTableAdapters.Table2TableAdapter()
        CType(Me.Table2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HboekDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HboekDataSet2BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.HboekDataSet2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HboekDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Table2BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Table2BindingSource
        '
        Me.Table2BindingSource.DataMember = "Table2"
        Me.Table2BindingSource.DataSource = Me.HboekDataSet2
        '
        'HboekDataSet2
        '
        Me.HboekDataSet2.DataSetName = "hboekDataSet2"
        Me.HboekDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'HboekDataSet2BindingSource1
        '
        Me.HboekDataSet2BindingSource1.DataSource = Me.HboekDataSet2
        Me.HboekDataSet2BindingSource1.Position = 0
        '
        'ReportViewer1
        '
        ReportDataSource4.Name = "DataSet1"
        ReportDataSource4.Value = Me.Table2BindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "TEXTBOOK.Report10.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 22)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.ServerReport.BearerToken = Nothing
        Me.ReportViewer1.Size = New System.Drawing.Size(984, 837)
        Me.ReportViewer1.TabIndex = 2
        '
        'Table2TableAdapter
        '
        Me.Table2TableAdapter.ClearBeforeFill = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BACKToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(984, 24)
        Me.MenuStrip1.TabIndex = 14
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'BACKToolStripMenuItem
        '
        Me.BACKToolStripMenuItem.Name = "BACKToolStripMenuItem"
        Me.BACKToolStripMenuItem.Size = New System.Drawing.Size(49, 20)
        Me.BACKToolStripMenuItem.Text = "BACK"
        '
        'HboekDataSet2BindingSource
        '
        Me.HboekDataSet2BindingSource.DataSource = Me.HboekDataSet2
        Me.HboekDataSet2BindingSource.Position = 0
        '
        'HboekDataSet1
        '
        Me.HboekDataSet1.DataSetName = "hboekDataSet1"
        Me.HboekDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Table2BindingSource1
        '
        Me.Table2BindingSource1.DataMember = "Table2"
        Me.Table2BindingSource1.DataSource = Me.HboekDataSet1
        '
        'Table2TableAdapter1
        '
        Me.Table2TableAdapter1.ClearBeforeFill = True
        '
        'cemis
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(984, 761)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "cemis"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.Table2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HboekDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HboekDataSet2BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.HboekDataSet2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HboekDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Table2BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents HboekDataSet2 As hboekDataSet
    Friend WithEvents Table2BindingSource As BindingSource
    Friend WithEvents Table2TableAdapter As hboekDataSetTableAdapters.Table2TableAdapter
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents BACKToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents HboekDataSet2BindingSource As BindingSource
    Friend WithEvents HboekDataSet2BindingSource1 As BindingSource
    Friend WithEvents HboekDataSet1 As hboekDataSet
    Friend WithEvents Table2BindingSource1 As BindingSource
    Friend WithEvents Table2TableAdapter1 As hboekDataSetTableAdapters.Table2TableAdapter
End Class
