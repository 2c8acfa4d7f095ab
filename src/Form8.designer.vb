<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form8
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
        Me.txtid = New System.Windows.Forms.TextBox()
        Me.LBLID = New System.Windows.Forms.Label()
        Me.btnexcel = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.txtLearner = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmbPhase = New System.Windows.Forms.ComboBox()
        Me.cmbGrade = New System.Windows.Forms.ComboBox()
        Me.cmbClassname = New System.Windows.Forms.ComboBox()
        Me.cmbSubject = New System.Windows.Forms.ComboBox()
        Me.txtCemis = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtTextbook = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtNUM = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtQ1 = New System.Windows.Forms.TextBox()
        Me.txtQ2 = New System.Windows.Forms.TextBox()
        Me.txtQ4 = New System.Windows.Forms.TextBox()
        Me.txtQ3 = New System.Windows.Forms.TextBox()
        Me.txtLQ1 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtDQ1 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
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
        Me.Table2BindingSource4 = New System.Windows.Forms.BindingSource(Me.components)
        Me.HboekDataSet21 = New TEXTBOOK.hboekDataSet()
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.btnNew = New System.Windows.Forms.Button()
        Me.btnUpdate = New System.Windows.Forms.Button()
        Me.btninsert = New System.Windows.Forms.Button()
        Me.btnBackup = New System.Windows.Forms.Button()
        Me.btnReport = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.txtLQ2 = New System.Windows.Forms.TextBox()
        Me.txtLQ3 = New System.Windows.Forms.TextBox()
        Me.txtLQ4 = New System.Windows.Forms.TextBox()
        Me.txtDQ2 = New System.Windows.Forms.TextBox()
        Me.txtDQ3 = New System.Windows.Forms.TextBox()
        Me.txtDQ4 = New System.Windows.Forms.TextBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.BACKToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.btnissued = New System.Windows.Forms.Button()
        Me.txtissued = New System.Windows.Forms.TextBox()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.txtreturn = New System.Windows.Forms.TextBox()
        Me.btnreturn = New System.Windows.Forms.Button()
        Me.btnreturnall = New System.Windows.Forms.Button()
        Me.searchTimer = New System.Windows.Forms.Timer(Me.components)
        Me.Table2BindingSource3 = New System.Windows.Forms.BindingSource(Me.components)
        Me.HboekDataSet6 = New TEXTBOOK.hboekDataSet()
        Me.Table2BindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.HboekDataSet4 = New TEXTBOOK.hboekDataSet()
        Me.HboekDataSet3 = New TEXTBOOK.hboekDataSet()
        Me.Table2BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Table2TableAdapter1 = New TEXTBOOK.hboekDataSetTableAdapters.Table2TableAdapter()
        Me.Table2TableAdapter2 = New TEXTBOOK.hboekDataSetTableAdapters.Table2TableAdapter()
        Me.Table2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HboekDataSet = New TEXTBOOK.hboekDataSet()
        Me.Table2TableAdapter = New TEXTBOOK.hboekDataSetTableAdapters.Table2TableAdapter()
        Me.HboekDataSetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HboekDataSet2 = New TEXTBOOK.hboekDataSet()
        Me.HboekDataSet2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HboekDataSet2BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.HboekDataSet2BindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Table2TableAdapter3 = New TEXTBOOK.hboekDataSetTableAdapters.Table2TableAdapter()
        Me.Table2TableAdapter4 = New TEXTBOOK.hboekDataSetTableAdapters.Table2TableAdapter()
        Me.CheckedListBox1 = New System.Windows.Forms.CheckedListBox()
        Me.btnReset = New System.Windows.Forms.Button()
        Me.HandboekDataSet2 = New TEXTBOOK.handboekDataSet()
        Me.HandboekDataSet2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnExport = New System.Windows.Forms.Button()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Table2BindingSource4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HboekDataSet21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.Table2BindingSource3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HboekDataSet6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Table2BindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HboekDataSet4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HboekDataSet3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Table2BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Table2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HboekDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HboekDataSetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HboekDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HboekDataSet2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HboekDataSet2BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HboekDataSet2BindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HandboekDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HandboekDataSet2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtid
        '
        Me.txtid.Location = New System.Drawing.Point(198, 77)
        Me.txtid.MaxLength = 10
        Me.txtid.Name = "txtid"
        Me.txtid.Size = New System.Drawing.Size(68, 20)
        Me.txtid.TabIndex = 22
        '
        'LBLID
        '
        Me.LBLID.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.LBLID.AutoSize = True
        Me.LBLID.Location = New System.Drawing.Point(34, 83)
        Me.LBLID.Name = "LBLID"
        Me.LBLID.Size = New System.Drawing.Size(18, 13)
        Me.LBLID.TabIndex = 23
        Me.LBLID.Text = "ID"
        '
        'btnexcel
        '
        Me.btnexcel.BackColor = System.Drawing.Color.Yellow
        Me.btnexcel.Location = New System.Drawing.Point(332, 456)
        Me.btnexcel.Name = "btnexcel"
        Me.btnexcel.Size = New System.Drawing.Size(105, 47)
        Me.btnexcel.TabIndex = 53
        Me.btnexcel.Text = "IMPORT EXCEL"
        Me.btnexcel.UseVisualStyleBackColor = False
        '
        'btnExit
        '
        Me.btnExit.BackColor = System.Drawing.Color.Red
        Me.btnExit.ForeColor = System.Drawing.Color.White
        Me.btnExit.Location = New System.Drawing.Point(922, 446)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(105, 41)
        Me.btnExit.TabIndex = 52
        Me.btnExit.Text = "Exit"
        Me.btnExit.UseVisualStyleBackColor = False
        '
        'txtLearner
        '
        Me.txtLearner.Location = New System.Drawing.Point(218, 140)
        Me.txtLearner.MaxLength = 250
        Me.txtLearner.Name = "txtLearner"
        Me.txtLearner.Size = New System.Drawing.Size(219, 20)
        Me.txtLearner.TabIndex = 54
        '
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(34, 140)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(58, 13)
        Me.Label1.TabIndex = 55
        Me.Label1.Text = "LEARNER"
        '
        'cmbPhase
        '
        Me.cmbPhase.FormattingEnabled = True
        Me.cmbPhase.Location = New System.Drawing.Point(37, 191)
        Me.cmbPhase.Name = "cmbPhase"
        Me.cmbPhase.Size = New System.Drawing.Size(112, 21)
        Me.cmbPhase.TabIndex = 56
        '
        'cmbGrade
        '
        Me.cmbGrade.FormattingEnabled = True
        Me.cmbGrade.Location = New System.Drawing.Point(178, 191)
        Me.cmbGrade.Name = "cmbGrade"
        Me.cmbGrade.Size = New System.Drawing.Size(112, 21)
        Me.cmbGrade.TabIndex = 57
        '
        'cmbClassname
        '
        Me.cmbClassname.FormattingEnabled = True
        Me.cmbClassname.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J"})
        Me.cmbClassname.Location = New System.Drawing.Point(324, 191)
        Me.cmbClassname.Name = "cmbClassname"
        Me.cmbClassname.Size = New System.Drawing.Size(112, 21)
        Me.cmbClassname.TabIndex = 58
        '
        'cmbSubject
        '
        Me.cmbSubject.FormattingEnabled = True
        Me.cmbSubject.Location = New System.Drawing.Point(37, 240)
        Me.cmbSubject.Name = "cmbSubject"
        Me.cmbSubject.Size = New System.Drawing.Size(400, 21)
        Me.cmbSubject.TabIndex = 59
        '
        'txtCemis
        '
        Me.txtCemis.Location = New System.Drawing.Point(218, 337)
        Me.txtCemis.MaxLength = 14
        Me.txtCemis.Name = "txtCemis"
        Me.txtCemis.Size = New System.Drawing.Size(219, 20)
        Me.txtCemis.TabIndex = 60
        '
        'Label2
        '
        Me.Label2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(54, 343)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 13)
        Me.Label2.TabIndex = 61
        Me.Label2.Text = "CEMIS"
        '
        'txtTextbook
        '
        Me.txtTextbook.Location = New System.Drawing.Point(754, 80)
        Me.txtTextbook.MaxLength = 250
        Me.txtTextbook.Name = "txtTextbook"
        Me.txtTextbook.Size = New System.Drawing.Size(219, 20)
        Me.txtTextbook.TabIndex = 62
        '
        'Label3
        '
        Me.Label3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(626, 87)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(65, 13)
        Me.Label3.TabIndex = 63
        Me.Label3.Text = "TEXTBOOK"
        '
        'txtNUM
        '
        Me.txtNUM.Location = New System.Drawing.Point(754, 120)
        Me.txtNUM.MaxLength = 7
        Me.txtNUM.Name = "txtNUM"
        Me.txtNUM.Size = New System.Drawing.Size(68, 20)
        Me.txtNUM.TabIndex = 64
        '
        'Label4
        '
        Me.Label4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(630, 127)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(67, 13)
        Me.Label4.TabIndex = 65
        Me.Label4.Text = "TEXTBNUM"
        '
        'txtQ1
        '
        Me.txtQ1.Location = New System.Drawing.Point(625, 272)
        Me.txtQ1.MaxLength = 7
        Me.txtQ1.Name = "txtQ1"
        Me.txtQ1.Size = New System.Drawing.Size(68, 20)
        Me.txtQ1.TabIndex = 66
        '
        'txtQ2
        '
        Me.txtQ2.Location = New System.Drawing.Point(723, 272)
        Me.txtQ2.MaxLength = 7
        Me.txtQ2.Name = "txtQ2"
        Me.txtQ2.Size = New System.Drawing.Size(68, 20)
        Me.txtQ2.TabIndex = 67
        '
        'txtQ4
        '
        Me.txtQ4.Location = New System.Drawing.Point(920, 272)
        Me.txtQ4.MaxLength = 7
        Me.txtQ4.Name = "txtQ4"
        Me.txtQ4.Size = New System.Drawing.Size(68, 20)
        Me.txtQ4.TabIndex = 69
        '
        'txtQ3
        '
        Me.txtQ3.Location = New System.Drawing.Point(822, 272)
        Me.txtQ3.MaxLength = 7
        Me.txtQ3.Name = "txtQ3"
        Me.txtQ3.Size = New System.Drawing.Size(68, 20)
        Me.txtQ3.TabIndex = 68
        '
        'txtLQ1
        '
        Me.txtLQ1.Location = New System.Drawing.Point(629, 330)
        Me.txtLQ1.MaxLength = 7
        Me.txtLQ1.Name = "txtLQ1"
        Me.txtLQ1.Size = New System.Drawing.Size(68, 20)
        Me.txtLQ1.TabIndex = 72
        '
        'Label6
        '
        Me.Label6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(557, 337)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(35, 13)
        Me.Label6.TabIndex = 73
        Me.Label6.Text = "LOST"
        '
        'txtDQ1
        '
        Me.txtDQ1.Location = New System.Drawing.Point(629, 389)
        Me.txtDQ1.MaxLength = 7
        Me.txtDQ1.Name = "txtDQ1"
        Me.txtDQ1.Size = New System.Drawing.Size(68, 20)
        Me.txtDQ1.TabIndex = 74
        '
        'Label7
        '
        Me.Label7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(557, 389)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(53, 13)
        Me.Label7.TabIndex = 75
        Me.Label7.Text = "DAMAGE"
        '
        'Label8
        '
        Me.Label8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(644, 243)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(21, 13)
        Me.Label8.TabIndex = 76
        Me.Label8.Text = "Q1"
        '
        'Label9
        '
        Me.Label9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(743, 243)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(21, 13)
        Me.Label9.TabIndex = 77
        Me.Label9.Text = "Q2"
        '
        'Label10
        '
        Me.Label10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(843, 243)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(21, 13)
        Me.Label10.TabIndex = 78
        Me.Label10.Text = "Q3"
        '
        'Label11
        '
        Me.Label11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(937, 243)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(21, 13)
        Me.Label11.TabIndex = 79
        Me.Label11.Text = "Q4"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Impact", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(468, 21)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(210, 60)
        Me.Label12.TabIndex = 80
        Me.Label12.Text = "LEARNERS"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.LEARNERDataGridViewTextBoxColumn, Me.PHASEDataGridViewTextBoxColumn, Me.GRADEDataGridViewTextBoxColumn, Me.CLASSNAME, Me.SUBJECTDataGridViewTextBoxColumn, Me.CEMISDataGridViewTextBoxColumn, Me.TEXTBOOKDataGridViewTextBoxColumn, Me.NUMDataGridViewTextBoxColumn, Me.Q1DataGridViewTextBoxColumn, Me.LQ1DataGridViewTextBoxColumn, Me.DQ1DataGridViewTextBoxColumn, Me.Q2DataGridViewTextBoxColumn, Me.LQ2DataGridViewTextBoxColumn, Me.DQ2DataGridViewTextBoxColumn, Me.Q3DataGridViewTextBoxColumn, Me.LQ3DataGridViewTextBoxColumn, Me.DQ3DataGridViewTextBoxColumn, Me.Q4DataGridViewTextBoxColumn, Me.LQ4DataGridViewTextBoxColumn, Me.DQ4DataGridViewTextBoxColumn, Me.ISSUEDDataGridViewTextBoxColumn, Me.RETURNDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.Table2BindingSource4
        Me.DataGridView1.Location = New System.Drawing.Point(7, 545)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.Size = New System.Drawing.Size(1265, 474)
        Me.DataGridView1.TabIndex = 81
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.Width = 70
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
        Me.PHASEDataGridViewTextBoxColumn.Width = 70
        '
        'GRADEDataGridViewTextBoxColumn
        '
        Me.GRADEDataGridViewTextBoxColumn.DataPropertyName = "GRADE"
        Me.GRADEDataGridViewTextBoxColumn.HeaderText = "GRADE"
        Me.GRADEDataGridViewTextBoxColumn.Name = "GRADEDataGridViewTextBoxColumn"
        Me.GRADEDataGridViewTextBoxColumn.Width = 80
        '
        'CLASSNAME
        '
        Me.CLASSNAME.DataPropertyName = "CLASSNAME"
        Me.CLASSNAME.HeaderText = "CLASSNAME"
        Me.CLASSNAME.Name = "CLASSNAME"
        Me.CLASSNAME.Width = 90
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
        Me.NUMDataGridViewTextBoxColumn.Width = 45
        '
        'Q1DataGridViewTextBoxColumn
        '
        Me.Q1DataGridViewTextBoxColumn.DataPropertyName = "Q1"
        Me.Q1DataGridViewTextBoxColumn.HeaderText = "Q1"
        Me.Q1DataGridViewTextBoxColumn.Name = "Q1DataGridViewTextBoxColumn"
        Me.Q1DataGridViewTextBoxColumn.Width = 28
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
        Me.Q2DataGridViewTextBoxColumn.Width = 28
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
        Me.DQ2DataGridViewTextBoxColumn.Width = 33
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
        Me.LQ3DataGridViewTextBoxColumn.Width = 33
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
        Me.DQ4DataGridViewTextBoxColumn.Width = 33
        '
        'ISSUEDDataGridViewTextBoxColumn
        '
        Me.ISSUEDDataGridViewTextBoxColumn.DataPropertyName = "ISSUED"
        Me.ISSUEDDataGridViewTextBoxColumn.HeaderText = "ISSUED"
        Me.ISSUEDDataGridViewTextBoxColumn.Name = "ISSUEDDataGridViewTextBoxColumn"
        Me.ISSUEDDataGridViewTextBoxColumn.Width = 70
        '
        'RETURNDataGridViewTextBoxColumn
        '
        Me.RETURNDataGridViewTextBoxColumn.DataPropertyName = "RETURN"
        Me.RETURNDataGridViewTextBoxColumn.HeaderText = "RETURN"
        Me.RETURNDataGridViewTextBoxColumn.Name = "RETURNDataGridViewTextBoxColumn"
        Me.RETURNDataGridViewTextBoxColumn.Width = 80
        '
        'Table2BindingSource4
        '
        Me.Table2BindingSource4.DataMember = "Table2"
        Me.Table2BindingSource4.DataSource = Me.HboekDataSet21
        '
        'HboekDataSet21
        '
        Me.HboekDataSet21.DataSetName = "hboekDataSet2"
        Me.HboekDataSet21.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnSearch
        '
        Me.btnSearch.Location = New System.Drawing.Point(629, 446)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(263, 34)
        Me.btnSearch.TabIndex = 86
        Me.btnSearch.Text = "SEARCH BY TITLE OR GRADE"
        Me.btnSearch.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.BackColor = System.Drawing.Color.Yellow
        Me.btnDelete.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnDelete.Location = New System.Drawing.Point(232, 389)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(102, 36)
        Me.btnDelete.TabIndex = 85
        Me.btnDelete.Text = "DELETE"
        Me.btnDelete.UseVisualStyleBackColor = False
        '
        'btnNew
        '
        Me.btnNew.BackColor = System.Drawing.Color.Yellow
        Me.btnNew.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnNew.Location = New System.Drawing.Point(150, 389)
        Me.btnNew.Name = "btnNew"
        Me.btnNew.Size = New System.Drawing.Size(67, 36)
        Me.btnNew.TabIndex = 84
        Me.btnNew.Text = "NEW"
        Me.btnNew.UseVisualStyleBackColor = False
        '
        'btnUpdate
        '
        Me.btnUpdate.BackColor = System.Drawing.Color.Yellow
        Me.btnUpdate.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnUpdate.Location = New System.Drawing.Point(351, 389)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(85, 36)
        Me.btnUpdate.TabIndex = 83
        Me.btnUpdate.Text = "UPDATE"
        Me.btnUpdate.UseVisualStyleBackColor = False
        '
        'btninsert
        '
        Me.btninsert.BackColor = System.Drawing.Color.Yellow
        Me.btninsert.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btninsert.Location = New System.Drawing.Point(41, 389)
        Me.btninsert.Name = "btninsert"
        Me.btninsert.Size = New System.Drawing.Size(80, 36)
        Me.btninsert.TabIndex = 82
        Me.btninsert.Text = "INSERT"
        Me.btninsert.UseVisualStyleBackColor = False
        '
        'btnBackup
        '
        Me.btnBackup.BackColor = System.Drawing.Color.Yellow
        Me.btnBackup.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnBackup.Location = New System.Drawing.Point(207, 456)
        Me.btnBackup.Name = "btnBackup"
        Me.btnBackup.Size = New System.Drawing.Size(119, 47)
        Me.btnBackup.TabIndex = 89
        Me.btnBackup.Text = "BACKUP\RESTORE"
        Me.btnBackup.UseVisualStyleBackColor = False
        '
        'btnReport
        '
        Me.btnReport.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnReport.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnReport.Location = New System.Drawing.Point(87, 456)
        Me.btnReport.Name = "btnReport"
        Me.btnReport.Size = New System.Drawing.Size(114, 47)
        Me.btnReport.TabIndex = 88
        Me.btnReport.Text = "REPORT"
        Me.btnReport.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Yellow
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(41, 456)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(40, 47)
        Me.Button1.TabIndex = 90
        Me.Button1.Text = "<<"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 5000
        '
        'txtLQ2
        '
        Me.txtLQ2.Location = New System.Drawing.Point(725, 330)
        Me.txtLQ2.MaxLength = 7
        Me.txtLQ2.Name = "txtLQ2"
        Me.txtLQ2.Size = New System.Drawing.Size(68, 20)
        Me.txtLQ2.TabIndex = 91
        '
        'txtLQ3
        '
        Me.txtLQ3.Location = New System.Drawing.Point(824, 334)
        Me.txtLQ3.MaxLength = 7
        Me.txtLQ3.Name = "txtLQ3"
        Me.txtLQ3.Size = New System.Drawing.Size(68, 20)
        Me.txtLQ3.TabIndex = 92
        '
        'txtLQ4
        '
        Me.txtLQ4.Location = New System.Drawing.Point(922, 337)
        Me.txtLQ4.MaxLength = 7
        Me.txtLQ4.Name = "txtLQ4"
        Me.txtLQ4.Size = New System.Drawing.Size(68, 20)
        Me.txtLQ4.TabIndex = 93
        '
        'txtDQ2
        '
        Me.txtDQ2.Location = New System.Drawing.Point(725, 386)
        Me.txtDQ2.MaxLength = 7
        Me.txtDQ2.Name = "txtDQ2"
        Me.txtDQ2.Size = New System.Drawing.Size(68, 20)
        Me.txtDQ2.TabIndex = 94
        '
        'txtDQ3
        '
        Me.txtDQ3.Location = New System.Drawing.Point(824, 389)
        Me.txtDQ3.MaxLength = 7
        Me.txtDQ3.Name = "txtDQ3"
        Me.txtDQ3.Size = New System.Drawing.Size(68, 20)
        Me.txtDQ3.TabIndex = 95
        '
        'txtDQ4
        '
        Me.txtDQ4.Location = New System.Drawing.Point(922, 386)
        Me.txtDQ4.MaxLength = 7
        Me.txtDQ4.Name = "txtDQ4"
        Me.txtDQ4.Size = New System.Drawing.Size(68, 20)
        Me.txtDQ4.TabIndex = 96
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BACKToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1272, 24)
        Me.MenuStrip1.TabIndex = 97
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'BACKToolStripMenuItem
        '
        Me.BACKToolStripMenuItem.Name = "BACKToolStripMenuItem"
        Me.BACKToolStripMenuItem.Size = New System.Drawing.Size(49, 20)
        Me.BACKToolStripMenuItem.Text = "BACK"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(37, 284)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(180, 20)
        Me.DateTimePicker1.TabIndex = 98
        '
        'btnissued
        '
        Me.btnissued.Location = New System.Drawing.Point(232, 282)
        Me.btnissued.Name = "btnissued"
        Me.btnissued.Size = New System.Drawing.Size(85, 28)
        Me.btnissued.TabIndex = 99
        Me.btnissued.Text = "Issued"
        Me.btnissued.UseVisualStyleBackColor = True
        '
        'txtissued
        '
        Me.txtissued.Location = New System.Drawing.Point(332, 278)
        Me.txtissued.Name = "txtissued"
        Me.txtissued.Size = New System.Drawing.Size(104, 20)
        Me.txtissued.TabIndex = 100
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Location = New System.Drawing.Point(628, 168)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(203, 20)
        Me.DateTimePicker2.TabIndex = 101
        '
        'txtreturn
        '
        Me.txtreturn.Location = New System.Drawing.Point(629, 208)
        Me.txtreturn.Name = "txtreturn"
        Me.txtreturn.Size = New System.Drawing.Size(104, 20)
        Me.txtreturn.TabIndex = 102
        '
        'btnreturn
        '
        Me.btnreturn.Location = New System.Drawing.Point(846, 166)
        Me.btnreturn.Name = "btnreturn"
        Me.btnreturn.Size = New System.Drawing.Size(85, 28)
        Me.btnreturn.TabIndex = 103
        Me.btnreturn.Text = "Return"
        Me.btnreturn.UseVisualStyleBackColor = True
        '
        'btnreturnall
        '
        Me.btnreturnall.Location = New System.Drawing.Point(846, 203)
        Me.btnreturnall.Name = "btnreturnall"
        Me.btnreturnall.Size = New System.Drawing.Size(85, 28)
        Me.btnreturnall.TabIndex = 104
        Me.btnreturnall.Text = "Return All"
        Me.btnreturnall.UseVisualStyleBackColor = True
        '
        'Table2BindingSource3
        '
        Me.Table2BindingSource3.DataMember = "Table2"
        Me.Table2BindingSource3.DataSource = Me.HboekDataSet6
        '
        'HboekDataSet6
        '
        Me.HboekDataSet6.DataSetName = "hboekDataSet6"
        Me.HboekDataSet6.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Table2BindingSource2
        '
        Me.Table2BindingSource2.DataMember = "Table2"
        Me.Table2BindingSource2.DataSource = Me.HboekDataSet4
        '
        'HboekDataSet4
        '
        Me.HboekDataSet4.DataSetName = "hboekDataSet4"
        Me.HboekDataSet4.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'HboekDataSet3
        '
        Me.HboekDataSet3.DataSetName = "hboekDataSet3"
        Me.HboekDataSet3.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Table2BindingSource1
        '
        Me.Table2BindingSource1.DataMember = "Table2"
        Me.Table2BindingSource1.DataSource = Me.HboekDataSet3
        '
        'Table2TableAdapter1
        '
        Me.Table2TableAdapter1.ClearBeforeFill = True
        '
        'Table2TableAdapter2
        '
        Me.Table2TableAdapter2.ClearBeforeFill = True
        '
        'Table2BindingSource
        '
        Me.Table2BindingSource.DataMember = "Table2"
        Me.Table2BindingSource.DataSource = Me.HboekDataSet
        '
        'HboekDataSet
        '
        Me.HboekDataSet.DataSetName = "hboekDataSet"
        Me.HboekDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Table2TableAdapter
        '
        Me.Table2TableAdapter.ClearBeforeFill = True
        '
        'HboekDataSetBindingSource
        '
        Me.HboekDataSetBindingSource.DataSource = Me.HboekDataSet
        Me.HboekDataSetBindingSource.Position = 0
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
        'HboekDataSet2BindingSource1
        '
        Me.HboekDataSet2BindingSource1.DataSource = Me.HboekDataSet2
        Me.HboekDataSet2BindingSource1.Position = 0
        '
        'HboekDataSet2BindingSource2
        '
        Me.HboekDataSet2BindingSource2.DataSource = Me.HboekDataSet2
        Me.HboekDataSet2BindingSource2.Position = 0
        '
        'Table2TableAdapter3
        '
        Me.Table2TableAdapter3.ClearBeforeFill = True
        '
        'Table2TableAdapter4
        '
        Me.Table2TableAdapter4.ClearBeforeFill = True
        '
        'CheckedListBox1
        '
        Me.CheckedListBox1.FormattingEnabled = True
        Me.CheckedListBox1.Location = New System.Drawing.Point(1021, 81)
        Me.CheckedListBox1.Name = "CheckedListBox1"
        Me.CheckedListBox1.Size = New System.Drawing.Size(143, 19)
        Me.CheckedListBox1.TabIndex = 105
        '
        'btnReset
        '
        Me.btnReset.BackColor = System.Drawing.Color.Lime
        Me.btnReset.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReset.ForeColor = System.Drawing.Color.Magenta
        Me.btnReset.Location = New System.Drawing.Point(459, 456)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(105, 47)
        Me.btnReset.TabIndex = 106
        Me.btnReset.Text = "Reset"
        Me.btnReset.UseVisualStyleBackColor = False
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
        'btnExport
        '
        Me.btnExport.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnExport.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnExport.Location = New System.Drawing.Point(459, 386)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(85, 36)
        Me.btnExport.TabIndex = 107
        Me.btnExport.Text = "EXPORT"
        Me.btnExport.UseVisualStyleBackColor = False
        '
        'Form8
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1272, 1005)
        Me.Controls.Add(Me.btnExport)
        Me.Controls.Add(Me.btnReset)
        Me.Controls.Add(Me.CheckedListBox1)
        Me.Controls.Add(Me.btnreturnall)
        Me.Controls.Add(Me.btnreturn)
        Me.Controls.Add(Me.txtreturn)
        Me.Controls.Add(Me.DateTimePicker2)
        Me.Controls.Add(Me.txtissued)
        Me.Controls.Add(Me.btnissued)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.txtDQ4)
        Me.Controls.Add(Me.txtDQ3)
        Me.Controls.Add(Me.txtDQ2)
        Me.Controls.Add(Me.txtLQ4)
        Me.Controls.Add(Me.txtLQ3)
        Me.Controls.Add(Me.txtLQ2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btnBackup)
        Me.Controls.Add(Me.btnReport)
        Me.Controls.Add(Me.btnSearch)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnNew)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.btninsert)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtDQ1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtLQ1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtQ4)
        Me.Controls.Add(Me.txtQ3)
        Me.Controls.Add(Me.txtQ2)
        Me.Controls.Add(Me.txtQ1)
        Me.Controls.Add(Me.txtNUM)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtTextbook)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtCemis)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cmbSubject)
        Me.Controls.Add(Me.cmbClassname)
        Me.Controls.Add(Me.cmbGrade)
        Me.Controls.Add(Me.cmbPhase)
        Me.Controls.Add(Me.txtLearner)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnexcel)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.txtid)
        Me.Controls.Add(Me.LBLID)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form8"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Table2BindingSource4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HboekDataSet21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.Table2BindingSource3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HboekDataSet6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Table2BindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HboekDataSet4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HboekDataSet3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Table2BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Table2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HboekDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HboekDataSetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HboekDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HboekDataSet2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HboekDataSet2BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HboekDataSet2BindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HandboekDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HandboekDataSet2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents txtid As System.Windows.Forms.TextBox
    Friend WithEvents LBLID As System.Windows.Forms.Label
    Friend WithEvents btnexcel As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents txtLearner As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbPhase As System.Windows.Forms.ComboBox
    Friend WithEvents cmbGrade As System.Windows.Forms.ComboBox
    Friend WithEvents cmbClassname As System.Windows.Forms.ComboBox
    Friend WithEvents cmbSubject As System.Windows.Forms.ComboBox
    Friend WithEvents txtCemis As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtTextbook As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtNUM As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtQ1 As System.Windows.Forms.TextBox
    Friend WithEvents txtQ2 As System.Windows.Forms.TextBox
    Friend WithEvents txtQ4 As System.Windows.Forms.TextBox
    Friend WithEvents txtQ3 As System.Windows.Forms.TextBox
    Friend WithEvents txtLQ1 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtDQ1 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents HboekDataSet As TEXTBOOK.hboekDataSet
    Friend WithEvents Table2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Table2TableAdapter As TEXTBOOK.hboekDataSetTableAdapters.Table2TableAdapter
    Friend WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnNew As System.Windows.Forms.Button
    Friend WithEvents btnUpdate As System.Windows.Forms.Button
    Friend WithEvents btninsert As System.Windows.Forms.Button
    Friend WithEvents btnBackup As System.Windows.Forms.Button
    Friend WithEvents btnReport As System.Windows.Forms.Button
    Friend WithEvents DAMAGEDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LOSTDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents txtLQ2 As System.Windows.Forms.TextBox
    Friend WithEvents txtLQ3 As System.Windows.Forms.TextBox
    Friend WithEvents txtLQ4 As System.Windows.Forms.TextBox
    Friend WithEvents txtDQ2 As System.Windows.Forms.TextBox
    Friend WithEvents txtDQ3 As System.Windows.Forms.TextBox
    Friend WithEvents txtDQ4 As System.Windows.Forms.TextBox
    Friend WithEvents HboekDataSet3 As TEXTBOOK.hboekDataSet
    Friend WithEvents Table2BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents Table2TableAdapter1 As TEXTBOOK.hboekDataSetTableAdapters.Table2TableAdapter
    Friend WithEvents HboekDataSet2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HboekDataSet2 As TEXTBOOK.hboekDataSet
    Friend WithEvents HandboekDataSet2 As TEXTBOOK.handboekDataSet
    Friend WithEvents HandboekDataSet2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HboekDataSetBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HboekDataSet4 As TEXTBOOK.hboekDataSet
    Friend WithEvents Table2BindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents Table2TableAdapter2 As TEXTBOOK.hboekDataSetTableAdapters.Table2TableAdapter
    Friend WithEvents TEXTBNUMDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents BACKToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnissued As System.Windows.Forms.Button
    Friend WithEvents txtissued As System.Windows.Forms.TextBox
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtreturn As System.Windows.Forms.TextBox
    Friend WithEvents btnreturn As System.Windows.Forms.Button
    Friend WithEvents btnreturnall As System.Windows.Forms.Button
    Friend WithEvents HboekDataSet2BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents HboekDataSet2BindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents HboekDataSet6 As TEXTBOOK.hboekDataSet
    Friend WithEvents Table2BindingSource3 As System.Windows.Forms.BindingSource
    Friend WithEvents Table2TableAdapter3 As TEXTBOOK.hboekDataSetTableAdapters.Table2TableAdapter
    Friend WithEvents ISSURDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents searchTimer As System.Windows.Forms.Timer
    Friend WithEvents HboekDataSet21 As TEXTBOOK.hboekDataSet
    Friend WithEvents Table2BindingSource4 As System.Windows.Forms.BindingSource
    Friend WithEvents Table2TableAdapter4 As TEXTBOOK.hboekDataSetTableAdapters.Table2TableAdapter
    Friend WithEvents CLASSDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CheckedListBox1 As System.Windows.Forms.CheckedListBox
    Friend WithEvents btnReset As System.Windows.Forms.Button
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LEARNERDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PHASEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GRADEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLASSNAME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SUBJECTDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CEMISDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TEXTBOOKDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NUMDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Q1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LQ1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DQ1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Q2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LQ2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DQ2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Q3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LQ3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DQ3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Q4DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LQ4DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DQ4DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ISSUEDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RETURNDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnExport As System.Windows.Forms.Button

End Class
