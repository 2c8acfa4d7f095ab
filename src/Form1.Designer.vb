Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.LBLID = New System.Windows.Forms.Label()
        Me.txtid = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.cmbphase = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmbgrade = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmbclass = New System.Windows.Forms.ComboBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.cmbsubject = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtcycle = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txttitle = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtdistributor = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtisbn = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtlearners = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txttotal = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtgood = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txttorn = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtneed = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtissued = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.lbldate = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtSearch = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtDeleteCycle = New System.Windows.Forms.TextBox()
        Me.btnDate1 = New System.Windows.Forms.Button()
        Me.btnUpdateReturnDate = New System.Windows.Forms.Button()
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.btnDeleteCycle = New System.Windows.Forms.Button()
        Me.btninsert = New System.Windows.Forms.Button()
        Me.btnUpdate = New System.Windows.Forms.Button()
        Me.btnNew = New System.Windows.Forms.Button()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.btnReport = New System.Windows.Forms.Button()
        Me.btnexcel = New System.Windows.Forms.Button()
        Me.btnBackup = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.btnReset = New System.Windows.Forms.Button()
        Me.btnExport = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.HandboekDataSet = New TEXTBOOK.handboekDataSet()
        Me.HandboekDataSet3 = New TEXTBOOK.handboekDataSet()
        Me.Table1TableAdapter1 = New TEXTBOOK.handboekDataSetTableAdapters.Table1TableAdapter()
        Me.Table1TableAdapter2 = New TEXTBOOK.handboekDataSetTableAdapters.Table1TableAdapter()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.HandboekDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HandboekDataSet3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LBLID
        '
        Me.LBLID.AutoSize = True
        Me.LBLID.Location = New System.Drawing.Point(12, 39)
        Me.LBLID.Name = "LBLID"
        Me.LBLID.Size = New System.Drawing.Size(75, 13)
        Me.LBLID.TabIndex = 0
        Me.LBLID.Text = "ID"
        '
        'txtid
        '
        Me.txtid.Location = New System.Drawing.Point(92, 36)
        Me.txtid.Name = "txtid"
        Me.txtid.Size = New System.Drawing.Size(150, 20)
        Me.txtid.TabIndex = 1
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(12, 67)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(75, 13)
        Me.Label14.TabIndex = 2
        Me.Label14.Text = "PHASE"
        '
        'cmbphase
        '
        Me.cmbphase.Location = New System.Drawing.Point(92, 64)
        Me.cmbphase.Name = "cmbphase"
        Me.cmbphase.Size = New System.Drawing.Size(150, 20)
        Me.cmbphase.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 95)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(75, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "GRADE"
        '
        'cmbgrade
        '
        Me.cmbgrade.Location = New System.Drawing.Point(92, 92)
        Me.cmbgrade.Name = "cmbgrade"
        Me.cmbgrade.Size = New System.Drawing.Size(150, 20)
        Me.cmbgrade.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 123)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(75, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "CLASS"
        '
        'cmbclass
        '
        Me.cmbclass.Location = New System.Drawing.Point(92, 120)
        Me.cmbclass.Name = "cmbclass"
        Me.cmbclass.Size = New System.Drawing.Size(150, 20)
        Me.cmbclass.TabIndex = 7
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(12, 151)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(75, 13)
        Me.Label15.TabIndex = 8
        Me.Label15.Text = "SUBJECT"
        '
        'cmbsubject
        '
        Me.cmbsubject.Location = New System.Drawing.Point(92, 148)
        Me.cmbsubject.Name = "cmbsubject"
        Me.cmbsubject.Size = New System.Drawing.Size(150, 20)
        Me.cmbsubject.TabIndex = 9
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 179)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(75, 13)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "CYCLE"
        '
        'txtcycle
        '
        Me.txtcycle.Location = New System.Drawing.Point(92, 176)
        Me.txtcycle.Name = "txtcycle"
        Me.txtcycle.Size = New System.Drawing.Size(150, 20)
        Me.txtcycle.TabIndex = 11
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(252, 39)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(75, 13)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "TITLE"
        '
        'txttitle
        '
        Me.txttitle.Location = New System.Drawing.Point(332, 36)
        Me.txttitle.Name = "txttitle"
        Me.txttitle.Size = New System.Drawing.Size(150, 20)
        Me.txttitle.TabIndex = 13
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(252, 67)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(75, 13)
        Me.Label11.TabIndex = 14
        Me.Label11.Text = "DISTRIBUTOR"
        '
        'txtdistributor
        '
        Me.txtdistributor.Location = New System.Drawing.Point(332, 64)
        Me.txtdistributor.Name = "txtdistributor"
        Me.txtdistributor.Size = New System.Drawing.Size(150, 20)
        Me.txtdistributor.TabIndex = 15
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(252, 95)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(75, 13)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "ISBN"
        '
        'txtisbn
        '
        Me.txtisbn.Location = New System.Drawing.Point(332, 92)
        Me.txtisbn.Name = "txtisbn"
        Me.txtisbn.Size = New System.Drawing.Size(150, 20)
        Me.txtisbn.TabIndex = 17
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(252, 123)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(75, 13)
        Me.Label16.TabIndex = 18
        Me.Label16.Text = "LEARNERS"
        '
        'txtlearners
        '
        Me.txtlearners.Location = New System.Drawing.Point(332, 120)
        Me.txtlearners.Name = "txtlearners"
        Me.txtlearners.Size = New System.Drawing.Size(150, 20)
        Me.txtlearners.TabIndex = 19
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(252, 151)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(75, 13)
        Me.Label1.TabIndex = 20
        Me.Label1.Text = "TOTAL"
        '
        'txttotal
        '
        Me.txttotal.Location = New System.Drawing.Point(332, 148)
        Me.txttotal.Name = "txttotal"
        Me.txttotal.Size = New System.Drawing.Size(150, 20)
        Me.txttotal.TabIndex = 21
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(252, 179)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(75, 13)
        Me.Label9.TabIndex = 22
        Me.Label9.Text = "GOOD"
        '
        'txtgood
        '
        Me.txtgood.Location = New System.Drawing.Point(332, 176)
        Me.txtgood.Name = "txtgood"
        Me.txtgood.Size = New System.Drawing.Size(150, 20)
        Me.txtgood.TabIndex = 23
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(492, 39)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(85, 13)
        Me.Label10.TabIndex = 24
        Me.Label10.Text = "TORN"
        '
        'txttorn
        '
        Me.txttorn.Location = New System.Drawing.Point(582, 36)
        Me.txttorn.Name = "txttorn"
        Me.txttorn.Size = New System.Drawing.Size(150, 20)
        Me.txttorn.TabIndex = 25
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(492, 67)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(85, 13)
        Me.Label12.TabIndex = 26
        Me.Label12.Text = "NEED"
        '
        'txtneed
        '
        Me.txtneed.Location = New System.Drawing.Point(582, 64)
        Me.txtneed.Name = "txtneed"
        Me.txtneed.Size = New System.Drawing.Size(150, 20)
        Me.txtneed.TabIndex = 27
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(492, 95)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(85, 13)
        Me.Label7.TabIndex = 28
        Me.Label7.Text = "ISSUED"
        '
        'txtissued
        '
        Me.txtissued.Location = New System.Drawing.Point(582, 92)
        Me.txtissued.Name = "txtissued"
        Me.txtissued.Size = New System.Drawing.Size(150, 20)
        Me.txtissued.TabIndex = 29
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(492, 123)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(85, 13)
        Me.Label8.TabIndex = 30
        Me.Label8.Text = "ISSUE DATE"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(582, 120)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(150, 20)
        Me.DateTimePicker1.TabIndex = 31
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(492, 151)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(85, 13)
        Me.Label13.TabIndex = 32
        Me.Label13.Text = "RETURN DATE"
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Location = New System.Drawing.Point(582, 148)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(150, 20)
        Me.DateTimePicker2.TabIndex = 33
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(492, 179)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(85, 13)
        Me.Label17.TabIndex = 34
        Me.Label17.Text = "TODAY"
        '
        'lbldate
        '
        Me.lbldate.AutoSize = True
        Me.lbldate.Location = New System.Drawing.Point(582, 176)
        Me.lbldate.Name = "lbldate"
        Me.lbldate.Size = New System.Drawing.Size(150, 20)
        Me.lbldate.TabIndex = 35
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(832, 39)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(90, 13)
        Me.Label18.TabIndex = 36
        Me.Label18.Text = "SEARCH"
        '
        'txtSearch
        '
        Me.txtSearch.Location = New System.Drawing.Point(927, 36)
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.Size = New System.Drawing.Size(80, 20)
        Me.txtSearch.TabIndex = 37
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(832, 67)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(90, 13)
        Me.Label22.TabIndex = 38
        Me.Label22.Text = "DELETE CYCLE"
        '
        'txtDeleteCycle
        '
        Me.txtDeleteCycle.Location = New System.Drawing.Point(927, 64)
        Me.txtDeleteCycle.Name = "txtDeleteCycle"
        Me.txtDeleteCycle.Size = New System.Drawing.Size(80, 20)
        Me.txtDeleteCycle.TabIndex = 39
        '
        'btnDate1
        '
        Me.btnDate1.Location = New System.Drawing.Point(737, 118)
        Me.btnDate1.Name = "btnDate1"
        Me.btnDate1.Size = New System.Drawing.Size(85, 24)
        Me.btnDate1.TabIndex = 40
        Me.btnDate1.Text = "SET ISSUED"
        Me.btnDate1.UseVisualStyleBackColor = True
        '
        'btnUpdateReturnDate
        '
        Me.btnUpdateReturnDate.Location = New System.Drawing.Point(737, 146)
        Me.btnUpdateReturnDate.Name = "btnUpdateReturnDate"
        Me.btnUpdateReturnDate.Size = New System.Drawing.Size(85, 24)
        Me.btnUpdateReturnDate.TabIndex = 41
        Me.btnUpdateReturnDate.Text = "RETURN ALL"
        Me.btnUpdateReturnDate.UseVisualStyleBackColor = True
        '
        'btnSearch
        '
        Me.btnSearch.Location = New System.Drawing.Point(1012, 34)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(85, 24)
        Me.btnSearch.TabIndex = 42
        Me.btnSearch.Text = "SEARCH"
        Me.btnSearch.UseVisualStyleBackColor = True
        '
        'btnDeleteCycle
        '
        Me.btnDeleteCycle.Location = New System.Drawing.Point(1012, 62)
        Me.btnDeleteCycle.Name = "btnDeleteCycle"
        Me.btnDeleteCycle.Size = New System.Drawing.Size(85, 24)
        Me.btnDeleteCycle.TabIndex = 43
        Me.btnDeleteCycle.Text = "DELETE CYCLE"
        Me.btnDeleteCycle.UseVisualStyleBackColor = True
        '
        'btninsert
        '
        Me.btninsert.Location = New System.Drawing.Point(12, 210)
        Me.btninsert.Name = "btninsert"
        Me.btninsert.Size = New System.Drawing.Size(86, 30)
        Me.btninsert.TabIndex = 44
        Me.btninsert.Text = "INSERT"
        Me.btninsert.UseVisualStyleBackColor = True
        '
        'btnUpdate
        '
        Me.btnUpdate.Location = New System.Drawing.Point(102, 210)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(86, 30)
        Me.btnUpdate.TabIndex = 45
        Me.btnUpdate.Text = "UPDATE"
        Me.btnUpdate.UseVisualStyleBackColor = True
        '
        'btnNew
        '
        Me.btnNew.Location = New System.Drawing.Point(192, 210)
        Me.btnNew.Name = "btnNew"
        Me.btnNew.Size = New System.Drawing.Size(86, 30)
        Me.btnNew.TabIndex = 46
        Me.btnNew.Text = "NEW"
        Me.btnNew.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Location = New System.Drawing.Point(282, 210)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(86, 30)
        Me.btnDelete.TabIndex = 47
        Me.btnDelete.Text = "DELETE"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(372, 210)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(86, 30)
        Me.Button1.TabIndex = 48
        Me.Button1.Text = "CALCULATE"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'btnReport
        '
        Me.btnReport.Location = New System.Drawing.Point(462, 210)
        Me.btnReport.Name = "btnReport"
        Me.btnReport.Size = New System.Drawing.Size(86, 30)
        Me.btnReport.TabIndex = 49
        Me.btnReport.Text = "REPORTS"
        Me.btnReport.UseVisualStyleBackColor = True
        '
        'btnexcel
        '
        Me.btnexcel.Location = New System.Drawing.Point(552, 210)
        Me.btnexcel.Name = "btnexcel"
        Me.btnexcel.Size = New System.Drawing.Size(86, 30)
        Me.btnexcel.TabIndex = 50
        Me.btnexcel.Text = "EXCEL"
        Me.btnexcel.UseVisualStyleBackColor = True
        '
        'btnBackup
        '
        Me.btnBackup.Location = New System.Drawing.Point(642, 210)
        Me.btnBackup.Name = "btnBackup"
        Me.btnBackup.Size = New System.Drawing.Size(86, 30)
        Me.btnBackup.TabIndex = 51
        Me.btnBackup.Text = "BACKUP"
        Me.btnBackup.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(732, 210)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(86, 30)
        Me.Button2.TabIndex = 52
        Me.Button2.Text = "LEARNERS"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'btnReset
        '
        Me.btnReset.Location = New System.Drawing.Point(822, 210)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(86, 30)
        Me.btnReset.TabIndex = 53
        Me.btnReset.Text = "RESET"
        Me.btnReset.UseVisualStyleBackColor = True
        '
        'btnExport
        '
        Me.btnExport.Location = New System.Drawing.Point(912, 210)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(86, 30)
        Me.btnExport.TabIndex = 54
        Me.btnExport.Text = "EXPORT PDF"
        Me.btnExport.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(1002, 210)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(86, 30)
        Me.Button3.TabIndex = 55
        Me.Button3.Text = "EXIT"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(12, 250)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(1076, 420)
        Me.DataGridView1.TabIndex = 56
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1100, 24)
        Me.MenuStrip1.TabIndex = 57
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'Timer1
        '
        Me.Timer1.Interval = 5000
        '
        'HandboekDataSet
        '
        Me.HandboekDataSet.DataSetName = "handboekDataSet"
        Me.HandboekDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'HandboekDataSet3
        '
        Me.HandboekDataSet3.DataSetName = "handboekDataSet"
        Me.HandboekDataSet3.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Table1TableAdapter1
        '
        Me.Table1TableAdapter1.ClearBeforeFill = True
        '
        'Table1TableAdapter2
        '
        Me.Table1TableAdapter2.ClearBeforeFill = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1100, 681)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.btnExport)
        Me.Controls.Add(Me.btnReset)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.btnBackup)
        Me.Controls.Add(Me.btnexcel)
        Me.Controls.Add(Me.btnReport)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnNew)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.btninsert)
        Me.Controls.Add(Me.btnDeleteCycle)
        Me.Controls.Add(Me.btnSearch)
        Me.Controls.Add(Me.btnUpdateReturnDate)
        Me.Controls.Add(Me.btnDate1)
        Me.Controls.Add(Me.txtDeleteCycle)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.txtSearch)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.lbldate)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.DateTimePicker2)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtissued)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtneed)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.txttorn)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txtgood)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txttotal)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtlearners)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.txtisbn)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtdistributor)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.txttitle)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtcycle)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.cmbsubject)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.cmbclass)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.cmbgrade)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cmbphase)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.txtid)
        Me.Controls.Add(Me.LBLID)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.ShowIcon = False
        Me.Text = "TEXTBOOK REGISTER"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.HandboekDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HandboekDataSet3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents cmbgrade As ComboBox
    Friend WithEvents cmbclass As ComboBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents txtcycle As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents txttitle As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents txtisbn As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents DateTimePicker1 As DateTimePicker
    Friend WithEvents DateTimePicker2 As DateTimePicker
    Friend WithEvents btnDate1 As Button
    Friend WithEvents btnUpdateReturnDate As Button
    Friend WithEvents txtissued As TextBox
    Friend WithEvents txtgood As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents txttorn As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents btninsert As Button
    Friend WithEvents btnUpdate As Button
    Friend WithEvents btnNew As Button
    Friend WithEvents btnDelete As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents btnReport As Button
    Friend WithEvents txtneed As TextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents txtid As TextBox
    Friend WithEvents LBLID As Label
    Friend WithEvents IDDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents GRADEDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CLASSDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CYCLEDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TITLEDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DISTRIBUTORDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ISBNDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TOTALDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ISSUEDDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents RETURNDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents GOODDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents NEEDDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TORNDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents REPLACEDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As DataGridViewTextBoxColumn

End Class
