<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSyvoLix
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSyvoLix))
        Me.dgdSyvoLix = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescriptionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Part1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Part2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Part3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Part4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Part5DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Part6DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Part7DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.bsSyvoLix = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsSyvoLix = New SyvoLix.ds_SyvoLix()
        Me.chkSearchByDescription = New System.Windows.Forms.RadioButton()
        Me.txtSearch = New System.Windows.Forms.TextBox()
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.chkSearchByYear = New System.Windows.Forms.RadioButton()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.chkYearOnly = New System.Windows.Forms.RadioButton()
        Me.chkMonthAndYear = New System.Windows.Forms.RadioButton()
        Me.chkSearchAnywhere = New System.Windows.Forms.RadioButton()
        Me.chkSearchStart = New System.Windows.Forms.RadioButton()
        Me.btnShowAll = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.pnlSearchByDate = New System.Windows.Forms.Panel()
        Me.cboYear = New System.Windows.Forms.ComboBox()
        Me.cboMonth = New System.Windows.Forms.ComboBox()
        Me.pnlSearchByDescription = New System.Windows.Forms.Panel()
        Me.lblSearchDateInfo = New System.Windows.Forms.Label()
        Me.lblSearchDescriptionInfo = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.daSyvoLix = New SyvoLix.ds_SyvoLixTableAdapters.TORSAREL___Constructional_ProjectsTableAdapter()
        CType(Me.dgdSyvoLix, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsSyvoLix, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsSyvoLix, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.pnlSearchByDate.SuspendLayout()
        Me.pnlSearchByDescription.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgdSyvoLix
        '
        Me.dgdSyvoLix.AllowUserToAddRows = False
        Me.dgdSyvoLix.AllowUserToDeleteRows = False
        Me.dgdSyvoLix.AllowUserToResizeColumns = False
        Me.dgdSyvoLix.AllowUserToResizeRows = False
        Me.dgdSyvoLix.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgdSyvoLix.AutoGenerateColumns = False
        Me.dgdSyvoLix.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgdSyvoLix.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.DescriptionDataGridViewTextBoxColumn, Me.Part1DataGridViewTextBoxColumn, Me.Part2DataGridViewTextBoxColumn, Me.Part3DataGridViewTextBoxColumn, Me.Part4DataGridViewTextBoxColumn, Me.Part5DataGridViewTextBoxColumn, Me.Part6DataGridViewTextBoxColumn, Me.Part7DataGridViewTextBoxColumn})
        Me.dgdSyvoLix.DataSource = Me.bsSyvoLix
        Me.dgdSyvoLix.Location = New System.Drawing.Point(12, 82)
        Me.dgdSyvoLix.Name = "dgdSyvoLix"
        Me.dgdSyvoLix.ReadOnly = True
        Me.dgdSyvoLix.RowHeadersVisible = False
        Me.dgdSyvoLix.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgdSyvoLix.Size = New System.Drawing.Size(825, 331)
        Me.dgdSyvoLix.TabIndex = 1
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.ReadOnly = True
        Me.IDDataGridViewTextBoxColumn.Visible = False
        '
        'DescriptionDataGridViewTextBoxColumn
        '
        Me.DescriptionDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DescriptionDataGridViewTextBoxColumn.DataPropertyName = "Description"
        Me.DescriptionDataGridViewTextBoxColumn.HeaderText = "Description"
        Me.DescriptionDataGridViewTextBoxColumn.Name = "DescriptionDataGridViewTextBoxColumn"
        Me.DescriptionDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Part1DataGridViewTextBoxColumn
        '
        Me.Part1DataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Part1DataGridViewTextBoxColumn.DataPropertyName = "Part 1"
        Me.Part1DataGridViewTextBoxColumn.HeaderText = "Part 1"
        Me.Part1DataGridViewTextBoxColumn.Name = "Part1DataGridViewTextBoxColumn"
        Me.Part1DataGridViewTextBoxColumn.ReadOnly = True
        Me.Part1DataGridViewTextBoxColumn.Width = 75
        '
        'Part2DataGridViewTextBoxColumn
        '
        Me.Part2DataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Part2DataGridViewTextBoxColumn.DataPropertyName = "Part 2"
        Me.Part2DataGridViewTextBoxColumn.HeaderText = "Part 2"
        Me.Part2DataGridViewTextBoxColumn.Name = "Part2DataGridViewTextBoxColumn"
        Me.Part2DataGridViewTextBoxColumn.ReadOnly = True
        Me.Part2DataGridViewTextBoxColumn.Width = 75
        '
        'Part3DataGridViewTextBoxColumn
        '
        Me.Part3DataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Part3DataGridViewTextBoxColumn.DataPropertyName = "Part 3"
        Me.Part3DataGridViewTextBoxColumn.HeaderText = "Part 3"
        Me.Part3DataGridViewTextBoxColumn.Name = "Part3DataGridViewTextBoxColumn"
        Me.Part3DataGridViewTextBoxColumn.ReadOnly = True
        Me.Part3DataGridViewTextBoxColumn.Width = 75
        '
        'Part4DataGridViewTextBoxColumn
        '
        Me.Part4DataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Part4DataGridViewTextBoxColumn.DataPropertyName = "Part 4"
        Me.Part4DataGridViewTextBoxColumn.HeaderText = "Part 4"
        Me.Part4DataGridViewTextBoxColumn.Name = "Part4DataGridViewTextBoxColumn"
        Me.Part4DataGridViewTextBoxColumn.ReadOnly = True
        Me.Part4DataGridViewTextBoxColumn.Width = 75
        '
        'Part5DataGridViewTextBoxColumn
        '
        Me.Part5DataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Part5DataGridViewTextBoxColumn.DataPropertyName = "Part 5"
        Me.Part5DataGridViewTextBoxColumn.HeaderText = "Part 5"
        Me.Part5DataGridViewTextBoxColumn.Name = "Part5DataGridViewTextBoxColumn"
        Me.Part5DataGridViewTextBoxColumn.ReadOnly = True
        Me.Part5DataGridViewTextBoxColumn.Width = 75
        '
        'Part6DataGridViewTextBoxColumn
        '
        Me.Part6DataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Part6DataGridViewTextBoxColumn.DataPropertyName = "Part 6"
        Me.Part6DataGridViewTextBoxColumn.HeaderText = "Part 6"
        Me.Part6DataGridViewTextBoxColumn.Name = "Part6DataGridViewTextBoxColumn"
        Me.Part6DataGridViewTextBoxColumn.ReadOnly = True
        Me.Part6DataGridViewTextBoxColumn.Width = 75
        '
        'Part7DataGridViewTextBoxColumn
        '
        Me.Part7DataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Part7DataGridViewTextBoxColumn.DataPropertyName = "Part 7"
        Me.Part7DataGridViewTextBoxColumn.HeaderText = "Part 7"
        Me.Part7DataGridViewTextBoxColumn.Name = "Part7DataGridViewTextBoxColumn"
        Me.Part7DataGridViewTextBoxColumn.ReadOnly = True
        Me.Part7DataGridViewTextBoxColumn.Width = 75
        '
        'bsSyvoLix
        '
        Me.bsSyvoLix.DataMember = "TORSAREL - Constructional Projects"
        Me.bsSyvoLix.DataSource = Me.dsSyvoLix
        '
        'dsSyvoLix
        '
        Me.dsSyvoLix.DataSetName = "ds_SyvoLix"
        Me.dsSyvoLix.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'chkSearchByDescription
        '
        Me.chkSearchByDescription.AutoSize = True
        Me.chkSearchByDescription.Checked = True
        Me.chkSearchByDescription.Location = New System.Drawing.Point(9, 19)
        Me.chkSearchByDescription.Name = "chkSearchByDescription"
        Me.chkSearchByDescription.Size = New System.Drawing.Size(129, 17)
        Me.chkSearchByDescription.TabIndex = 2
        Me.chkSearchByDescription.TabStop = True
        Me.chkSearchByDescription.Text = "Search by Description"
        Me.ToolTip1.SetToolTip(Me.chkSearchByDescription, "Search for project by description")
        Me.chkSearchByDescription.UseVisualStyleBackColor = True
        '
        'txtSearch
        '
        Me.txtSearch.Location = New System.Drawing.Point(3, 33)
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.Size = New System.Drawing.Size(233, 20)
        Me.txtSearch.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.txtSearch, "Enter all or part of the project description to search for")
        '
        'btnSearch
        '
        Me.btnSearch.Location = New System.Drawing.Point(401, 19)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(75, 40)
        Me.btnSearch.TabIndex = 4
        Me.btnSearch.Text = "Search"
        Me.ToolTip1.SetToolTip(Me.btnSearch, "Filter project list according to the search criteria selected")
        Me.btnSearch.UseVisualStyleBackColor = True
        '
        'chkSearchByYear
        '
        Me.chkSearchByYear.AutoSize = True
        Me.chkSearchByYear.Location = New System.Drawing.Point(9, 42)
        Me.chkSearchByYear.Name = "chkSearchByYear"
        Me.chkSearchByYear.Size = New System.Drawing.Size(98, 17)
        Me.chkSearchByYear.TabIndex = 2
        Me.chkSearchByYear.Text = "Search by Year"
        Me.ToolTip1.SetToolTip(Me.chkSearchByYear, "Search for project by year or month of publication")
        Me.chkSearchByYear.UseVisualStyleBackColor = True
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.BackColor = System.Drawing.Color.White
        Me.ToolTip1.ForeColor = System.Drawing.Color.Black
        Me.ToolTip1.InitialDelay = 1000
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = 500
        '
        'chkYearOnly
        '
        Me.chkYearOnly.AutoSize = True
        Me.chkYearOnly.Location = New System.Drawing.Point(98, 11)
        Me.chkYearOnly.Name = "chkYearOnly"
        Me.chkYearOnly.Size = New System.Drawing.Size(71, 17)
        Me.chkYearOnly.TabIndex = 2
        Me.chkYearOnly.Text = "Year Only"
        Me.ToolTip1.SetToolTip(Me.chkYearOnly, "Search by year of publication only")
        Me.chkYearOnly.UseVisualStyleBackColor = True
        '
        'chkMonthAndYear
        '
        Me.chkMonthAndYear.AutoSize = True
        Me.chkMonthAndYear.Checked = True
        Me.chkMonthAndYear.Location = New System.Drawing.Point(3, 11)
        Me.chkMonthAndYear.Name = "chkMonthAndYear"
        Me.chkMonthAndYear.Size = New System.Drawing.Size(89, 17)
        Me.chkMonthAndYear.TabIndex = 2
        Me.chkMonthAndYear.TabStop = True
        Me.chkMonthAndYear.Text = "Month && Year"
        Me.ToolTip1.SetToolTip(Me.chkMonthAndYear, "Search by month and year of publication")
        Me.chkMonthAndYear.UseVisualStyleBackColor = True
        '
        'chkSearchAnywhere
        '
        Me.chkSearchAnywhere.AutoSize = True
        Me.chkSearchAnywhere.Checked = True
        Me.chkSearchAnywhere.Location = New System.Drawing.Point(83, 11)
        Me.chkSearchAnywhere.Name = "chkSearchAnywhere"
        Me.chkSearchAnywhere.Size = New System.Drawing.Size(137, 17)
        Me.chkSearchAnywhere.TabIndex = 2
        Me.chkSearchAnywhere.TabStop = True
        Me.chkSearchAnywhere.Text = "Anywhere in description"
        Me.ToolTip1.SetToolTip(Me.chkSearchAnywhere, "Show projects containing the search text anywhere in the description")
        Me.chkSearchAnywhere.UseVisualStyleBackColor = True
        '
        'chkSearchStart
        '
        Me.chkSearchStart.AutoSize = True
        Me.chkSearchStart.Location = New System.Drawing.Point(3, 11)
        Me.chkSearchStart.Name = "chkSearchStart"
        Me.chkSearchStart.Size = New System.Drawing.Size(74, 17)
        Me.chkSearchStart.TabIndex = 2
        Me.chkSearchStart.Text = "Starts with"
        Me.ToolTip1.SetToolTip(Me.chkSearchStart, "Show only projects containing the search text at the start of the description")
        Me.chkSearchStart.UseVisualStyleBackColor = True
        '
        'btnShowAll
        '
        Me.btnShowAll.Location = New System.Drawing.Point(494, 19)
        Me.btnShowAll.Name = "btnShowAll"
        Me.btnShowAll.Size = New System.Drawing.Size(75, 40)
        Me.btnShowAll.TabIndex = 4
        Me.btnShowAll.Text = "Show All"
        Me.ToolTip1.SetToolTip(Me.btnShowAll, "Remove search criteria and show all projects")
        Me.btnShowAll.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.pnlSearchByDate)
        Me.GroupBox1.Controls.Add(Me.pnlSearchByDescription)
        Me.GroupBox1.Controls.Add(Me.lblSearchDateInfo)
        Me.GroupBox1.Controls.Add(Me.lblSearchDescriptionInfo)
        Me.GroupBox1.Controls.Add(Me.chkSearchByDescription)
        Me.GroupBox1.Controls.Add(Me.btnShowAll)
        Me.GroupBox1.Controls.Add(Me.btnSearch)
        Me.GroupBox1.Controls.Add(Me.chkSearchByYear)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(825, 73)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Search Projects"
        '
        'pnlSearchByDate
        '
        Me.pnlSearchByDate.Controls.Add(Me.chkYearOnly)
        Me.pnlSearchByDate.Controls.Add(Me.chkMonthAndYear)
        Me.pnlSearchByDate.Controls.Add(Me.cboYear)
        Me.pnlSearchByDate.Controls.Add(Me.cboMonth)
        Me.pnlSearchByDate.Location = New System.Drawing.Point(153, 8)
        Me.pnlSearchByDate.Name = "pnlSearchByDate"
        Me.pnlSearchByDate.Size = New System.Drawing.Size(242, 59)
        Me.pnlSearchByDate.TabIndex = 8
        Me.pnlSearchByDate.Visible = False
        '
        'cboYear
        '
        Me.cboYear.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboYear.FormattingEnabled = True
        Me.cboYear.Items.AddRange(New Object() {"1992", "1993", "1994", "1995", "1996", "1997", "1998", "1999", "2000", "2001", "2002", "2003", "2004", "2005", "2006", "2007", "2008", "2009", "2010", "2011", "2012", "2013", "2014", "2015", "2016", "2017", "2018", "2019", "2020", "2021", "2022", "2023", "2024", "2025"})
        Me.cboYear.Location = New System.Drawing.Point(146, 32)
        Me.cboYear.Name = "cboYear"
        Me.cboYear.Size = New System.Drawing.Size(90, 21)
        Me.cboYear.TabIndex = 4
        '
        'cboMonth
        '
        Me.cboMonth.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMonth.FormattingEnabled = True
        Me.cboMonth.Items.AddRange(New Object() {"January", "February", "March", "April", "May", "June", "July", "August", "September", "October", "November", "December"})
        Me.cboMonth.Location = New System.Drawing.Point(3, 32)
        Me.cboMonth.Name = "cboMonth"
        Me.cboMonth.Size = New System.Drawing.Size(137, 21)
        Me.cboMonth.TabIndex = 3
        '
        'pnlSearchByDescription
        '
        Me.pnlSearchByDescription.Controls.Add(Me.txtSearch)
        Me.pnlSearchByDescription.Controls.Add(Me.chkSearchAnywhere)
        Me.pnlSearchByDescription.Controls.Add(Me.chkSearchStart)
        Me.pnlSearchByDescription.Location = New System.Drawing.Point(153, 8)
        Me.pnlSearchByDescription.Name = "pnlSearchByDescription"
        Me.pnlSearchByDescription.Size = New System.Drawing.Size(242, 59)
        Me.pnlSearchByDescription.TabIndex = 7
        '
        'lblSearchDateInfo
        '
        Me.lblSearchDateInfo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSearchDateInfo.Location = New System.Drawing.Point(585, 19)
        Me.lblSearchDateInfo.Name = "lblSearchDateInfo"
        Me.lblSearchDateInfo.Size = New System.Drawing.Size(221, 40)
        Me.lblSearchDateInfo.TabIndex = 6
        Me.lblSearchDateInfo.Text = "Select a month and year, or just a year, and click 'Search' or press Enter. Click" & _
            " 'Show All' to clear the search && display all projects."
        Me.lblSearchDateInfo.Visible = False
        '
        'lblSearchDescriptionInfo
        '
        Me.lblSearchDescriptionInfo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSearchDescriptionInfo.Location = New System.Drawing.Point(585, 19)
        Me.lblSearchDescriptionInfo.Name = "lblSearchDescriptionInfo"
        Me.lblSearchDescriptionInfo.Size = New System.Drawing.Size(221, 40)
        Me.lblSearchDescriptionInfo.TabIndex = 6
        Me.lblSearchDescriptionInfo.Text = "Enter a description to search for, eg. 'Amplifier' and click 'Search'. Click 'Sho" & _
            "w All' to display all projects."
        '
        'LinkLabel1
        '
        Me.LinkLabel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.LinkArea = New System.Windows.Forms.LinkArea(41, 25)
        Me.LinkLabel1.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel1.Location = New System.Drawing.Point(335, 416)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(350, 17)
        Me.LinkLabel1.TabIndex = 5
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Database && Viewer by Sample Circuitry - www.samplecircuit.example"
        Me.LinkLabel1.UseCompatibleTextRendering = True
        '
        'LinkLabel2
        '
        Me.LinkLabel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.LinkArea = New System.Windows.Forms.LinkArea(42, 23)
        Me.LinkLabel2.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel2.Location = New System.Drawing.Point(12, 416)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(312, 17)
        Me.LinkLabel2.TabIndex = 5
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Weekend Hobby Circuit Builders magazine - www.hobbybuild.example"
        Me.LinkLabel2.UseCompatibleTextRendering = True
        '
        'daSyvoLix
        '
        Me.daSyvoLix.ClearBeforeFill = True
        '
        'frmSyvoLix
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(850, 434)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.dgdSyvoLix)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSyvoLix"
        Me.Text = "TORSAREL Constructional Projects Index"
        CType(Me.dgdSyvoLix, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsSyvoLix, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsSyvoLix, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.pnlSearchByDate.ResumeLayout(False)
        Me.pnlSearchByDate.PerformLayout()
        Me.pnlSearchByDescription.ResumeLayout(False)
        Me.pnlSearchByDescription.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dgdSyvoLix As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents chkSearchByDescription As System.Windows.Forms.RadioButton
    Friend WithEvents chkSearchByYear As System.Windows.Forms.RadioButton
    Friend WithEvents txtSearch As System.Windows.Forms.TextBox
    Friend WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnShowAll As System.Windows.Forms.Button
    Friend WithEvents lblSearchDescriptionInfo As System.Windows.Forms.Label
    Friend WithEvents lblSearchDateInfo As System.Windows.Forms.Label
    Friend WithEvents dsSyvoLix As SyvoLix.ds_SyvoLix
    Friend WithEvents bsSyvoLix As System.Windows.Forms.BindingSource
    Friend WithEvents daSyvoLix As SyvoLix.ds_SyvoLixTableAdapters.TORSAREL___Constructional_ProjectsTableAdapter
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescriptionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Part1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Part2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Part3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Part4DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Part5DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Part6DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Part7DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pnlSearchByDescription As System.Windows.Forms.Panel
    Friend WithEvents chkSearchStart As System.Windows.Forms.RadioButton
    Friend WithEvents chkSearchAnywhere As System.Windows.Forms.RadioButton
    Friend WithEvents pnlSearchByDate As System.Windows.Forms.Panel
    Friend WithEvents chkYearOnly As System.Windows.Forms.RadioButton
    Friend WithEvents chkMonthAndYear As System.Windows.Forms.RadioButton
    Friend WithEvents cboYear As System.Windows.Forms.ComboBox
    Friend WithEvents cboMonth As System.Windows.Forms.ComboBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel

End Class
