<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.cmbSentVia = New System.Windows.Forms.ComboBox()
        Me.txtbMRCNumber = New System.Windows.Forms.TextBox()
        Me.btnNew = New System.Windows.Forms.Button()
        Me.btnsave = New System.Windows.Forms.Button()
        Me.btnEdit = New System.Windows.Forms.Button()
        Me.btnPrevious = New System.Windows.Forms.Button()
        Me.btnFirst = New System.Windows.Forms.Button()
        Me.btnRemove = New System.Windows.Forms.Button()
        Me.btnnext = New System.Windows.Forms.Button()
        Me.btnLast = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.LBLMrcNumber = New System.Windows.Forms.Label()
        Me.lblSentDate = New System.Windows.Forms.Label()
        Me.lblReturnDate = New System.Windows.Forms.Label()
        Me.lblsentVia = New System.Windows.Forms.Label()
        Me.txtbDateSent = New System.Windows.Forms.TextBox()
        Me.txtbDateReturned = New System.Windows.Forms.TextBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.MRCConfirmationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.USACAListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CreateMRCAndPrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.txtbSearch = New System.Windows.Forms.TextBox()
        Me.MRCStatusBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me._PELTALIN_County_Hunter___ZALTAZODataSet1 = New MRC_Printer._PELTALIN_County_Hunter___ZALTAZODataSet1()
        Me.MRCIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MRCSentDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MRCReturnedDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SentViaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MRC___StatusTableAdapter = New MRC_Printer._PELTALIN_County_Hunter___ZALTAZODataSet1TableAdapters.MRC___StatusTableAdapter()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.MRCStatusBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._PELTALIN_County_Hunter___ZALTAZODataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.AutoGenerateColumns = False
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MRCIDDataGridViewTextBoxColumn, Me.MRCSentDateDataGridViewTextBoxColumn, Me.MRCReturnedDateDataGridViewTextBoxColumn, Me.SentViaDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.MRCStatusBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(410, 107)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(481, 452)
        Me.DataGridView1.TabIndex = 0
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.Font = New System.Drawing.Font("Tahoma", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(102, 36)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(659, 58)
        Me.lblTitle.TabIndex = 1
        Me.lblTitle.Text = "USA - CA  CONFIRMATION"
        '
        'cmbSentVia
        '
        Me.cmbSentVia.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MRCStatusBindingSource, "Sent Via", True))
        Me.cmbSentVia.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbSentVia.FormattingEnabled = True
        Me.cmbSentVia.Items.AddRange(New Object() {"MRC", "QSL"})
        Me.cmbSentVia.Location = New System.Drawing.Point(174, 219)
        Me.cmbSentVia.Name = "cmbSentVia"
        Me.cmbSentVia.Size = New System.Drawing.Size(195, 27)
        Me.cmbSentVia.TabIndex = 2
        '
        'txtbMRCNumber
        '
        Me.txtbMRCNumber.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MRCStatusBindingSource, "MRC ID", True))
        Me.txtbMRCNumber.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbMRCNumber.Location = New System.Drawing.Point(174, 120)
        Me.txtbMRCNumber.Name = "txtbMRCNumber"
        Me.txtbMRCNumber.Size = New System.Drawing.Size(195, 27)
        Me.txtbMRCNumber.TabIndex = 3
        '
        'btnNew
        '
        Me.btnNew.BackColor = System.Drawing.Color.OliveDrab
        Me.btnNew.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNew.ForeColor = System.Drawing.Color.White
        Me.btnNew.Location = New System.Drawing.Point(12, 290)
        Me.btnNew.Name = "btnNew"
        Me.btnNew.Size = New System.Drawing.Size(102, 44)
        Me.btnNew.TabIndex = 4
        Me.btnNew.Text = "New"
        Me.btnNew.UseVisualStyleBackColor = False
        '
        'btnsave
        '
        Me.btnsave.BackColor = System.Drawing.Color.SteelBlue
        Me.btnsave.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnsave.ForeColor = System.Drawing.Color.White
        Me.btnsave.Location = New System.Drawing.Point(279, 290)
        Me.btnsave.Name = "btnsave"
        Me.btnsave.Size = New System.Drawing.Size(102, 44)
        Me.btnsave.TabIndex = 5
        Me.btnsave.Text = "Save"
        Me.btnsave.UseVisualStyleBackColor = False
        '
        'btnEdit
        '
        Me.btnEdit.BackColor = System.Drawing.Color.SteelBlue
        Me.btnEdit.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEdit.ForeColor = System.Drawing.Color.White
        Me.btnEdit.Location = New System.Drawing.Point(279, 479)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(102, 44)
        Me.btnEdit.TabIndex = 6
        Me.btnEdit.Text = "Edit"
        Me.btnEdit.UseVisualStyleBackColor = False
        Me.btnEdit.Visible = False
        '
        'btnPrevious
        '
        Me.btnPrevious.BackColor = System.Drawing.Color.SteelBlue
        Me.btnPrevious.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrevious.ForeColor = System.Drawing.Color.White
        Me.btnPrevious.Location = New System.Drawing.Point(12, 353)
        Me.btnPrevious.Name = "btnPrevious"
        Me.btnPrevious.Size = New System.Drawing.Size(102, 44)
        Me.btnPrevious.TabIndex = 7
        Me.btnPrevious.Text = "Previous"
        Me.btnPrevious.UseVisualStyleBackColor = False
        '
        'btnFirst
        '
        Me.btnFirst.BackColor = System.Drawing.Color.SteelBlue
        Me.btnFirst.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFirst.ForeColor = System.Drawing.Color.White
        Me.btnFirst.Location = New System.Drawing.Point(145, 353)
        Me.btnFirst.Name = "btnFirst"
        Me.btnFirst.Size = New System.Drawing.Size(102, 44)
        Me.btnFirst.TabIndex = 8
        Me.btnFirst.Text = "First"
        Me.btnFirst.UseVisualStyleBackColor = False
        '
        'btnRemove
        '
        Me.btnRemove.BackColor = System.Drawing.Color.Red
        Me.btnRemove.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRemove.ForeColor = System.Drawing.Color.White
        Me.btnRemove.Location = New System.Drawing.Point(279, 532)
        Me.btnRemove.Name = "btnRemove"
        Me.btnRemove.Size = New System.Drawing.Size(102, 44)
        Me.btnRemove.TabIndex = 9
        Me.btnRemove.Text = "Remove"
        Me.btnRemove.UseVisualStyleBackColor = False
        Me.btnRemove.Visible = False
        '
        'btnnext
        '
        Me.btnnext.BackColor = System.Drawing.Color.SteelBlue
        Me.btnnext.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnnext.ForeColor = System.Drawing.Color.White
        Me.btnnext.Location = New System.Drawing.Point(12, 415)
        Me.btnnext.Name = "btnnext"
        Me.btnnext.Size = New System.Drawing.Size(102, 44)
        Me.btnnext.TabIndex = 10
        Me.btnnext.Text = "Next"
        Me.btnnext.UseVisualStyleBackColor = False
        '
        'btnLast
        '
        Me.btnLast.BackColor = System.Drawing.Color.SteelBlue
        Me.btnLast.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLast.ForeColor = System.Drawing.Color.White
        Me.btnLast.Location = New System.Drawing.Point(279, 353)
        Me.btnLast.Name = "btnLast"
        Me.btnLast.Size = New System.Drawing.Size(102, 44)
        Me.btnLast.TabIndex = 11
        Me.btnLast.Text = "Last"
        Me.btnLast.UseVisualStyleBackColor = False
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.Color.SteelBlue
        Me.btnClose.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.ForeColor = System.Drawing.Color.White
        Me.btnClose.Location = New System.Drawing.Point(279, 415)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(102, 44)
        Me.btnClose.TabIndex = 12
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'LBLMrcNumber
        '
        Me.LBLMrcNumber.AutoSize = True
        Me.LBLMrcNumber.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBLMrcNumber.Location = New System.Drawing.Point(42, 123)
        Me.LBLMrcNumber.Name = "LBLMrcNumber"
        Me.LBLMrcNumber.Size = New System.Drawing.Size(122, 19)
        Me.LBLMrcNumber.TabIndex = 13
        Me.LBLMrcNumber.Text = "MRC NUMBER"
        '
        'lblSentDate
        '
        Me.lblSentDate.AutoSize = True
        Me.lblSentDate.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSentDate.Location = New System.Drawing.Point(74, 156)
        Me.lblSentDate.Name = "lblSentDate"
        Me.lblSentDate.Size = New System.Drawing.Size(90, 19)
        Me.lblSentDate.TabIndex = 14
        Me.lblSentDate.Text = "Date Sent"
        '
        'lblReturnDate
        '
        Me.lblReturnDate.AutoSize = True
        Me.lblReturnDate.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReturnDate.Location = New System.Drawing.Point(35, 189)
        Me.lblReturnDate.Name = "lblReturnDate"
        Me.lblReturnDate.Size = New System.Drawing.Size(129, 19)
        Me.lblReturnDate.TabIndex = 15
        Me.lblReturnDate.Text = "Date Returned"
        '
        'lblsentVia
        '
        Me.lblsentVia.AutoSize = True
        Me.lblsentVia.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsentVia.Location = New System.Drawing.Point(74, 222)
        Me.lblsentVia.Name = "lblsentVia"
        Me.lblsentVia.Size = New System.Drawing.Size(77, 19)
        Me.lblsentVia.TabIndex = 16
        Me.lblsentVia.Text = "Sent Via"
        '
        'txtbDateSent
        '
        Me.txtbDateSent.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MRCStatusBindingSource, "MRC Sent Date", True))
        Me.txtbDateSent.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbDateSent.Location = New System.Drawing.Point(174, 153)
        Me.txtbDateSent.Name = "txtbDateSent"
        Me.txtbDateSent.Size = New System.Drawing.Size(195, 27)
        Me.txtbDateSent.TabIndex = 17
        '
        'txtbDateReturned
        '
        Me.txtbDateReturned.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MRCStatusBindingSource, "MRC Returned Date", True))
        Me.txtbDateReturned.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbDateReturned.Location = New System.Drawing.Point(174, 186)
        Me.txtbDateReturned.Name = "txtbDateReturned"
        Me.txtbDateReturned.Size = New System.Drawing.Size(195, 27)
        Me.txtbDateReturned.TabIndex = 18
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MRCConfirmationToolStripMenuItem, Me.USACAListToolStripMenuItem, Me.CreateMRCAndPrintToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(903, 24)
        Me.MenuStrip1.TabIndex = 21
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'MRCConfirmationToolStripMenuItem
        '
        Me.MRCConfirmationToolStripMenuItem.Name = "MRCConfirmationToolStripMenuItem"
        Me.MRCConfirmationToolStripMenuItem.Size = New System.Drawing.Size(119, 20)
        Me.MRCConfirmationToolStripMenuItem.Text = "MRC Confirmation"
        '
        'USACAListToolStripMenuItem
        '
        Me.USACAListToolStripMenuItem.Name = "USACAListToolStripMenuItem"
        Me.USACAListToolStripMenuItem.Size = New System.Drawing.Size(89, 20)
        Me.USACAListToolStripMenuItem.Text = "USA - CA List"
        '
        'CreateMRCAndPrintToolStripMenuItem
        '
        Me.CreateMRCAndPrintToolStripMenuItem.Name = "CreateMRCAndPrintToolStripMenuItem"
        Me.CreateMRCAndPrintToolStripMenuItem.Size = New System.Drawing.Size(133, 20)
        Me.CreateMRCAndPrintToolStripMenuItem.Text = "Create MRC and Print"
        '
        'btnSearch
        '
        Me.btnSearch.BackColor = System.Drawing.Color.SteelBlue
        Me.btnSearch.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSearch.ForeColor = System.Drawing.Color.White
        Me.btnSearch.Location = New System.Drawing.Point(12, 479)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(102, 44)
        Me.btnSearch.TabIndex = 23
        Me.btnSearch.Text = "Search"
        Me.btnSearch.UseVisualStyleBackColor = False
        Me.btnSearch.Visible = False
        '
        'txtbSearch
        '
        Me.txtbSearch.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbSearch.Location = New System.Drawing.Point(14, 532)
        Me.txtbSearch.Name = "txtbSearch"
        Me.txtbSearch.Size = New System.Drawing.Size(100, 27)
        Me.txtbSearch.TabIndex = 24
        Me.txtbSearch.Visible = False
        '
        'MRCStatusBindingSource
        '
        Me.MRCStatusBindingSource.DataMember = "MRC - Status"
        Me.MRCStatusBindingSource.DataSource = Me._PELTALIN_County_Hunter___ZALTAZODataSet1
        '
        '_PELTALIN_County_Hunter___ZALTAZODataSet1
        '
        Me._PELTALIN_County_Hunter___ZALTAZODataSet1.DataSetName = "_PELTALIN_County_Hunter___ZALTAZODataSet1"
        Me._PELTALIN_County_Hunter___ZALTAZODataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MRCIDDataGridViewTextBoxColumn
        '
        Me.MRCIDDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.MRCIDDataGridViewTextBoxColumn.DataPropertyName = "MRC ID"
        Me.MRCIDDataGridViewTextBoxColumn.HeaderText = "MRC ID"
        Me.MRCIDDataGridViewTextBoxColumn.Name = "MRCIDDataGridViewTextBoxColumn"
        '
        'MRCSentDateDataGridViewTextBoxColumn
        '
        Me.MRCSentDateDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.MRCSentDateDataGridViewTextBoxColumn.DataPropertyName = "MRC Sent Date"
        Me.MRCSentDateDataGridViewTextBoxColumn.HeaderText = "MRC Sent Date"
        Me.MRCSentDateDataGridViewTextBoxColumn.Name = "MRCSentDateDataGridViewTextBoxColumn"
        '
        'MRCReturnedDateDataGridViewTextBoxColumn
        '
        Me.MRCReturnedDateDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.MRCReturnedDateDataGridViewTextBoxColumn.DataPropertyName = "MRC Returned Date"
        Me.MRCReturnedDateDataGridViewTextBoxColumn.HeaderText = "MRC Returned Date"
        Me.MRCReturnedDateDataGridViewTextBoxColumn.Name = "MRCReturnedDateDataGridViewTextBoxColumn"
        '
        'SentViaDataGridViewTextBoxColumn
        '
        Me.SentViaDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.SentViaDataGridViewTextBoxColumn.DataPropertyName = "Sent Via"
        Me.SentViaDataGridViewTextBoxColumn.HeaderText = "Sent Via"
        Me.SentViaDataGridViewTextBoxColumn.Name = "SentViaDataGridViewTextBoxColumn"
        '
        'MRC___StatusTableAdapter
        '
        Me.MRC___StatusTableAdapter.ClearBeforeFill = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ClientSize = New System.Drawing.Size(903, 588)
        Me.Controls.Add(Me.txtbSearch)
        Me.Controls.Add(Me.btnSearch)
        Me.Controls.Add(Me.txtbDateReturned)
        Me.Controls.Add(Me.txtbDateSent)
        Me.Controls.Add(Me.lblsentVia)
        Me.Controls.Add(Me.lblReturnDate)
        Me.Controls.Add(Me.lblSentDate)
        Me.Controls.Add(Me.LBLMrcNumber)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnLast)
        Me.Controls.Add(Me.btnnext)
        Me.Controls.Add(Me.btnRemove)
        Me.Controls.Add(Me.btnFirst)
        Me.Controls.Add(Me.btnPrevious)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnsave)
        Me.Controls.Add(Me.btnNew)
        Me.Controls.Add(Me.txtbMRCNumber)
        Me.Controls.Add(Me.cmbSentVia)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.Text = "Form1"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.MRCStatusBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._PELTALIN_County_Hunter___ZALTAZODataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents cmbSentVia As System.Windows.Forms.ComboBox
    Friend WithEvents txtbMRCNumber As System.Windows.Forms.TextBox
    Friend WithEvents btnNew As System.Windows.Forms.Button
    Friend WithEvents btnsave As System.Windows.Forms.Button
    Friend WithEvents btnEdit As System.Windows.Forms.Button
    Friend WithEvents btnPrevious As System.Windows.Forms.Button
    Friend WithEvents btnFirst As System.Windows.Forms.Button
    Friend WithEvents btnRemove As System.Windows.Forms.Button
    Friend WithEvents btnnext As System.Windows.Forms.Button
    Friend WithEvents btnLast As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents LBLMrcNumber As System.Windows.Forms.Label
    Friend WithEvents lblSentDate As System.Windows.Forms.Label
    Friend WithEvents lblReturnDate As System.Windows.Forms.Label
    Friend WithEvents lblsentVia As System.Windows.Forms.Label
    Friend WithEvents txtbDateSent As System.Windows.Forms.TextBox
    Friend WithEvents txtbDateReturned As System.Windows.Forms.TextBox
    Friend WithEvents _PELTALIN_County_Hunter___ZALTAZODataSet1 As MRC_Printer._PELTALIN_County_Hunter___ZALTAZODataSet1
    Friend WithEvents MRCStatusBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MRC___StatusTableAdapter As MRC_Printer._PELTALIN_County_Hunter___ZALTAZODataSet1TableAdapters.MRC___StatusTableAdapter
    Friend WithEvents MRCIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MRCSentDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MRCReturnedDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SentViaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents txtbSearch As System.Windows.Forms.TextBox
    Friend WithEvents MRCConfirmationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents USACAListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CreateMRCAndPrintToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
