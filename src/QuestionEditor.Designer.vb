<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class QuestionEditor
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(QuestionEditor))
        Me.QuestionDataSet1 = New Random_questions.QuestionDataSet()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Multi_Choice_Question_DataTableDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Multi_Choice_Question_DataTableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Multi_Choice_Question_DataTableBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem1 = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem1 = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.RightOrwrongQuestions_DataTableDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.RightOrwrongQuestions_DataTableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RightOrwrongQuestions_DataTableBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTextBoxPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Questions_Count_StatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.BindingNavigatorMoveFirstItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveNextItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem1 = New System.Windows.Forms.ToolStripButton()
        Me.AddNewMulti = New System.Windows.Forms.ToolStripButton()
        Me.EditMulti = New System.Windows.Forms.ToolStripButton()
        Me.DeleteMulti = New System.Windows.Forms.ToolStripButton()
        Me.OpenTestFrm1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton()
        Me.AddNewWORQ = New System.Windows.Forms.ToolStripButton()
        Me.EditWORQ = New System.Windows.Forms.ToolStripButton()
        Me.DeleteWORQ = New System.Windows.Forms.ToolStripButton()
        Me.OpenTestFrm2 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.DataTable1BindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        CType(Me.QuestionDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.Multi_Choice_Question_DataTableDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Multi_Choice_Question_DataTableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Multi_Choice_Question_DataTableBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Multi_Choice_Question_DataTableBindingNavigator.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.RightOrwrongQuestions_DataTableDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RightOrwrongQuestions_DataTableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RightOrwrongQuestions_DataTableBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RightOrwrongQuestions_DataTableBindingNavigator.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'QuestionDataSet1
        '
        Me.QuestionDataSet1.DataSetName = "QuestionDataSet"
        Me.QuestionDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(36, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 21)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(5, 5)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TabControl1.RightToLeftLayout = True
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(913, 488)
        Me.TabControl1.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Multi_Choice_Question_DataTableDataGridView)
        Me.TabPage1.Controls.Add(Me.Multi_Choice_Question_DataTableBindingNavigator)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(905, 462)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "           جدول الأسئلة الإختيارية           "
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Multi_Choice_Question_DataTableDataGridView
        '
        Me.Multi_Choice_Question_DataTableDataGridView.AllowUserToAddRows = False
        Me.Multi_Choice_Question_DataTableDataGridView.AllowUserToDeleteRows = False
        Me.Multi_Choice_Question_DataTableDataGridView.AutoGenerateColumns = False
        Me.Multi_Choice_Question_DataTableDataGridView.ColumnHeadersHeight = 35
        Me.Multi_Choice_Question_DataTableDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.Multi_Choice_Question_DataTableDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8})
        Me.Multi_Choice_Question_DataTableDataGridView.DataSource = Me.Multi_Choice_Question_DataTableBindingSource
        Me.Multi_Choice_Question_DataTableDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Multi_Choice_Question_DataTableDataGridView.Location = New System.Drawing.Point(3, 28)
        Me.Multi_Choice_Question_DataTableDataGridView.MultiSelect = False
        Me.Multi_Choice_Question_DataTableDataGridView.Name = "Multi_Choice_Question_DataTableDataGridView"
        Me.Multi_Choice_Question_DataTableDataGridView.ReadOnly = True
        Me.Multi_Choice_Question_DataTableDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Multi_Choice_Question_DataTableDataGridView.Size = New System.Drawing.Size(899, 431)
        Me.Multi_Choice_Question_DataTableDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn5.HeaderText = "رقم تلقائي"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "QuestionText"
        Me.DataGridViewTextBoxColumn6.HeaderText = "نص السؤال"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Right_Anser"
        Me.DataGridViewTextBoxColumn7.HeaderText = "الإجابة الصحيحة"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Wrong_Anser"
        Me.DataGridViewTextBoxColumn8.HeaderText = "الإجابة الخطأ"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'Multi_Choice_Question_DataTableBindingSource
        '
        Me.Multi_Choice_Question_DataTableBindingSource.DataMember = "Multi_Choice_Question_DataTable"
        Me.Multi_Choice_Question_DataTableBindingSource.DataSource = Me.QuestionDataSet1
        '
        'Multi_Choice_Question_DataTableBindingNavigator
        '
        Me.Multi_Choice_Question_DataTableBindingNavigator.AddNewItem = Nothing
        Me.Multi_Choice_Question_DataTableBindingNavigator.BindingSource = Me.Multi_Choice_Question_DataTableBindingSource
        Me.Multi_Choice_Question_DataTableBindingNavigator.CountItem = Me.BindingNavigatorCountItem1
        Me.Multi_Choice_Question_DataTableBindingNavigator.CountItemFormat = "من {0}"
        Me.Multi_Choice_Question_DataTableBindingNavigator.DeleteItem = Nothing
        Me.Multi_Choice_Question_DataTableBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem1, Me.BindingNavigatorMovePreviousItem1, Me.BindingNavigatorSeparator3, Me.BindingNavigatorPositionItem1, Me.BindingNavigatorCountItem1, Me.BindingNavigatorSeparator4, Me.BindingNavigatorMoveNextItem1, Me.BindingNavigatorMoveLastItem1, Me.BindingNavigatorSeparator5, Me.AddNewMulti, Me.ToolStripSeparator3, Me.EditMulti, Me.ToolStripSeparator10, Me.DeleteMulti, Me.ToolStripSeparator2, Me.OpenTestFrm1, Me.ToolStripSeparator11})
        Me.Multi_Choice_Question_DataTableBindingNavigator.Location = New System.Drawing.Point(3, 3)
        Me.Multi_Choice_Question_DataTableBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem1
        Me.Multi_Choice_Question_DataTableBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem1
        Me.Multi_Choice_Question_DataTableBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem1
        Me.Multi_Choice_Question_DataTableBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem1
        Me.Multi_Choice_Question_DataTableBindingNavigator.Name = "Multi_Choice_Question_DataTableBindingNavigator"
        Me.Multi_Choice_Question_DataTableBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem1
        Me.Multi_Choice_Question_DataTableBindingNavigator.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Multi_Choice_Question_DataTableBindingNavigator.Size = New System.Drawing.Size(899, 25)
        Me.Multi_Choice_Question_DataTableBindingNavigator.TabIndex = 3
        Me.Multi_Choice_Question_DataTableBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem1
        '
        Me.BindingNavigatorCountItem1.Name = "BindingNavigatorCountItem1"
        Me.BindingNavigatorCountItem1.Size = New System.Drawing.Size(40, 22)
        Me.BindingNavigatorCountItem1.Text = "من {0}"
        Me.BindingNavigatorCountItem1.ToolTipText = "Total number of items"
        '
        'BindingNavigatorSeparator3
        '
        Me.BindingNavigatorSeparator3.Name = "BindingNavigatorSeparator3"
        Me.BindingNavigatorSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem1
        '
        Me.BindingNavigatorPositionItem1.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem1.AutoSize = False
        Me.BindingNavigatorPositionItem1.Name = "BindingNavigatorPositionItem1"
        Me.BindingNavigatorPositionItem1.Size = New System.Drawing.Size(50, 21)
        Me.BindingNavigatorPositionItem1.Text = "0"
        Me.BindingNavigatorPositionItem1.ToolTipText = "السجل الحالي"
        '
        'BindingNavigatorSeparator4
        '
        Me.BindingNavigatorSeparator4.Name = "BindingNavigatorSeparator4"
        Me.BindingNavigatorSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorSeparator5
        '
        Me.BindingNavigatorSeparator5.Name = "BindingNavigatorSeparator5"
        Me.BindingNavigatorSeparator5.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Panel1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(905, 462)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "           جدول أسئلة صح أو خطأ           "
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.RightOrwrongQuestions_DataTableDataGridView)
        Me.Panel1.Controls.Add(Me.RightOrwrongQuestions_DataTableBindingNavigator)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(899, 456)
        Me.Panel1.TabIndex = 2
        '
        'RightOrwrongQuestions_DataTableDataGridView
        '
        Me.RightOrwrongQuestions_DataTableDataGridView.AllowUserToAddRows = False
        Me.RightOrwrongQuestions_DataTableDataGridView.AllowUserToDeleteRows = False
        Me.RightOrwrongQuestions_DataTableDataGridView.AutoGenerateColumns = False
        Me.RightOrwrongQuestions_DataTableDataGridView.ColumnHeadersHeight = 35
        Me.RightOrwrongQuestions_DataTableDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.RightOrwrongQuestions_DataTableDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewCheckBoxColumn1})
        Me.RightOrwrongQuestions_DataTableDataGridView.DataSource = Me.RightOrwrongQuestions_DataTableBindingSource
        Me.RightOrwrongQuestions_DataTableDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RightOrwrongQuestions_DataTableDataGridView.Location = New System.Drawing.Point(0, 25)
        Me.RightOrwrongQuestions_DataTableDataGridView.MultiSelect = False
        Me.RightOrwrongQuestions_DataTableDataGridView.Name = "RightOrwrongQuestions_DataTableDataGridView"
        Me.RightOrwrongQuestions_DataTableDataGridView.ReadOnly = True
        Me.RightOrwrongQuestions_DataTableDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.RightOrwrongQuestions_DataTableDataGridView.Size = New System.Drawing.Size(899, 431)
        Me.RightOrwrongQuestions_DataTableDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn9.HeaderText = "رقم تلقائي"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "QuestionText"
        Me.DataGridViewTextBoxColumn10.HeaderText = "نص عبارة السؤال"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "IsCorrect"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "هل هذة العبارة صحيحة"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.ReadOnly = True
        Me.DataGridViewCheckBoxColumn1.Width = 150
        '
        'RightOrwrongQuestions_DataTableBindingSource
        '
        Me.RightOrwrongQuestions_DataTableBindingSource.DataMember = "RightOrwrongQuestions_DataTable"
        Me.RightOrwrongQuestions_DataTableBindingSource.DataSource = Me.QuestionDataSet1
        '
        'RightOrwrongQuestions_DataTableBindingNavigator
        '
        Me.RightOrwrongQuestions_DataTableBindingNavigator.AddNewItem = Nothing
        Me.RightOrwrongQuestions_DataTableBindingNavigator.BindingSource = Me.RightOrwrongQuestions_DataTableBindingSource
        Me.RightOrwrongQuestions_DataTableBindingNavigator.CountItem = Me.ToolStripLabel1
        Me.RightOrwrongQuestions_DataTableBindingNavigator.CountItemFormat = "من {0}"
        Me.RightOrwrongQuestions_DataTableBindingNavigator.DeleteItem = Nothing
        Me.RightOrwrongQuestions_DataTableBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton4, Me.ToolStripButton5, Me.ToolStripSeparator4, Me.ToolStripTextBoxPositionItem, Me.ToolStripLabel1, Me.ToolStripSeparator5, Me.ToolStripButton6, Me.ToolStripButton7, Me.ToolStripSeparator6, Me.AddNewWORQ, Me.ToolStripSeparator7, Me.EditWORQ, Me.ToolStripSeparator1, Me.DeleteWORQ, Me.ToolStripSeparator8, Me.OpenTestFrm2, Me.ToolStripSeparator9})
        Me.RightOrwrongQuestions_DataTableBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.RightOrwrongQuestions_DataTableBindingNavigator.MoveFirstItem = Me.ToolStripButton4
        Me.RightOrwrongQuestions_DataTableBindingNavigator.MoveLastItem = Me.ToolStripButton7
        Me.RightOrwrongQuestions_DataTableBindingNavigator.MoveNextItem = Me.ToolStripButton6
        Me.RightOrwrongQuestions_DataTableBindingNavigator.MovePreviousItem = Me.ToolStripButton5
        Me.RightOrwrongQuestions_DataTableBindingNavigator.Name = "RightOrwrongQuestions_DataTableBindingNavigator"
        Me.RightOrwrongQuestions_DataTableBindingNavigator.PositionItem = Me.ToolStripTextBoxPositionItem
        Me.RightOrwrongQuestions_DataTableBindingNavigator.Size = New System.Drawing.Size(899, 25)
        Me.RightOrwrongQuestions_DataTableBindingNavigator.TabIndex = 1
        Me.RightOrwrongQuestions_DataTableBindingNavigator.Text = "BindingNavigator1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(40, 22)
        Me.ToolStripLabel1.Text = "من {0}"
        Me.ToolStripLabel1.ToolTipText = "Total number of items"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripTextBoxPositionItem
        '
        Me.ToolStripTextBoxPositionItem.AccessibleName = "Position"
        Me.ToolStripTextBoxPositionItem.AutoSize = False
        Me.ToolStripTextBoxPositionItem.Name = "ToolStripTextBoxPositionItem"
        Me.ToolStripTextBoxPositionItem.Size = New System.Drawing.Size(50, 21)
        Me.ToolStripTextBoxPositionItem.Text = "0"
        Me.ToolStripTextBoxPositionItem.ToolTipText = "السجل الحالي"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 25)
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.Questions_Count_StatusLabel})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 496)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StatusStrip1.Size = New System.Drawing.Size(922, 22)
        Me.StatusStrip1.SizingGrip = False
        Me.StatusStrip1.TabIndex = 2
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(192, 17)
        Me.ToolStripStatusLabel1.Text = "مجموع الأسئلة العام في قاعدة البيانات :"
        '
        'Questions_Count_StatusLabel
        '
        Me.Questions_Count_StatusLabel.Name = "Questions_Count_StatusLabel"
        Me.Questions_Count_StatusLabel.Size = New System.Drawing.Size(13, 17)
        Me.Questions_Count_StatusLabel.Text = "0"
        '
        'BindingNavigatorMoveFirstItem1
        '
        Me.BindingNavigatorMoveFirstItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem1.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem1.Name = "BindingNavigatorMoveFirstItem1"
        Me.BindingNavigatorMoveFirstItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem1.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem1.Text = "الذهاب إلى أول سجل"
        '
        'BindingNavigatorMovePreviousItem1
        '
        Me.BindingNavigatorMovePreviousItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem1.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem1.Name = "BindingNavigatorMovePreviousItem1"
        Me.BindingNavigatorMovePreviousItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem1.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem1.Text = "السجل السابق"
        '
        'BindingNavigatorMoveNextItem1
        '
        Me.BindingNavigatorMoveNextItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem1.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem1.Name = "BindingNavigatorMoveNextItem1"
        Me.BindingNavigatorMoveNextItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem1.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem1.Text = "السجل التالي"
        '
        'BindingNavigatorMoveLastItem1
        '
        Me.BindingNavigatorMoveLastItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem1.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem1.Name = "BindingNavigatorMoveLastItem1"
        Me.BindingNavigatorMoveLastItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem1.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem1.Text = "الذهاب إلى آخر سجل"
        '
        'AddNewMulti
        '
        Me.AddNewMulti.Image = CType(resources.GetObject("AddNewMulti.Image"), System.Drawing.Image)
        Me.AddNewMulti.Name = "AddNewMulti"
        Me.AddNewMulti.RightToLeftAutoMirrorImage = True
        Me.AddNewMulti.Size = New System.Drawing.Size(107, 22)
        Me.AddNewMulti.Text = "إضافة سؤال جديد"
        '
        'EditMulti
        '
        Me.EditMulti.Image = My.Resources.Resources.Edit
        Me.EditMulti.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EditMulti.Name = "EditMulti"
        Me.EditMulti.Size = New System.Drawing.Size(86, 22)
        Me.EditMulti.Text = "تحرير السؤال"
        '
        'DeleteMulti
        '
        Me.DeleteMulti.Image = CType(resources.GetObject("DeleteMulti.Image"), System.Drawing.Image)
        Me.DeleteMulti.Name = "DeleteMulti"
        Me.DeleteMulti.RightToLeftAutoMirrorImage = True
        Me.DeleteMulti.Size = New System.Drawing.Size(120, 22)
        Me.DeleteMulti.Text = "حذف السؤال المحدد"
        '
        'OpenTestFrm1
        '
        Me.OpenTestFrm1.Image = My.Resources.Resources.Play
        Me.OpenTestFrm1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.OpenTestFrm1.Name = "OpenTestFrm1"
        Me.OpenTestFrm1.Size = New System.Drawing.Size(104, 22)
        Me.OpenTestFrm1.Text = "فتح نافذة الإختبار"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton4.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton4.Text = "الذهاب إلى أول سجل"
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.Image = CType(resources.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton5.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton5.Text = "السجل السابق"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.Image = CType(resources.GetObject("ToolStripButton6.Image"), System.Drawing.Image)
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton6.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton6.Text = "السجل التالي"
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton7.Image = CType(resources.GetObject("ToolStripButton7.Image"), System.Drawing.Image)
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton7.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton7.Text = "الذهاب إلى آخر سجل"
        '
        'AddNewWORQ
        '
        Me.AddNewWORQ.Image = CType(resources.GetObject("AddNewWORQ.Image"), System.Drawing.Image)
        Me.AddNewWORQ.Name = "AddNewWORQ"
        Me.AddNewWORQ.RightToLeftAutoMirrorImage = True
        Me.AddNewWORQ.Size = New System.Drawing.Size(107, 22)
        Me.AddNewWORQ.Text = "إضافة سؤال جديد"
        '
        'EditWORQ
        '
        Me.EditWORQ.Image = My.Resources.Resources.Edit
        Me.EditWORQ.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EditWORQ.Name = "EditWORQ"
        Me.EditWORQ.Size = New System.Drawing.Size(86, 22)
        Me.EditWORQ.Text = "تحرير السؤال"
        '
        'DeleteWORQ
        '
        Me.DeleteWORQ.Image = CType(resources.GetObject("DeleteWORQ.Image"), System.Drawing.Image)
        Me.DeleteWORQ.Name = "DeleteWORQ"
        Me.DeleteWORQ.RightToLeftAutoMirrorImage = True
        Me.DeleteWORQ.Size = New System.Drawing.Size(120, 22)
        Me.DeleteWORQ.Text = "حذف السؤال المحدد"
        '
        'OpenTestFrm2
        '
        Me.OpenTestFrm2.Image = My.Resources.Resources.Play
        Me.OpenTestFrm2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.OpenTestFrm2.Name = "OpenTestFrm2"
        Me.OpenTestFrm2.Size = New System.Drawing.Size(104, 22)
        Me.OpenTestFrm2.Text = "فتح نافذة الإختبار"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'DataTable1BindingNavigatorSaveItem
        '
        Me.DataTable1BindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.DataTable1BindingNavigatorSaveItem.Image = CType(resources.GetObject("DataTable1BindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.DataTable1BindingNavigatorSaveItem.Name = "DataTable1BindingNavigatorSaveItem"
        Me.DataTable1BindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.DataTable1BindingNavigatorSaveItem.Text = "Save Data"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(6, 25)
        '
        'QuestionEditor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(922, 518)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "QuestionEditor"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "محرر الأسئلة"
        CType(Me.QuestionDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.Multi_Choice_Question_DataTableDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Multi_Choice_Question_DataTableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Multi_Choice_Question_DataTableBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Multi_Choice_Question_DataTableBindingNavigator.ResumeLayout(False)
        Me.Multi_Choice_Question_DataTableBindingNavigator.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.RightOrwrongQuestions_DataTableDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RightOrwrongQuestions_DataTableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RightOrwrongQuestions_DataTableBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RightOrwrongQuestions_DataTableBindingNavigator.ResumeLayout(False)
        Me.RightOrwrongQuestions_DataTableBindingNavigator.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents QuestionDataSet1 As Random_questions.QuestionDataSet
    Friend WithEvents DataTable1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataTable1BindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DataTable1BindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Multi_Choice_Question_DataTableDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Multi_Choice_Question_DataTableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents RightOrwrongQuestions_DataTableDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents RightOrwrongQuestions_DataTableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Multi_Choice_Question_DataTableBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents AddNewMulti As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents DeleteMulti As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OpenTestFrm1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents RightOrwrongQuestions_DataTableBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents AddNewWORQ As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents DeleteWORQ As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripTextBoxPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton7 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OpenTestFrm2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents EditMulti As System.Windows.Forms.ToolStripButton
    Friend WithEvents EditWORQ As System.Windows.Forms.ToolStripButton
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Questions_Count_StatusLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
End Class
