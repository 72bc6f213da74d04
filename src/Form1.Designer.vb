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
        Dim SUBJECT_CODELabel As System.Windows.Forms.Label
        Dim SUBJECTLabel As System.Windows.Forms.Label
        Dim ACTIVITY_NAMELabel As System.Windows.Forms.Label
        Dim ACTIVITY_CODELabel As System.Windows.Forms.Label
        Dim DEADLINELabel As System.Windows.Forms.Label
        Dim SUBMITTED_ONLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.UpdatedDBDataSet = New Saint_Dordevan_Callero_App_v1._0.updatedDBDataSet()
        Me.ActivityDBBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ActivityDBTableAdapter = New Saint_Dordevan_Callero_App_v1._0.updatedDBDataSetTableAdapters.activityDBTableAdapter()
        Me.TableAdapterManager = New Saint_Dordevan_Callero_App_v1._0.updatedDBDataSetTableAdapters.TableAdapterManager()
        Me.ActivityDBDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SUBJECT_CODEComboBox = New System.Windows.Forms.ComboBox()
        Me.SUBJECTComboBox = New System.Windows.Forms.ComboBox()
        Me.ACTIVITY_NAMETextBox = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.btn_NSTP = New System.Windows.Forms.Button()
        Me.btn_GE2 = New System.Windows.Forms.Button()
        Me.btn_GE1 = New System.Windows.Forms.Button()
        Me.btn_PE = New System.Windows.Forms.Button()
        Me.btn_IT = New System.Windows.Forms.Button()
        Me.ACTIVITY_CODETextBox = New System.Windows.Forms.TextBox()
        Me.btn_Add = New System.Windows.Forms.Button()
        Me.btn_SAVE = New System.Windows.Forms.Button()
        Me.btn_REMOVE = New System.Windows.Forms.Button()
        Me.btn_UPDATE = New System.Windows.Forms.Button()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.btn_ENABLE = New System.Windows.Forms.Button()
        Me.btn_DISABLE = New System.Windows.Forms.Button()
        Me.btn_NEXT = New System.Windows.Forms.Button()
        Me.btn_PREV = New System.Windows.Forms.Button()
        Me.btn_Show = New System.Windows.Forms.Button()
        Me.DEADLINEMonthCalendar = New System.Windows.Forms.MonthCalendar()
        Me.btn_REFRESH = New System.Windows.Forms.Button()
        Me.btn_Search = New System.Windows.Forms.Button()
        Me.cmb_Search = New System.Windows.Forms.ComboBox()
        Me.SUBMITTED_ONDateTimePicker = New System.Windows.Forms.DateTimePicker()
        SUBJECT_CODELabel = New System.Windows.Forms.Label()
        SUBJECTLabel = New System.Windows.Forms.Label()
        ACTIVITY_NAMELabel = New System.Windows.Forms.Label()
        ACTIVITY_CODELabel = New System.Windows.Forms.Label()
        DEADLINELabel = New System.Windows.Forms.Label()
        SUBMITTED_ONLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        CType(Me.UpdatedDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ActivityDBBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ActivityDBDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SUBJECT_CODELabel
        '
        SUBJECT_CODELabel.AutoSize = True
        SUBJECT_CODELabel.Font = New System.Drawing.Font("Proxima Nova Rg", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SUBJECT_CODELabel.ForeColor = System.Drawing.Color.White
        SUBJECT_CODELabel.Location = New System.Drawing.Point(271, 385)
        SUBJECT_CODELabel.Name = "SUBJECT_CODELabel"
        SUBJECT_CODELabel.Size = New System.Drawing.Size(97, 12)
        SUBJECT_CODELabel.TabIndex = 4
        SUBJECT_CODELabel.Text = "SUBJECT CODE:"
        '
        'SUBJECTLabel
        '
        SUBJECTLabel.AutoSize = True
        SUBJECTLabel.Font = New System.Drawing.Font("Proxima Nova Rg", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SUBJECTLabel.ForeColor = System.Drawing.Color.White
        SUBJECTLabel.Location = New System.Drawing.Point(272, 418)
        SUBJECTLabel.Name = "SUBJECTLabel"
        SUBJECTLabel.Size = New System.Drawing.Size(60, 12)
        SUBJECTLabel.TabIndex = 6
        SUBJECTLabel.Text = "SUBJECT:"
        '
        'ACTIVITY_NAMELabel
        '
        ACTIVITY_NAMELabel.AutoSize = True
        ACTIVITY_NAMELabel.Font = New System.Drawing.Font("Proxima Nova Rg", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ACTIVITY_NAMELabel.ForeColor = System.Drawing.Color.White
        ACTIVITY_NAMELabel.Location = New System.Drawing.Point(271, 451)
        ACTIVITY_NAMELabel.Name = "ACTIVITY_NAMELabel"
        ACTIVITY_NAMELabel.Size = New System.Drawing.Size(100, 12)
        ACTIVITY_NAMELabel.TabIndex = 8
        ACTIVITY_NAMELabel.Text = "ACTIVITY NAME:"
        '
        'ACTIVITY_CODELabel
        '
        ACTIVITY_CODELabel.AutoSize = True
        ACTIVITY_CODELabel.Font = New System.Drawing.Font("Proxima Nova Rg", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ACTIVITY_CODELabel.ForeColor = System.Drawing.Color.White
        ACTIVITY_CODELabel.Location = New System.Drawing.Point(271, 354)
        ACTIVITY_CODELabel.Name = "ACTIVITY_CODELabel"
        ACTIVITY_CODELabel.Size = New System.Drawing.Size(99, 12)
        ACTIVITY_CODELabel.TabIndex = 14
        ACTIVITY_CODELabel.Text = "ACTIVITY CODE:"
        '
        'DEADLINELabel
        '
        DEADLINELabel.AutoSize = True
        DEADLINELabel.Font = New System.Drawing.Font("Proxima Nova Rg", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DEADLINELabel.ForeColor = System.Drawing.Color.White
        DEADLINELabel.Location = New System.Drawing.Point(626, 350)
        DEADLINELabel.Name = "DEADLINELabel"
        DEADLINELabel.Size = New System.Drawing.Size(67, 12)
        DEADLINELabel.TabIndex = 15
        DEADLINELabel.Text = "DEADLINE:"
        '
        'SUBMITTED_ONLabel
        '
        SUBMITTED_ONLabel.AutoSize = True
        SUBMITTED_ONLabel.Font = New System.Drawing.Font("Proxima Nova Rg", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SUBMITTED_ONLabel.ForeColor = System.Drawing.Color.White
        SUBMITTED_ONLabel.Location = New System.Drawing.Point(969, 350)
        SUBMITTED_ONLabel.Name = "SUBMITTED_ONLabel"
        SUBMITTED_ONLabel.Size = New System.Drawing.Size(98, 12)
        SUBMITTED_ONLabel.TabIndex = 16
        SUBMITTED_ONLabel.Text = "SUBMITTED ON:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("Proxima Nova Rg", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.ForeColor = System.Drawing.Color.White
        Label1.Location = New System.Drawing.Point(271, 581)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(168, 12)
        Label1.TabIndex = 30
        Label1.Text = "SEARCH BY SUBJECT CODE:"
        '
        'UpdatedDBDataSet
        '
        Me.UpdatedDBDataSet.DataSetName = "updatedDBDataSet"
        Me.UpdatedDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ActivityDBBindingSource
        '
        Me.ActivityDBBindingSource.DataMember = "activityDB"
        Me.ActivityDBBindingSource.DataSource = Me.UpdatedDBDataSet
        '
        'ActivityDBTableAdapter
        '
        Me.ActivityDBTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.activityDBTableAdapter = Me.ActivityDBTableAdapter
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.UpdateOrder = Saint_Dordevan_Callero_App_v1._0.updatedDBDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'ActivityDBDataGridView
        '
        Me.ActivityDBDataGridView.AllowUserToAddRows = False
        Me.ActivityDBDataGridView.AutoGenerateColumns = False
        Me.ActivityDBDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ActivityDBDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6})
        Me.ActivityDBDataGridView.DataSource = Me.ActivityDBBindingSource
        Me.ActivityDBDataGridView.Enabled = False
        Me.ActivityDBDataGridView.Location = New System.Drawing.Point(280, 8)
        Me.ActivityDBDataGridView.Name = "ActivityDBDataGridView"
        Me.ActivityDBDataGridView.Size = New System.Drawing.Size(993, 327)
        Me.ActivityDBDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ACTIVITY_CODE"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ACTIVITY_CODE"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 170
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "SUBJECT_CODE"
        Me.DataGridViewTextBoxColumn2.HeaderText = "SUBJECT_CODE"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "SUBJECT"
        Me.DataGridViewTextBoxColumn3.HeaderText = "SUBJECT"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 220
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "ACTIVITY_NAME"
        Me.DataGridViewTextBoxColumn4.HeaderText = "ACTIVITY_NAME"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 180
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "DEADLINE"
        Me.DataGridViewTextBoxColumn5.HeaderText = "DEADLINE"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 130
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "SUBMITTED_ON"
        Me.DataGridViewTextBoxColumn6.HeaderText = "SUBMITTED_ON"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 150
        '
        'SUBJECT_CODEComboBox
        '
        Me.SUBJECT_CODEComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ActivityDBBindingSource, "SUBJECT_CODE", True))
        Me.SUBJECT_CODEComboBox.Enabled = False
        Me.SUBJECT_CODEComboBox.FormattingEnabled = True
        Me.SUBJECT_CODEComboBox.Items.AddRange(New Object() {"IT101", "NSTP1", "GE101", "GE102", "PE4"})
        Me.SUBJECT_CODEComboBox.Location = New System.Drawing.Point(376, 381)
        Me.SUBJECT_CODEComboBox.Name = "SUBJECT_CODEComboBox"
        Me.SUBJECT_CODEComboBox.Size = New System.Drawing.Size(86, 20)
        Me.SUBJECT_CODEComboBox.TabIndex = 5
        '
        'SUBJECTComboBox
        '
        Me.SUBJECTComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ActivityDBBindingSource, "SUBJECT", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SUBJECTComboBox.Enabled = False
        Me.SUBJECTComboBox.FormattingEnabled = True
        Me.SUBJECTComboBox.Items.AddRange(New Object() {"INTRODUCTION TO COMPUTING", "NATIONAL SERVICE TRAINING PROGRAM 1", "UNDERSTANDING THE SELF", "READING IN PHILIPPINE HISTORY", "TEAM SPORTS"})
        Me.SUBJECTComboBox.Location = New System.Drawing.Point(376, 413)
        Me.SUBJECTComboBox.Name = "SUBJECTComboBox"
        Me.SUBJECTComboBox.Size = New System.Drawing.Size(234, 20)
        Me.SUBJECTComboBox.TabIndex = 7
        '
        'ACTIVITY_NAMETextBox
        '
        Me.ACTIVITY_NAMETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ActivityDBBindingSource, "ACTIVITY_NAME", True))
        Me.ACTIVITY_NAMETextBox.Enabled = False
        Me.ACTIVITY_NAMETextBox.Location = New System.Drawing.Point(376, 447)
        Me.ACTIVITY_NAMETextBox.Name = "ACTIVITY_NAMETextBox"
        Me.ACTIVITY_NAMETextBox.Size = New System.Drawing.Size(234, 18)
        Me.ACTIVITY_NAMETextBox.TabIndex = 9
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(13, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.btn_NSTP)
        Me.Panel1.Controls.Add(Me.btn_GE2)
        Me.Panel1.Controls.Add(Me.btn_GE1)
        Me.Panel1.Controls.Add(Me.btn_PE)
        Me.Panel1.Controls.Add(Me.btn_IT)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(260, 642)
        Me.Panel1.TabIndex = 14
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.Saint_Dordevan_Callero_App_v1._0.My.Resources.Resources.sjblogo1
        Me.PictureBox1.Location = New System.Drawing.Point(32, 25)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(199, 202)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 18
        Me.PictureBox1.TabStop = False
        '
        'btn_NSTP
        '
        Me.btn_NSTP.BackColor = System.Drawing.Color.Navy
        Me.btn_NSTP.FlatAppearance.BorderSize = 0
        Me.btn_NSTP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_NSTP.Font = New System.Drawing.Font("Proxima Nova Rg", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_NSTP.ForeColor = System.Drawing.Color.White
        Me.btn_NSTP.Location = New System.Drawing.Point(10, 515)
        Me.btn_NSTP.Name = "btn_NSTP"
        Me.btn_NSTP.Size = New System.Drawing.Size(116, 117)
        Me.btn_NSTP.TabIndex = 4
        Me.btn_NSTP.Text = "NSTP 1"
        Me.btn_NSTP.UseVisualStyleBackColor = False
        '
        'btn_GE2
        '
        Me.btn_GE2.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(116, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.btn_GE2.FlatAppearance.BorderSize = 0
        Me.btn_GE2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_GE2.Font = New System.Drawing.Font("Proxima Nova Rg", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_GE2.ForeColor = System.Drawing.Color.White
        Me.btn_GE2.Location = New System.Drawing.Point(134, 392)
        Me.btn_GE2.Name = "btn_GE2"
        Me.btn_GE2.Size = New System.Drawing.Size(116, 117)
        Me.btn_GE2.TabIndex = 3
        Me.btn_GE2.Text = "GE102"
        Me.btn_GE2.UseVisualStyleBackColor = False
        '
        'btn_GE1
        '
        Me.btn_GE1.BackColor = System.Drawing.Color.FromArgb(CType(CType(19, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.btn_GE1.FlatAppearance.BorderSize = 0
        Me.btn_GE1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_GE1.Font = New System.Drawing.Font("Proxima Nova Rg", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_GE1.ForeColor = System.Drawing.Color.White
        Me.btn_GE1.Location = New System.Drawing.Point(10, 392)
        Me.btn_GE1.Name = "btn_GE1"
        Me.btn_GE1.Size = New System.Drawing.Size(116, 117)
        Me.btn_GE1.TabIndex = 2
        Me.btn_GE1.Text = "GE101"
        Me.btn_GE1.UseVisualStyleBackColor = False
        '
        'btn_PE
        '
        Me.btn_PE.BackColor = System.Drawing.Color.FromArgb(CType(CType(6, Byte), Integer), CType(CType(29, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.btn_PE.FlatAppearance.BorderSize = 0
        Me.btn_PE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_PE.Font = New System.Drawing.Font("Proxima Nova Rg", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_PE.ForeColor = System.Drawing.Color.White
        Me.btn_PE.Location = New System.Drawing.Point(134, 270)
        Me.btn_PE.Name = "btn_PE"
        Me.btn_PE.Size = New System.Drawing.Size(116, 117)
        Me.btn_PE.TabIndex = 1
        Me.btn_PE.Text = "PE4"
        Me.btn_PE.UseVisualStyleBackColor = False
        '
        'btn_IT
        '
        Me.btn_IT.BackColor = System.Drawing.Color.Navy
        Me.btn_IT.FlatAppearance.BorderSize = 0
        Me.btn_IT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_IT.Font = New System.Drawing.Font("Proxima Nova Rg", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_IT.ForeColor = System.Drawing.Color.White
        Me.btn_IT.Location = New System.Drawing.Point(10, 270)
        Me.btn_IT.Name = "btn_IT"
        Me.btn_IT.Size = New System.Drawing.Size(116, 117)
        Me.btn_IT.TabIndex = 0
        Me.btn_IT.Text = "IT101"
        Me.btn_IT.UseVisualStyleBackColor = False
        '
        'ACTIVITY_CODETextBox
        '
        Me.ACTIVITY_CODETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ActivityDBBindingSource, "ACTIVITY_CODE", True))
        Me.ACTIVITY_CODETextBox.Enabled = False
        Me.ACTIVITY_CODETextBox.Location = New System.Drawing.Point(376, 350)
        Me.ACTIVITY_CODETextBox.Name = "ACTIVITY_CODETextBox"
        Me.ACTIVITY_CODETextBox.Size = New System.Drawing.Size(234, 18)
        Me.ACTIVITY_CODETextBox.TabIndex = 15
        '
        'btn_Add
        '
        Me.btn_Add.Font = New System.Drawing.Font("Proxima Nova Rg", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Add.ForeColor = System.Drawing.Color.Black
        Me.btn_Add.Location = New System.Drawing.Point(264, 609)
        Me.btn_Add.Name = "btn_Add"
        Me.btn_Add.Size = New System.Drawing.Size(75, 23)
        Me.btn_Add.TabIndex = 18
        Me.btn_Add.Text = "ADD"
        Me.btn_Add.UseVisualStyleBackColor = True
        '
        'btn_SAVE
        '
        Me.btn_SAVE.Enabled = False
        Me.btn_SAVE.Font = New System.Drawing.Font("Proxima Nova Rg", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_SAVE.ForeColor = System.Drawing.Color.Black
        Me.btn_SAVE.Location = New System.Drawing.Point(345, 609)
        Me.btn_SAVE.Name = "btn_SAVE"
        Me.btn_SAVE.Size = New System.Drawing.Size(75, 23)
        Me.btn_SAVE.TabIndex = 19
        Me.btn_SAVE.Text = "SAVE"
        Me.btn_SAVE.UseVisualStyleBackColor = True
        '
        'btn_REMOVE
        '
        Me.btn_REMOVE.Font = New System.Drawing.Font("Proxima Nova Rg", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_REMOVE.ForeColor = System.Drawing.Color.Black
        Me.btn_REMOVE.Location = New System.Drawing.Point(426, 609)
        Me.btn_REMOVE.Name = "btn_REMOVE"
        Me.btn_REMOVE.Size = New System.Drawing.Size(75, 23)
        Me.btn_REMOVE.TabIndex = 20
        Me.btn_REMOVE.Text = "REMOVE"
        Me.btn_REMOVE.UseVisualStyleBackColor = True
        '
        'btn_UPDATE
        '
        Me.btn_UPDATE.Font = New System.Drawing.Font("Proxima Nova Rg", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_UPDATE.ForeColor = System.Drawing.Color.Black
        Me.btn_UPDATE.Location = New System.Drawing.Point(507, 609)
        Me.btn_UPDATE.Name = "btn_UPDATE"
        Me.btn_UPDATE.Size = New System.Drawing.Size(75, 23)
        Me.btn_UPDATE.TabIndex = 21
        Me.btn_UPDATE.Text = "UPDATE"
        Me.btn_UPDATE.UseVisualStyleBackColor = True
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.LinkColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LinkLabel1.Location = New System.Drawing.Point(1096, 620)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(177, 12)
        Me.LinkLabel1.TabIndex = 22
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Saint Dordevan Callero- Synonex Branch"
        '
        'btn_ENABLE
        '
        Me.btn_ENABLE.Font = New System.Drawing.Font("Proxima Nova Rg", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_ENABLE.ForeColor = System.Drawing.Color.Black
        Me.btn_ENABLE.Location = New System.Drawing.Point(588, 609)
        Me.btn_ENABLE.Name = "btn_ENABLE"
        Me.btn_ENABLE.Size = New System.Drawing.Size(100, 23)
        Me.btn_ENABLE.TabIndex = 23
        Me.btn_ENABLE.Text = "ENABLE LIST"
        Me.btn_ENABLE.UseVisualStyleBackColor = True
        '
        'btn_DISABLE
        '
        Me.btn_DISABLE.Font = New System.Drawing.Font("Proxima Nova Rg", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_DISABLE.ForeColor = System.Drawing.Color.Black
        Me.btn_DISABLE.Location = New System.Drawing.Point(694, 609)
        Me.btn_DISABLE.Name = "btn_DISABLE"
        Me.btn_DISABLE.Size = New System.Drawing.Size(100, 23)
        Me.btn_DISABLE.TabIndex = 24
        Me.btn_DISABLE.Text = "DISABLE LIST"
        Me.btn_DISABLE.UseVisualStyleBackColor = True
        '
        'btn_NEXT
        '
        Me.btn_NEXT.Font = New System.Drawing.Font("Proxima Nova Rg", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_NEXT.ForeColor = System.Drawing.Color.Black
        Me.btn_NEXT.Location = New System.Drawing.Point(270, 486)
        Me.btn_NEXT.Name = "btn_NEXT"
        Me.btn_NEXT.Size = New System.Drawing.Size(100, 23)
        Me.btn_NEXT.TabIndex = 25
        Me.btn_NEXT.Text = "NEXT"
        Me.btn_NEXT.UseVisualStyleBackColor = True
        '
        'btn_PREV
        '
        Me.btn_PREV.Font = New System.Drawing.Font("Proxima Nova Rg", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_PREV.ForeColor = System.Drawing.Color.Black
        Me.btn_PREV.Location = New System.Drawing.Point(376, 486)
        Me.btn_PREV.Name = "btn_PREV"
        Me.btn_PREV.Size = New System.Drawing.Size(100, 23)
        Me.btn_PREV.TabIndex = 26
        Me.btn_PREV.Text = "PREVIOUS"
        Me.btn_PREV.UseVisualStyleBackColor = True
        '
        'btn_Show
        '
        Me.btn_Show.Font = New System.Drawing.Font("Proxima Nova Rg", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Show.ForeColor = System.Drawing.Color.Black
        Me.btn_Show.Location = New System.Drawing.Point(800, 609)
        Me.btn_Show.Name = "btn_Show"
        Me.btn_Show.Size = New System.Drawing.Size(136, 23)
        Me.btn_Show.TabIndex = 27
        Me.btn_Show.Text = "SHOW SCHEDULE"
        Me.btn_Show.UseVisualStyleBackColor = True
        '
        'DEADLINEMonthCalendar
        '
        Me.DEADLINEMonthCalendar.DataBindings.Add(New System.Windows.Forms.Binding("SelectionStart", Me.ActivityDBBindingSource, "DEADLINE", True))
        Me.DEADLINEMonthCalendar.Enabled = False
        Me.DEADLINEMonthCalendar.Location = New System.Drawing.Point(696, 347)
        Me.DEADLINEMonthCalendar.Name = "DEADLINEMonthCalendar"
        Me.DEADLINEMonthCalendar.TabIndex = 16
        '
        'btn_REFRESH
        '
        Me.btn_REFRESH.Font = New System.Drawing.Font("Proxima Nova Rg", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_REFRESH.ForeColor = System.Drawing.Color.Black
        Me.btn_REFRESH.Location = New System.Drawing.Point(482, 486)
        Me.btn_REFRESH.Name = "btn_REFRESH"
        Me.btn_REFRESH.Size = New System.Drawing.Size(100, 23)
        Me.btn_REFRESH.TabIndex = 29
        Me.btn_REFRESH.Text = "REFRESH"
        Me.btn_REFRESH.UseVisualStyleBackColor = True
        '
        'btn_Search
        '
        Me.btn_Search.Font = New System.Drawing.Font("Proxima Nova Rg", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Search.ForeColor = System.Drawing.Color.Black
        Me.btn_Search.Location = New System.Drawing.Point(521, 576)
        Me.btn_Search.Name = "btn_Search"
        Me.btn_Search.Size = New System.Drawing.Size(75, 23)
        Me.btn_Search.TabIndex = 32
        Me.btn_Search.Text = "SEARCH"
        Me.btn_Search.UseVisualStyleBackColor = True
        '
        'cmb_Search
        '
        Me.cmb_Search.FormattingEnabled = True
        Me.cmb_Search.Items.AddRange(New Object() {"PE4", "GE101", "GE102", "NSTP1", "IT101"})
        Me.cmb_Search.Location = New System.Drawing.Point(441, 578)
        Me.cmb_Search.Name = "cmb_Search"
        Me.cmb_Search.Size = New System.Drawing.Size(74, 20)
        Me.cmb_Search.TabIndex = 33
        '
        'SUBMITTED_ONDateTimePicker
        '
        Me.SUBMITTED_ONDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ActivityDBBindingSource, "SUBMITTED_ON", True))
        Me.SUBMITTED_ONDateTimePicker.Location = New System.Drawing.Point(1073, 347)
        Me.SUBMITTED_ONDateTimePicker.Name = "SUBMITTED_ONDateTimePicker"
        Me.SUBMITTED_ONDateTimePicker.Size = New System.Drawing.Size(200, 18)
        Me.SUBMITTED_ONDateTimePicker.TabIndex = 34
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(6, Byte), Integer), CType(CType(29, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ClientSize = New System.Drawing.Size(1285, 642)
        Me.Controls.Add(Me.SUBMITTED_ONDateTimePicker)
        Me.Controls.Add(Me.cmb_Search)
        Me.Controls.Add(Me.btn_Search)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.btn_REFRESH)
        Me.Controls.Add(Me.btn_Show)
        Me.Controls.Add(Me.btn_PREV)
        Me.Controls.Add(Me.btn_NEXT)
        Me.Controls.Add(Me.btn_DISABLE)
        Me.Controls.Add(Me.btn_ENABLE)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.btn_UPDATE)
        Me.Controls.Add(Me.btn_REMOVE)
        Me.Controls.Add(Me.btn_SAVE)
        Me.Controls.Add(Me.btn_Add)
        Me.Controls.Add(SUBMITTED_ONLabel)
        Me.Controls.Add(DEADLINELabel)
        Me.Controls.Add(Me.DEADLINEMonthCalendar)
        Me.Controls.Add(ACTIVITY_CODELabel)
        Me.Controls.Add(Me.ACTIVITY_CODETextBox)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(SUBJECT_CODELabel)
        Me.Controls.Add(Me.SUBJECT_CODEComboBox)
        Me.Controls.Add(SUBJECTLabel)
        Me.Controls.Add(Me.SUBJECTComboBox)
        Me.Controls.Add(ACTIVITY_NAMELabel)
        Me.Controls.Add(Me.ACTIVITY_NAMETextBox)
        Me.Controls.Add(Me.ActivityDBDataGridView)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Proxima Nova Rg", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Saint Dordevan Callero Submission Checker v1.0"
        CType(Me.UpdatedDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ActivityDBBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ActivityDBDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents UpdatedDBDataSet As Saint_Dordevan_Callero_App_v1._0.updatedDBDataSet
    Friend WithEvents ActivityDBBindingSource As BindingSource
    Friend WithEvents ActivityDBTableAdapter As Saint_Dordevan_Callero_App_v1._0.updatedDBDataSetTableAdapters.activityDBTableAdapter
    Friend WithEvents TableAdapterManager As Saint_Dordevan_Callero_App_v1._0.updatedDBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ActivityDBDataGridView As DataGridView
    Friend WithEvents SUBJECT_CODEComboBox As ComboBox
    Friend WithEvents SUBJECTComboBox As ComboBox
    Friend WithEvents ACTIVITY_NAMETextBox As TextBox
    Friend WithEvents Panel1 As Panel
    Friend WithEvents ACTIVITY_CODETextBox As TextBox
    Friend WithEvents btn_NSTP As Button
    Friend WithEvents btn_GE2 As Button
    Friend WithEvents btn_GE1 As Button
    Friend WithEvents btn_PE As Button
    Friend WithEvents btn_IT As Button
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents btn_Add As Button
    Friend WithEvents btn_SAVE As Button
    Friend WithEvents btn_REMOVE As Button
    Friend WithEvents btn_UPDATE As Button
    Friend WithEvents LinkLabel1 As LinkLabel
    Friend WithEvents btn_ENABLE As Button
    Friend WithEvents btn_DISABLE As Button
    Friend WithEvents btn_NEXT As Button
    Friend WithEvents btn_PREV As Button
    Friend WithEvents btn_Show As Button
    Friend WithEvents DEADLINEMonthCalendar As MonthCalendar
    Friend WithEvents btn_REFRESH As Button
    Friend WithEvents btn_Search As Button
    Friend WithEvents cmb_Search As ComboBox
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents SUBMITTED_ONDateTimePicker As DateTimePicker
End Class
