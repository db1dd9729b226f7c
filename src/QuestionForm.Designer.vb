Partial Class QuestionForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Multi_Choice_Panel = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Second_choice_S_Back_Panel = New System.Windows.Forms.Panel()
        Me.Second_choice_Label = New System.Windows.Forms.Label()
        Me.Second_choice_CharLabel = New System.Windows.Forms.Label()
        Me.Second_choice_PictureBox_R = New System.Windows.Forms.PictureBox()
        Me.Second_choice_PictureBox_L = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.First_choice_S_Back_Panel = New System.Windows.Forms.Panel()
        Me.First_choice_Label = New System.Windows.Forms.Label()
        Me.First_choice_CharLabel = New System.Windows.Forms.Label()
        Me.First_choice_PictureBox_R = New System.Windows.Forms.PictureBox()
        Me.First_choice_PictureBox_L = New System.Windows.Forms.PictureBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Multi_Choice_Question_Label = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RightOrwrong_Panel = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.RightOrwrong_Question_Label = New System.Windows.Forms.Label()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Wrong_Anser_S_Back_Panel = New System.Windows.Forms.Panel()
        Me.Wrong_Anser_Label = New System.Windows.Forms.Label()
        Me.Wrong_Anser_PictureBox_R = New System.Windows.Forms.PictureBox()
        Me.Wrong_Anser_PictureBox_L = New System.Windows.Forms.PictureBox()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Right_Anser_S_Back_Panel = New System.Windows.Forms.Panel()
        Me.Right_Anser_Label = New System.Windows.Forms.Label()
        Me.Right_Anser_PictureBox_R = New System.Windows.Forms.PictureBox()
        Me.Right_Anser_PictureBox_L = New System.Windows.Forms.PictureBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Results_Info_Panel = New System.Windows.Forms.Panel()
        Me.ResultContainerPanel = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Stars_FlowLayoutPanel = New System.Windows.Forms.FlowLayoutPanel()
        Me.Star1_PictureBox = New System.Windows.Forms.PictureBox()
        Me.Star2_PictureBox = New System.Windows.Forms.PictureBox()
        Me.Star3_PictureBox = New System.Windows.Forms.PictureBox()
        Me.Star4_PictureBox = New System.Windows.Forms.PictureBox()
        Me.Star5_PictureBox = New System.Windows.Forms.PictureBox()
        Me.PercentageInfo_TableLayoutPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Smile_PictureBox = New System.Windows.Forms.PictureBox()
        Me.Numbers_FlowLayoutPanel = New System.Windows.Forms.FlowLayoutPanel()
        Me.Percentage_PictureBox = New System.Windows.Forms.PictureBox()
        Me.Figure1_PictureBox = New System.Windows.Forms.PictureBox()
        Me.Figure2_PictureBox = New System.Windows.Forms.PictureBox()
        Me.Figure3_PictureBox = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.resultNote_Label = New System.Windows.Forms.Label()
        Me.ProgInfoPanel = New System.Windows.Forms.Panel()
        Me.ProgressConPanel = New System.Windows.Forms.Panel()
        Me.ProgressBarPanel = New System.Windows.Forms.Panel()
        Me.TotalQ_Label = New System.Windows.Forms.Label()
        Me.CurrentQ_Label = New System.Windows.Forms.Label()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.PanelCcontrols = New System.Windows.Forms.Panel()
        Me.Corner_TL_PictureBox = New System.Windows.Forms.PictureBox()
        Me.Border_T_Panel = New System.Windows.Forms.Panel()
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.FalsePictureBox3 = New System.Windows.Forms.PictureBox()
        Me.FalsePictureBox2 = New System.Windows.Forms.PictureBox()
        Me.FalsePictureBox1 = New System.Windows.Forms.PictureBox()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.TruePictureBox3 = New System.Windows.Forms.PictureBox()
        Me.TruePictureBox2 = New System.Windows.Forms.PictureBox()
        Me.TruePictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Corner_DL_PictureBox = New System.Windows.Forms.PictureBox()
        Me.Corner_DR_PictureBox = New System.Windows.Forms.PictureBox()
        Me.Corner_TR_PictureBox = New System.Windows.Forms.PictureBox()
        Me.Border_L_Panel = New System.Windows.Forms.Panel()
        Me.Border_D_Panel = New System.Windows.Forms.Panel()
        Me.Exit_Button_Panle = New System.Windows.Forms.Panel()
        Me.Border_R_Panel = New System.Windows.Forms.Panel()
        Me.Multi_Choice_Panel.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Second_choice_S_Back_Panel.SuspendLayout()
        CType(Me.Second_choice_PictureBox_R, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Second_choice_PictureBox_L, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.First_choice_S_Back_Panel.SuspendLayout()
        CType(Me.First_choice_PictureBox_R, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.First_choice_PictureBox_L, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.RightOrwrong_Panel.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Wrong_Anser_S_Back_Panel.SuspendLayout()
        CType(Me.Wrong_Anser_PictureBox_R, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Wrong_Anser_PictureBox_L, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel8.SuspendLayout()
        Me.Right_Anser_S_Back_Panel.SuspendLayout()
        CType(Me.Right_Anser_PictureBox_R, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Right_Anser_PictureBox_L, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        Me.Results_Info_Panel.SuspendLayout()
        Me.ResultContainerPanel.SuspendLayout()
        Me.Stars_FlowLayoutPanel.SuspendLayout()
        CType(Me.Star1_PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Star2_PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Star3_PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Star4_PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Star5_PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PercentageInfo_TableLayoutPanel.SuspendLayout()
        Me.Panel7.SuspendLayout()
        CType(Me.Smile_PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Numbers_FlowLayoutPanel.SuspendLayout()
        CType(Me.Percentage_PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Figure1_PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Figure2_PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Figure3_PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ProgInfoPanel.SuspendLayout()
        Me.ProgressConPanel.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.PanelCcontrols.SuspendLayout()
        CType(Me.Corner_TL_PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Border_T_Panel.SuspendLayout()
        Me.FlowLayoutPanel2.SuspendLayout()
        CType(Me.FalsePictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FalsePictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FalsePictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel1.SuspendLayout()
        CType(Me.TruePictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TruePictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TruePictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Corner_DL_PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Corner_DR_PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Corner_TR_PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Border_D_Panel.SuspendLayout()
        Me.SuspendLayout()
        '
        'Multi_Choice_Panel
        '
        Me.Multi_Choice_Panel.BackColor = System.Drawing.Color.Transparent
        Me.Multi_Choice_Panel.Controls.Add(Me.TableLayoutPanel1)
        Me.Multi_Choice_Panel.Location = New System.Drawing.Point(446, 13)
        Me.Multi_Choice_Panel.Name = "Multi_Choice_Panel"
        Me.Multi_Choice_Panel.Padding = New System.Windows.Forms.Padding(10)
        Me.Multi_Choice_Panel.Size = New System.Drawing.Size(285, 428)
        Me.Multi_Choice_Panel.TabIndex = 0
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel9, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel2, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Multi_Choice_Question_Label, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(10, 10)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.Padding = New System.Windows.Forms.Padding(5)
        Me.TableLayoutPanel1.RowCount = 5
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 61.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 49.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(265, 408)
        Me.TableLayoutPanel1.TabIndex = 2
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.Second_choice_S_Back_Panel)
        Me.Panel9.Controls.Add(Me.Second_choice_PictureBox_R)
        Me.Panel9.Controls.Add(Me.Second_choice_PictureBox_L)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel9.Location = New System.Drawing.Point(8, 298)
        Me.Panel9.MaximumSize = New System.Drawing.Size(2000, 102)
        Me.Panel9.MinimumSize = New System.Drawing.Size(230, 102)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Panel9.Size = New System.Drawing.Size(249, 102)
        Me.Panel9.TabIndex = 6
        '
        'Second_choice_S_Back_Panel
        '
        Me.Second_choice_S_Back_Panel.BackgroundImage = My.Resources.Buttons.S_Blue
        Me.Second_choice_S_Back_Panel.Controls.Add(Me.Second_choice_Label)
        Me.Second_choice_S_Back_Panel.Controls.Add(Me.Second_choice_CharLabel)
        Me.Second_choice_S_Back_Panel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Second_choice_S_Back_Panel.Location = New System.Drawing.Point(28, 0)
        Me.Second_choice_S_Back_Panel.Name = "Second_choice_S_Back_Panel"
        Me.Second_choice_S_Back_Panel.Size = New System.Drawing.Size(193, 102)
        Me.Second_choice_S_Back_Panel.TabIndex = 4
        '
        'Second_choice_Label
        '
        Me.Second_choice_Label.BackColor = System.Drawing.Color.Transparent
        Me.Second_choice_Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Second_choice_Label.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Bold)
        Me.Second_choice_Label.ForeColor = System.Drawing.Color.White
        Me.Second_choice_Label.Location = New System.Drawing.Point(0, 0)
        Me.Second_choice_Label.Name = "Second_choice_Label"
        Me.Second_choice_Label.Size = New System.Drawing.Size(127, 102)
        Me.Second_choice_Label.TabIndex = 3
        Me.Second_choice_Label.Text = "الخيار الثاني"
        Me.Second_choice_Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Second_choice_CharLabel
        '
        Me.Second_choice_CharLabel.BackColor = System.Drawing.Color.Transparent
        Me.Second_choice_CharLabel.Dock = System.Windows.Forms.DockStyle.Right
        Me.Second_choice_CharLabel.Font = New System.Drawing.Font("Wingdings 2", 40.0!, System.Drawing.FontStyle.Bold)
        Me.Second_choice_CharLabel.ForeColor = System.Drawing.Color.White
        Me.Second_choice_CharLabel.Location = New System.Drawing.Point(127, 0)
        Me.Second_choice_CharLabel.Name = "Second_choice_CharLabel"
        Me.Second_choice_CharLabel.Size = New System.Drawing.Size(66, 102)
        Me.Second_choice_CharLabel.TabIndex = 4
        Me.Second_choice_CharLabel.Text = "ً"
        Me.Second_choice_CharLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Second_choice_PictureBox_R
        '
        Me.Second_choice_PictureBox_R.Dock = System.Windows.Forms.DockStyle.Right
        Me.Second_choice_PictureBox_R.Image = My.Resources.Buttons.R_Blue
        Me.Second_choice_PictureBox_R.Location = New System.Drawing.Point(221, 0)
        Me.Second_choice_PictureBox_R.Name = "Second_choice_PictureBox_R"
        Me.Second_choice_PictureBox_R.Size = New System.Drawing.Size(28, 102)
        Me.Second_choice_PictureBox_R.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Second_choice_PictureBox_R.TabIndex = 3
        Me.Second_choice_PictureBox_R.TabStop = False
        '
        'Second_choice_PictureBox_L
        '
        Me.Second_choice_PictureBox_L.Dock = System.Windows.Forms.DockStyle.Left
        Me.Second_choice_PictureBox_L.Image = My.Resources.Buttons.L_Blue
        Me.Second_choice_PictureBox_L.Location = New System.Drawing.Point(0, 0)
        Me.Second_choice_PictureBox_L.Name = "Second_choice_PictureBox_L"
        Me.Second_choice_PictureBox_L.Size = New System.Drawing.Size(28, 102)
        Me.Second_choice_PictureBox_L.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Second_choice_PictureBox_L.TabIndex = 3
        Me.Second_choice_PictureBox_L.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.First_choice_S_Back_Panel)
        Me.Panel1.Controls.Add(Me.First_choice_PictureBox_R)
        Me.Panel1.Controls.Add(Me.First_choice_PictureBox_L)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(8, 190)
        Me.Panel1.MaximumSize = New System.Drawing.Size(2000, 102)
        Me.Panel1.MinimumSize = New System.Drawing.Size(230, 102)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Panel1.Size = New System.Drawing.Size(249, 102)
        Me.Panel1.TabIndex = 5
        '
        'First_choice_S_Back_Panel
        '
        Me.First_choice_S_Back_Panel.BackgroundImage = My.Resources.Buttons.S_Blue
        Me.First_choice_S_Back_Panel.Controls.Add(Me.First_choice_Label)
        Me.First_choice_S_Back_Panel.Controls.Add(Me.First_choice_CharLabel)
        Me.First_choice_S_Back_Panel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.First_choice_S_Back_Panel.Location = New System.Drawing.Point(28, 0)
        Me.First_choice_S_Back_Panel.Name = "First_choice_S_Back_Panel"
        Me.First_choice_S_Back_Panel.Size = New System.Drawing.Size(193, 102)
        Me.First_choice_S_Back_Panel.TabIndex = 4
        '
        'First_choice_Label
        '
        Me.First_choice_Label.BackColor = System.Drawing.Color.Transparent
        Me.First_choice_Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.First_choice_Label.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Bold)
        Me.First_choice_Label.ForeColor = System.Drawing.Color.White
        Me.First_choice_Label.Location = New System.Drawing.Point(0, 0)
        Me.First_choice_Label.Name = "First_choice_Label"
        Me.First_choice_Label.Size = New System.Drawing.Size(127, 102)
        Me.First_choice_Label.TabIndex = 3
        Me.First_choice_Label.Text = "الخيار الأول"
        Me.First_choice_Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'First_choice_CharLabel
        '
        Me.First_choice_CharLabel.BackColor = System.Drawing.Color.Transparent
        Me.First_choice_CharLabel.Dock = System.Windows.Forms.DockStyle.Right
        Me.First_choice_CharLabel.Font = New System.Drawing.Font("Wingdings 2", 40.0!, System.Drawing.FontStyle.Bold)
        Me.First_choice_CharLabel.ForeColor = System.Drawing.Color.White
        Me.First_choice_CharLabel.Location = New System.Drawing.Point(127, 0)
        Me.First_choice_CharLabel.Name = "First_choice_CharLabel"
        Me.First_choice_CharLabel.Size = New System.Drawing.Size(66, 102)
        Me.First_choice_CharLabel.TabIndex = 3
        Me.First_choice_CharLabel.Text = "ً"
        Me.First_choice_CharLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'First_choice_PictureBox_R
        '
        Me.First_choice_PictureBox_R.Dock = System.Windows.Forms.DockStyle.Right
        Me.First_choice_PictureBox_R.Image = My.Resources.Buttons.R_Blue
        Me.First_choice_PictureBox_R.Location = New System.Drawing.Point(221, 0)
        Me.First_choice_PictureBox_R.Name = "First_choice_PictureBox_R"
        Me.First_choice_PictureBox_R.Size = New System.Drawing.Size(28, 102)
        Me.First_choice_PictureBox_R.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.First_choice_PictureBox_R.TabIndex = 3
        Me.First_choice_PictureBox_R.TabStop = False
        '
        'First_choice_PictureBox_L
        '
        Me.First_choice_PictureBox_L.Dock = System.Windows.Forms.DockStyle.Left
        Me.First_choice_PictureBox_L.Image = My.Resources.Buttons.L_Blue
        Me.First_choice_PictureBox_L.Location = New System.Drawing.Point(0, 0)
        Me.First_choice_PictureBox_L.Name = "First_choice_PictureBox_L"
        Me.First_choice_PictureBox_L.Size = New System.Drawing.Size(28, 102)
        Me.First_choice_PictureBox_L.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.First_choice_PictureBox_L.TabIndex = 3
        Me.First_choice_PictureBox_L.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(8, 141)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Padding = New System.Windows.Forms.Padding(5)
        Me.Panel2.Size = New System.Drawing.Size(249, 43)
        Me.Panel2.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label3.Location = New System.Drawing.Point(5, 5)
        Me.Label3.Margin = New System.Windows.Forms.Padding(0)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label3.Size = New System.Drawing.Size(239, 33)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "الاختيارات :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Multi_Choice_Question_Label
        '
        Me.Multi_Choice_Question_Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Multi_Choice_Question_Label.Font = New System.Drawing.Font("Arial", 30.0!, System.Drawing.FontStyle.Bold)
        Me.Multi_Choice_Question_Label.ForeColor = System.Drawing.Color.Brown
        Me.Multi_Choice_Question_Label.Location = New System.Drawing.Point(10, 71)
        Me.Multi_Choice_Question_Label.Margin = New System.Windows.Forms.Padding(5)
        Me.Multi_Choice_Question_Label.Name = "Multi_Choice_Question_Label"
        Me.Multi_Choice_Question_Label.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Multi_Choice_Question_Label.Size = New System.Drawing.Size(245, 62)
        Me.Multi_Choice_Question_Label.TabIndex = 1
        Me.Multi_Choice_Question_Label.Text = "نص السؤال"
        Me.Multi_Choice_Question_Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("Arial", 30.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(10, 10)
        Me.Label1.Margin = New System.Windows.Forms.Padding(5)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label1.Size = New System.Drawing.Size(245, 51)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "اختر الإجابة الصحيحة للسؤال التالي :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RightOrwrong_Panel
        '
        Me.RightOrwrong_Panel.BackColor = System.Drawing.Color.Transparent
        Me.RightOrwrong_Panel.Controls.Add(Me.TableLayoutPanel2)
        Me.RightOrwrong_Panel.Location = New System.Drawing.Point(737, 3)
        Me.RightOrwrong_Panel.Name = "RightOrwrong_Panel"
        Me.RightOrwrong_Panel.Padding = New System.Windows.Forms.Padding(10)
        Me.RightOrwrong_Panel.Size = New System.Drawing.Size(500, 269)
        Me.RightOrwrong_Panel.TabIndex = 0
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Label2, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.RightOrwrong_Question_Label, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel3, 0, 2)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(10, 10)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 3
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 71.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 115.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(480, 249)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("Arial", 30.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(5, 5)
        Me.Label2.Margin = New System.Windows.Forms.Padding(5)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label2.Size = New System.Drawing.Size(470, 61)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "صح أو خطأ :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RightOrwrong_Question_Label
        '
        Me.RightOrwrong_Question_Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RightOrwrong_Question_Label.Font = New System.Drawing.Font("Arial", 30.0!, System.Drawing.FontStyle.Bold)
        Me.RightOrwrong_Question_Label.ForeColor = System.Drawing.Color.Brown
        Me.RightOrwrong_Question_Label.Location = New System.Drawing.Point(5, 76)
        Me.RightOrwrong_Question_Label.Margin = New System.Windows.Forms.Padding(5)
        Me.RightOrwrong_Question_Label.Name = "RightOrwrong_Question_Label"
        Me.RightOrwrong_Question_Label.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightOrwrong_Question_Label.Size = New System.Drawing.Size(470, 53)
        Me.RightOrwrong_Question_Label.TabIndex = 2
        Me.RightOrwrong_Question_Label.Text = "نص العبارة"
        Me.RightOrwrong_Question_Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 2
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.Panel10, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Panel8, 1, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(3, 137)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(474, 109)
        Me.TableLayoutPanel3.TabIndex = 8
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.Wrong_Anser_S_Back_Panel)
        Me.Panel10.Controls.Add(Me.Wrong_Anser_PictureBox_R)
        Me.Panel10.Controls.Add(Me.Wrong_Anser_PictureBox_L)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel10.Location = New System.Drawing.Point(3, 3)
        Me.Panel10.MaximumSize = New System.Drawing.Size(2000, 102)
        Me.Panel10.MinimumSize = New System.Drawing.Size(230, 102)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Padding = New System.Windows.Forms.Padding(0, 0, 10, 0)
        Me.Panel10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Panel10.Size = New System.Drawing.Size(231, 102)
        Me.Panel10.TabIndex = 5
        '
        'Wrong_Anser_S_Back_Panel
        '
        Me.Wrong_Anser_S_Back_Panel.BackgroundImage = My.Resources.Buttons.S_Blue
        Me.Wrong_Anser_S_Back_Panel.Controls.Add(Me.Wrong_Anser_Label)
        Me.Wrong_Anser_S_Back_Panel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Wrong_Anser_S_Back_Panel.Location = New System.Drawing.Point(28, 0)
        Me.Wrong_Anser_S_Back_Panel.Name = "Wrong_Anser_S_Back_Panel"
        Me.Wrong_Anser_S_Back_Panel.Size = New System.Drawing.Size(165, 102)
        Me.Wrong_Anser_S_Back_Panel.TabIndex = 4
        '
        'Wrong_Anser_Label
        '
        Me.Wrong_Anser_Label.BackColor = System.Drawing.Color.Transparent
        Me.Wrong_Anser_Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Wrong_Anser_Label.Font = New System.Drawing.Font("Wingdings 2", 65.0!, System.Drawing.FontStyle.Bold)
        Me.Wrong_Anser_Label.ForeColor = System.Drawing.Color.White
        Me.Wrong_Anser_Label.Location = New System.Drawing.Point(0, 0)
        Me.Wrong_Anser_Label.Name = "Wrong_Anser_Label"
        Me.Wrong_Anser_Label.Size = New System.Drawing.Size(165, 102)
        Me.Wrong_Anser_Label.TabIndex = 3
        Me.Wrong_Anser_Label.Text = "خ"
        Me.Wrong_Anser_Label.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Wrong_Anser_PictureBox_R
        '
        Me.Wrong_Anser_PictureBox_R.Dock = System.Windows.Forms.DockStyle.Right
        Me.Wrong_Anser_PictureBox_R.Image = My.Resources.Buttons.R_Blue
        Me.Wrong_Anser_PictureBox_R.Location = New System.Drawing.Point(193, 0)
        Me.Wrong_Anser_PictureBox_R.Name = "Wrong_Anser_PictureBox_R"
        Me.Wrong_Anser_PictureBox_R.Size = New System.Drawing.Size(28, 102)
        Me.Wrong_Anser_PictureBox_R.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Wrong_Anser_PictureBox_R.TabIndex = 3
        Me.Wrong_Anser_PictureBox_R.TabStop = False
        '
        'Wrong_Anser_PictureBox_L
        '
        Me.Wrong_Anser_PictureBox_L.Dock = System.Windows.Forms.DockStyle.Left
        Me.Wrong_Anser_PictureBox_L.Image = My.Resources.Buttons.L_Blue
        Me.Wrong_Anser_PictureBox_L.Location = New System.Drawing.Point(0, 0)
        Me.Wrong_Anser_PictureBox_L.Name = "Wrong_Anser_PictureBox_L"
        Me.Wrong_Anser_PictureBox_L.Size = New System.Drawing.Size(28, 102)
        Me.Wrong_Anser_PictureBox_L.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Wrong_Anser_PictureBox_L.TabIndex = 3
        Me.Wrong_Anser_PictureBox_L.TabStop = False
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.Right_Anser_S_Back_Panel)
        Me.Panel8.Controls.Add(Me.Right_Anser_PictureBox_R)
        Me.Panel8.Controls.Add(Me.Right_Anser_PictureBox_L)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Location = New System.Drawing.Point(240, 3)
        Me.Panel8.MaximumSize = New System.Drawing.Size(2000, 102)
        Me.Panel8.MinimumSize = New System.Drawing.Size(230, 102)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.Panel8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Panel8.Size = New System.Drawing.Size(231, 102)
        Me.Panel8.TabIndex = 4
        '
        'Right_Anser_S_Back_Panel
        '
        Me.Right_Anser_S_Back_Panel.BackgroundImage = My.Resources.Buttons.S_Blue
        Me.Right_Anser_S_Back_Panel.Controls.Add(Me.Right_Anser_Label)
        Me.Right_Anser_S_Back_Panel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Right_Anser_S_Back_Panel.Location = New System.Drawing.Point(38, 0)
        Me.Right_Anser_S_Back_Panel.Name = "Right_Anser_S_Back_Panel"
        Me.Right_Anser_S_Back_Panel.Size = New System.Drawing.Size(165, 102)
        Me.Right_Anser_S_Back_Panel.TabIndex = 4
        '
        'Right_Anser_Label
        '
        Me.Right_Anser_Label.BackColor = System.Drawing.Color.Transparent
        Me.Right_Anser_Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Right_Anser_Label.Font = New System.Drawing.Font("Wingdings 2", 65.0!, System.Drawing.FontStyle.Bold)
        Me.Right_Anser_Label.ForeColor = System.Drawing.Color.White
        Me.Right_Anser_Label.Location = New System.Drawing.Point(0, 0)
        Me.Right_Anser_Label.Name = "Right_Anser_Label"
        Me.Right_Anser_Label.Size = New System.Drawing.Size(165, 102)
        Me.Right_Anser_Label.TabIndex = 3
        Me.Right_Anser_Label.Text = "P"
        Me.Right_Anser_Label.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Right_Anser_PictureBox_R
        '
        Me.Right_Anser_PictureBox_R.Dock = System.Windows.Forms.DockStyle.Right
        Me.Right_Anser_PictureBox_R.Image = My.Resources.Buttons.R_Blue
        Me.Right_Anser_PictureBox_R.Location = New System.Drawing.Point(203, 0)
        Me.Right_Anser_PictureBox_R.Name = "Right_Anser_PictureBox_R"
        Me.Right_Anser_PictureBox_R.Size = New System.Drawing.Size(28, 102)
        Me.Right_Anser_PictureBox_R.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Right_Anser_PictureBox_R.TabIndex = 3
        Me.Right_Anser_PictureBox_R.TabStop = False
        '
        'Right_Anser_PictureBox_L
        '
        Me.Right_Anser_PictureBox_L.Dock = System.Windows.Forms.DockStyle.Left
        Me.Right_Anser_PictureBox_L.Image = My.Resources.Buttons.L_Blue
        Me.Right_Anser_PictureBox_L.Location = New System.Drawing.Point(10, 0)
        Me.Right_Anser_PictureBox_L.Name = "Right_Anser_PictureBox_L"
        Me.Right_Anser_PictureBox_L.Size = New System.Drawing.Size(28, 102)
        Me.Right_Anser_PictureBox_L.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Right_Anser_PictureBox_L.TabIndex = 3
        Me.Right_Anser_PictureBox_L.TabStop = False
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.RightOrwrong_Panel)
        Me.Panel6.Controls.Add(Me.Multi_Choice_Panel)
        Me.Panel6.Controls.Add(Me.Results_Info_Panel)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Location = New System.Drawing.Point(0, 39)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(834, 539)
        Me.Panel6.TabIndex = 3
        '
        'Results_Info_Panel
        '
        Me.Results_Info_Panel.BackColor = System.Drawing.Color.White
        Me.Results_Info_Panel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Results_Info_Panel.Controls.Add(Me.ResultContainerPanel)
        Me.Results_Info_Panel.Controls.Add(Me.PictureBox1)
        Me.Results_Info_Panel.Controls.Add(Me.PictureBox5)
        Me.Results_Info_Panel.Controls.Add(Me.resultNote_Label)
        Me.Results_Info_Panel.Location = New System.Drawing.Point(0, 13)
        Me.Results_Info_Panel.Name = "Results_Info_Panel"
        Me.Results_Info_Panel.Size = New System.Drawing.Size(425, 562)
        Me.Results_Info_Panel.TabIndex = 2
        '
        'ResultContainerPanel
        '
        Me.ResultContainerPanel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ResultContainerPanel.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ResultContainerPanel.BackColor = System.Drawing.Color.Transparent
        Me.ResultContainerPanel.Controls.Add(Me.Button1)
        Me.ResultContainerPanel.Controls.Add(Me.Stars_FlowLayoutPanel)
        Me.ResultContainerPanel.Controls.Add(Me.PercentageInfo_TableLayoutPanel)
        Me.ResultContainerPanel.Location = New System.Drawing.Point(17, 150)
        Me.ResultContainerPanel.Name = "ResultContainerPanel"
        Me.ResultContainerPanel.Size = New System.Drawing.Size(397, 295)
        Me.ResultContainerPanel.TabIndex = 10
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(145, 250)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(139, 38)
        Me.Button1.TabIndex = 11
        Me.Button1.Text = "ابدأ من جديد"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Stars_FlowLayoutPanel
        '
        Me.Stars_FlowLayoutPanel.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Stars_FlowLayoutPanel.AutoSize = True
        Me.Stars_FlowLayoutPanel.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Stars_FlowLayoutPanel.Controls.Add(Me.Star1_PictureBox)
        Me.Stars_FlowLayoutPanel.Controls.Add(Me.Star2_PictureBox)
        Me.Stars_FlowLayoutPanel.Controls.Add(Me.Star3_PictureBox)
        Me.Stars_FlowLayoutPanel.Controls.Add(Me.Star4_PictureBox)
        Me.Stars_FlowLayoutPanel.Controls.Add(Me.Star5_PictureBox)
        Me.Stars_FlowLayoutPanel.Location = New System.Drawing.Point(11, 165)
        Me.Stars_FlowLayoutPanel.Name = "Stars_FlowLayoutPanel"
        Me.Stars_FlowLayoutPanel.Size = New System.Drawing.Size(400, 80)
        Me.Stars_FlowLayoutPanel.TabIndex = 11
        '
        'Star1_PictureBox
        '
        Me.Star1_PictureBox.Image = My.Resources.Resources.Star
        Me.Star1_PictureBox.Location = New System.Drawing.Point(0, 0)
        Me.Star1_PictureBox.Margin = New System.Windows.Forms.Padding(0)
        Me.Star1_PictureBox.MaximumSize = New System.Drawing.Size(80, 80)
        Me.Star1_PictureBox.MinimumSize = New System.Drawing.Size(80, 80)
        Me.Star1_PictureBox.Name = "Star1_PictureBox"
        Me.Star1_PictureBox.Size = New System.Drawing.Size(80, 80)
        Me.Star1_PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Star1_PictureBox.TabIndex = 8
        Me.Star1_PictureBox.TabStop = False
        '
        'Star2_PictureBox
        '
        Me.Star2_PictureBox.Image = My.Resources.Resources.Star
        Me.Star2_PictureBox.Location = New System.Drawing.Point(80, 0)
        Me.Star2_PictureBox.Margin = New System.Windows.Forms.Padding(0)
        Me.Star2_PictureBox.MaximumSize = New System.Drawing.Size(80, 80)
        Me.Star2_PictureBox.MinimumSize = New System.Drawing.Size(80, 80)
        Me.Star2_PictureBox.Name = "Star2_PictureBox"
        Me.Star2_PictureBox.Size = New System.Drawing.Size(80, 80)
        Me.Star2_PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Star2_PictureBox.TabIndex = 8
        Me.Star2_PictureBox.TabStop = False
        '
        'Star3_PictureBox
        '
        Me.Star3_PictureBox.Image = My.Resources.Resources.Star
        Me.Star3_PictureBox.Location = New System.Drawing.Point(160, 0)
        Me.Star3_PictureBox.Margin = New System.Windows.Forms.Padding(0)
        Me.Star3_PictureBox.MaximumSize = New System.Drawing.Size(80, 80)
        Me.Star3_PictureBox.MinimumSize = New System.Drawing.Size(80, 80)
        Me.Star3_PictureBox.Name = "Star3_PictureBox"
        Me.Star3_PictureBox.Size = New System.Drawing.Size(80, 80)
        Me.Star3_PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Star3_PictureBox.TabIndex = 8
        Me.Star3_PictureBox.TabStop = False
        '
        'Star4_PictureBox
        '
        Me.Star4_PictureBox.Image = My.Resources.Resources.Star
        Me.Star4_PictureBox.Location = New System.Drawing.Point(240, 0)
        Me.Star4_PictureBox.Margin = New System.Windows.Forms.Padding(0)
        Me.Star4_PictureBox.MaximumSize = New System.Drawing.Size(80, 80)
        Me.Star4_PictureBox.MinimumSize = New System.Drawing.Size(80, 80)
        Me.Star4_PictureBox.Name = "Star4_PictureBox"
        Me.Star4_PictureBox.Size = New System.Drawing.Size(80, 80)
        Me.Star4_PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Star4_PictureBox.TabIndex = 8
        Me.Star4_PictureBox.TabStop = False
        '
        'Star5_PictureBox
        '
        Me.Star5_PictureBox.Image = My.Resources.Resources.Star
        Me.Star5_PictureBox.Location = New System.Drawing.Point(320, 0)
        Me.Star5_PictureBox.Margin = New System.Windows.Forms.Padding(0)
        Me.Star5_PictureBox.MaximumSize = New System.Drawing.Size(80, 80)
        Me.Star5_PictureBox.MinimumSize = New System.Drawing.Size(80, 80)
        Me.Star5_PictureBox.Name = "Star5_PictureBox"
        Me.Star5_PictureBox.Size = New System.Drawing.Size(80, 80)
        Me.Star5_PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Star5_PictureBox.TabIndex = 8
        Me.Star5_PictureBox.TabStop = False
        '
        'PercentageInfo_TableLayoutPanel
        '
        Me.PercentageInfo_TableLayoutPanel.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.PercentageInfo_TableLayoutPanel.ColumnCount = 2
        Me.PercentageInfo_TableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 138.0!))
        Me.PercentageInfo_TableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.PercentageInfo_TableLayoutPanel.Controls.Add(Me.Panel7, 0, 0)
        Me.PercentageInfo_TableLayoutPanel.Controls.Add(Me.Numbers_FlowLayoutPanel, 1, 0)
        Me.PercentageInfo_TableLayoutPanel.Location = New System.Drawing.Point(-95, 1)
        Me.PercentageInfo_TableLayoutPanel.Name = "PercentageInfo_TableLayoutPanel"
        Me.PercentageInfo_TableLayoutPanel.RowCount = 1
        Me.PercentageInfo_TableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.PercentageInfo_TableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 162.0!))
        Me.PercentageInfo_TableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 162.0!))
        Me.PercentageInfo_TableLayoutPanel.Size = New System.Drawing.Size(586, 162)
        Me.PercentageInfo_TableLayoutPanel.TabIndex = 10
        '
        'Panel7
        '
        Me.Panel7.AutoSize = True
        Me.Panel7.Controls.Add(Me.Smile_PictureBox)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel7.Location = New System.Drawing.Point(3, 3)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(132, 156)
        Me.Panel7.TabIndex = 11
        '
        'Smile_PictureBox
        '
        Me.Smile_PictureBox.Image = My.Resources.Resources.Smile
        Me.Smile_PictureBox.Location = New System.Drawing.Point(3, 15)
        Me.Smile_PictureBox.Name = "Smile_PictureBox"
        Me.Smile_PictureBox.Size = New System.Drawing.Size(125, 125)
        Me.Smile_PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Smile_PictureBox.TabIndex = 10
        Me.Smile_PictureBox.TabStop = False
        '
        'Numbers_FlowLayoutPanel
        '
        Me.Numbers_FlowLayoutPanel.AutoSize = True
        Me.Numbers_FlowLayoutPanel.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Numbers_FlowLayoutPanel.BackColor = System.Drawing.Color.Transparent
        Me.Numbers_FlowLayoutPanel.Controls.Add(Me.Percentage_PictureBox)
        Me.Numbers_FlowLayoutPanel.Controls.Add(Me.Figure1_PictureBox)
        Me.Numbers_FlowLayoutPanel.Controls.Add(Me.Figure2_PictureBox)
        Me.Numbers_FlowLayoutPanel.Controls.Add(Me.Figure3_PictureBox)
        Me.Numbers_FlowLayoutPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Numbers_FlowLayoutPanel.Location = New System.Drawing.Point(138, 0)
        Me.Numbers_FlowLayoutPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.Numbers_FlowLayoutPanel.Name = "Numbers_FlowLayoutPanel"
        Me.Numbers_FlowLayoutPanel.Size = New System.Drawing.Size(448, 162)
        Me.Numbers_FlowLayoutPanel.TabIndex = 9
        '
        'Percentage_PictureBox
        '
        Me.Percentage_PictureBox.Image = My.Resources.Resources.BPercent
        Me.Percentage_PictureBox.Location = New System.Drawing.Point(0, 0)
        Me.Percentage_PictureBox.Margin = New System.Windows.Forms.Padding(0)
        Me.Percentage_PictureBox.Name = "Percentage_PictureBox"
        Me.Percentage_PictureBox.Size = New System.Drawing.Size(125, 160)
        Me.Percentage_PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Percentage_PictureBox.TabIndex = 8
        Me.Percentage_PictureBox.TabStop = False
        '
        'Figure1_PictureBox
        '
        Me.Figure1_PictureBox.Image = My.Resources.Resources.B1
        Me.Figure1_PictureBox.Location = New System.Drawing.Point(125, 0)
        Me.Figure1_PictureBox.Margin = New System.Windows.Forms.Padding(0)
        Me.Figure1_PictureBox.Name = "Figure1_PictureBox"
        Me.Figure1_PictureBox.Size = New System.Drawing.Size(82, 160)
        Me.Figure1_PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Figure1_PictureBox.TabIndex = 8
        Me.Figure1_PictureBox.TabStop = False
        '
        'Figure2_PictureBox
        '
        Me.Figure2_PictureBox.Image = My.Resources.Resources.B0
        Me.Figure2_PictureBox.Location = New System.Drawing.Point(207, 0)
        Me.Figure2_PictureBox.Margin = New System.Windows.Forms.Padding(0)
        Me.Figure2_PictureBox.Name = "Figure2_PictureBox"
        Me.Figure2_PictureBox.Size = New System.Drawing.Size(113, 160)
        Me.Figure2_PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Figure2_PictureBox.TabIndex = 8
        Me.Figure2_PictureBox.TabStop = False
        '
        'Figure3_PictureBox
        '
        Me.Figure3_PictureBox.Image = My.Resources.Resources.B0
        Me.Figure3_PictureBox.Location = New System.Drawing.Point(320, 0)
        Me.Figure3_PictureBox.Margin = New System.Windows.Forms.Padding(0)
        Me.Figure3_PictureBox.Name = "Figure3_PictureBox"
        Me.Figure3_PictureBox.Size = New System.Drawing.Size(113, 160)
        Me.Figure3_PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Figure3_PictureBox.TabIndex = 8
        Me.Figure3_PictureBox.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = My.Resources.Resources.Certificate
        Me.PictureBox1.Location = New System.Drawing.Point(-25, 36)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(128, 128)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 8
        Me.PictureBox1.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.PictureBox5.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox5.Image = My.Resources.Resources.TestResultText
        Me.PictureBox5.Location = New System.Drawing.Point(112, 40)
        Me.PictureBox5.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(372, 108)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox5.TabIndex = 8
        Me.PictureBox5.TabStop = False
        '
        'resultNote_Label
        '
        Me.resultNote_Label.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.resultNote_Label.BackColor = System.Drawing.Color.Transparent
        Me.resultNote_Label.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Bold)
        Me.resultNote_Label.Location = New System.Drawing.Point(108, 462)
        Me.resultNote_Label.Margin = New System.Windows.Forms.Padding(0)
        Me.resultNote_Label.Name = "resultNote_Label"
        Me.resultNote_Label.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.resultNote_Label.Size = New System.Drawing.Size(145, 82)
        Me.resultNote_Label.TabIndex = 4
        Me.resultNote_Label.Text = "قمت بالإجابة على 0 سؤال بشكل صحيح من أصل 0سؤال ."
        Me.resultNote_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProgInfoPanel
        '
        Me.ProgInfoPanel.BackColor = System.Drawing.Color.Gray
        Me.ProgInfoPanel.Controls.Add(Me.ProgressConPanel)
        Me.ProgInfoPanel.Controls.Add(Me.TotalQ_Label)
        Me.ProgInfoPanel.Controls.Add(Me.CurrentQ_Label)
        Me.ProgInfoPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.ProgInfoPanel.Location = New System.Drawing.Point(0, 0)
        Me.ProgInfoPanel.MaximumSize = New System.Drawing.Size(2000, 39)
        Me.ProgInfoPanel.MinimumSize = New System.Drawing.Size(250, 39)
        Me.ProgInfoPanel.Name = "ProgInfoPanel"
        Me.ProgInfoPanel.Padding = New System.Windows.Forms.Padding(3)
        Me.ProgInfoPanel.Size = New System.Drawing.Size(834, 39)
        Me.ProgInfoPanel.TabIndex = 4
        '
        'ProgressConPanel
        '
        Me.ProgressConPanel.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ProgressConPanel.Controls.Add(Me.ProgressBarPanel)
        Me.ProgressConPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ProgressConPanel.Location = New System.Drawing.Point(79, 3)
        Me.ProgressConPanel.Name = "ProgressConPanel"
        Me.ProgressConPanel.Padding = New System.Windows.Forms.Padding(4)
        Me.ProgressConPanel.Size = New System.Drawing.Size(676, 33)
        Me.ProgressConPanel.TabIndex = 6
        '
        'ProgressBarPanel
        '
        Me.ProgressBarPanel.BackColor = System.Drawing.Color.Red
        Me.ProgressBarPanel.Dock = System.Windows.Forms.DockStyle.Right
        Me.ProgressBarPanel.Location = New System.Drawing.Point(535, 4)
        Me.ProgressBarPanel.Name = "ProgressBarPanel"
        Me.ProgressBarPanel.Size = New System.Drawing.Size(137, 25)
        Me.ProgressBarPanel.TabIndex = 5
        '
        'TotalQ_Label
        '
        Me.TotalQ_Label.BackColor = System.Drawing.Color.Black
        Me.TotalQ_Label.Dock = System.Windows.Forms.DockStyle.Left
        Me.TotalQ_Label.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Bold)
        Me.TotalQ_Label.ForeColor = System.Drawing.Color.White
        Me.TotalQ_Label.Location = New System.Drawing.Point(3, 3)
        Me.TotalQ_Label.Margin = New System.Windows.Forms.Padding(0)
        Me.TotalQ_Label.Name = "TotalQ_Label"
        Me.TotalQ_Label.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TotalQ_Label.Size = New System.Drawing.Size(76, 33)
        Me.TotalQ_Label.TabIndex = 4
        Me.TotalQ_Label.Text = "0"
        Me.TotalQ_Label.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'CurrentQ_Label
        '
        Me.CurrentQ_Label.BackColor = System.Drawing.Color.Black
        Me.CurrentQ_Label.Dock = System.Windows.Forms.DockStyle.Right
        Me.CurrentQ_Label.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Bold)
        Me.CurrentQ_Label.ForeColor = System.Drawing.Color.White
        Me.CurrentQ_Label.Location = New System.Drawing.Point(755, 3)
        Me.CurrentQ_Label.Margin = New System.Windows.Forms.Padding(0)
        Me.CurrentQ_Label.Name = "CurrentQ_Label"
        Me.CurrentQ_Label.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CurrentQ_Label.Size = New System.Drawing.Size(76, 33)
        Me.CurrentQ_Label.TabIndex = 3
        Me.CurrentQ_Label.Text = "0"
        Me.CurrentQ_Label.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 3
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel4.Controls.Add(Me.Panel3, 1, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Corner_TL_PictureBox, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Border_T_Panel, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Corner_DL_PictureBox, 0, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Corner_DR_PictureBox, 2, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Corner_TR_PictureBox, 2, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Border_L_Panel, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Border_D_Panel, 1, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Border_R_Panel, 2, 1)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel4.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 3
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(1036, 780)
        Me.TableLayoutPanel4.TabIndex = 6
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Silver
        Me.Panel3.Controls.Add(Me.Panel4)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(95, 95)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Padding = New System.Windows.Forms.Padding(5)
        Me.Panel3.Size = New System.Drawing.Size(846, 590)
        Me.Panel3.TabIndex = 7
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Black
        Me.Panel4.Controls.Add(Me.PanelCcontrols)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(5, 5)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Padding = New System.Windows.Forms.Padding(1)
        Me.Panel4.Size = New System.Drawing.Size(836, 580)
        Me.Panel4.TabIndex = 8
        '
        'PanelCcontrols
        '
        Me.PanelCcontrols.BackColor = System.Drawing.Color.White
        Me.PanelCcontrols.Controls.Add(Me.Panel6)
        Me.PanelCcontrols.Controls.Add(Me.ProgInfoPanel)
        Me.PanelCcontrols.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelCcontrols.Location = New System.Drawing.Point(1, 1)
        Me.PanelCcontrols.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelCcontrols.Name = "PanelCcontrols"
        Me.PanelCcontrols.Size = New System.Drawing.Size(834, 578)
        Me.PanelCcontrols.TabIndex = 7
        '
        'Corner_TL_PictureBox
        '
        Me.Corner_TL_PictureBox.Image = My.Resources.Resources.Corner
        Me.Corner_TL_PictureBox.Location = New System.Drawing.Point(0, 0)
        Me.Corner_TL_PictureBox.Margin = New System.Windows.Forms.Padding(0)
        Me.Corner_TL_PictureBox.Name = "Corner_TL_PictureBox"
        Me.Corner_TL_PictureBox.Size = New System.Drawing.Size(92, 92)
        Me.Corner_TL_PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Corner_TL_PictureBox.TabIndex = 7
        Me.Corner_TL_PictureBox.TabStop = False
        '
        'Border_T_Panel
        '
        Me.Border_T_Panel.BackColor = System.Drawing.Color.Transparent
        Me.Border_T_Panel.BackgroundImage = My.Resources.Resources.Border
        Me.Border_T_Panel.Controls.Add(Me.FlowLayoutPanel2)
        Me.Border_T_Panel.Controls.Add(Me.FlowLayoutPanel1)
        Me.Border_T_Panel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Border_T_Panel.Location = New System.Drawing.Point(92, 0)
        Me.Border_T_Panel.Margin = New System.Windows.Forms.Padding(0)
        Me.Border_T_Panel.Name = "Border_T_Panel"
        Me.Border_T_Panel.Size = New System.Drawing.Size(852, 92)
        Me.Border_T_Panel.TabIndex = 5
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.Controls.Add(Me.FalsePictureBox3)
        Me.FlowLayoutPanel2.Controls.Add(Me.FalsePictureBox2)
        Me.FlowLayoutPanel2.Controls.Add(Me.FalsePictureBox1)
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(13, 12)
        Me.FlowLayoutPanel2.MaximumSize = New System.Drawing.Size(156, 74)
        Me.FlowLayoutPanel2.MinimumSize = New System.Drawing.Size(156, 74)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(156, 74)
        Me.FlowLayoutPanel2.TabIndex = 12
        '
        'FalsePictureBox3
        '
        Me.FalsePictureBox3.Image = My.Resources.Resources.R0
        Me.FalsePictureBox3.Location = New System.Drawing.Point(0, 0)
        Me.FalsePictureBox3.Margin = New System.Windows.Forms.Padding(0)
        Me.FalsePictureBox3.MaximumSize = New System.Drawing.Size(50, 71)
        Me.FalsePictureBox3.MinimumSize = New System.Drawing.Size(50, 71)
        Me.FalsePictureBox3.Name = "FalsePictureBox3"
        Me.FalsePictureBox3.Size = New System.Drawing.Size(50, 71)
        Me.FalsePictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.FalsePictureBox3.TabIndex = 11
        Me.FalsePictureBox3.TabStop = False
        '
        'FalsePictureBox2
        '
        Me.FalsePictureBox2.Image = My.Resources.Resources.R0
        Me.FalsePictureBox2.Location = New System.Drawing.Point(50, 0)
        Me.FalsePictureBox2.Margin = New System.Windows.Forms.Padding(0)
        Me.FalsePictureBox2.MaximumSize = New System.Drawing.Size(50, 71)
        Me.FalsePictureBox2.MinimumSize = New System.Drawing.Size(50, 71)
        Me.FalsePictureBox2.Name = "FalsePictureBox2"
        Me.FalsePictureBox2.Size = New System.Drawing.Size(50, 71)
        Me.FalsePictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.FalsePictureBox2.TabIndex = 11
        Me.FalsePictureBox2.TabStop = False
        '
        'FalsePictureBox1
        '
        Me.FalsePictureBox1.Image = My.Resources.Resources.R0
        Me.FalsePictureBox1.Location = New System.Drawing.Point(100, 0)
        Me.FalsePictureBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.FalsePictureBox1.MaximumSize = New System.Drawing.Size(50, 71)
        Me.FalsePictureBox1.MinimumSize = New System.Drawing.Size(50, 71)
        Me.FalsePictureBox1.Name = "FalsePictureBox1"
        Me.FalsePictureBox1.Size = New System.Drawing.Size(50, 71)
        Me.FalsePictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.FalsePictureBox1.TabIndex = 11
        Me.FalsePictureBox1.TabStop = False
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FlowLayoutPanel1.Controls.Add(Me.TruePictureBox3)
        Me.FlowLayoutPanel1.Controls.Add(Me.TruePictureBox2)
        Me.FlowLayoutPanel1.Controls.Add(Me.TruePictureBox1)
        Me.FlowLayoutPanel1.FlowDirection = System.Windows.Forms.FlowDirection.RightToLeft
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(693, 10)
        Me.FlowLayoutPanel1.MaximumSize = New System.Drawing.Size(156, 74)
        Me.FlowLayoutPanel1.MinimumSize = New System.Drawing.Size(156, 74)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(156, 74)
        Me.FlowLayoutPanel1.TabIndex = 12
        '
        'TruePictureBox3
        '
        Me.TruePictureBox3.Image = My.Resources.Resources.B0
        Me.TruePictureBox3.Location = New System.Drawing.Point(106, 0)
        Me.TruePictureBox3.Margin = New System.Windows.Forms.Padding(0)
        Me.TruePictureBox3.MaximumSize = New System.Drawing.Size(50, 71)
        Me.TruePictureBox3.MinimumSize = New System.Drawing.Size(50, 71)
        Me.TruePictureBox3.Name = "TruePictureBox3"
        Me.TruePictureBox3.Size = New System.Drawing.Size(50, 71)
        Me.TruePictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.TruePictureBox3.TabIndex = 11
        Me.TruePictureBox3.TabStop = False
        '
        'TruePictureBox2
        '
        Me.TruePictureBox2.Image = My.Resources.Resources.B0
        Me.TruePictureBox2.Location = New System.Drawing.Point(56, 0)
        Me.TruePictureBox2.Margin = New System.Windows.Forms.Padding(0)
        Me.TruePictureBox2.MaximumSize = New System.Drawing.Size(50, 71)
        Me.TruePictureBox2.MinimumSize = New System.Drawing.Size(50, 71)
        Me.TruePictureBox2.Name = "TruePictureBox2"
        Me.TruePictureBox2.Size = New System.Drawing.Size(50, 71)
        Me.TruePictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.TruePictureBox2.TabIndex = 11
        Me.TruePictureBox2.TabStop = False
        '
        'TruePictureBox1
        '
        Me.TruePictureBox1.Image = My.Resources.Resources.B0
        Me.TruePictureBox1.Location = New System.Drawing.Point(6, 0)
        Me.TruePictureBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.TruePictureBox1.MaximumSize = New System.Drawing.Size(50, 71)
        Me.TruePictureBox1.MinimumSize = New System.Drawing.Size(50, 71)
        Me.TruePictureBox1.Name = "TruePictureBox1"
        Me.TruePictureBox1.Size = New System.Drawing.Size(50, 71)
        Me.TruePictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.TruePictureBox1.TabIndex = 11
        Me.TruePictureBox1.TabStop = False
        '
        'Corner_DL_PictureBox
        '
        Me.Corner_DL_PictureBox.Image = My.Resources.Resources.Corner
        Me.Corner_DL_PictureBox.Location = New System.Drawing.Point(0, 688)
        Me.Corner_DL_PictureBox.Margin = New System.Windows.Forms.Padding(0)
        Me.Corner_DL_PictureBox.Name = "Corner_DL_PictureBox"
        Me.Corner_DL_PictureBox.Size = New System.Drawing.Size(92, 92)
        Me.Corner_DL_PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Corner_DL_PictureBox.TabIndex = 7
        Me.Corner_DL_PictureBox.TabStop = False
        '
        'Corner_DR_PictureBox
        '
        Me.Corner_DR_PictureBox.Image = My.Resources.Resources.Corner
        Me.Corner_DR_PictureBox.Location = New System.Drawing.Point(944, 688)
        Me.Corner_DR_PictureBox.Margin = New System.Windows.Forms.Padding(0)
        Me.Corner_DR_PictureBox.Name = "Corner_DR_PictureBox"
        Me.Corner_DR_PictureBox.Size = New System.Drawing.Size(92, 92)
        Me.Corner_DR_PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Corner_DR_PictureBox.TabIndex = 7
        Me.Corner_DR_PictureBox.TabStop = False
        '
        'Corner_TR_PictureBox
        '
        Me.Corner_TR_PictureBox.Image = My.Resources.Resources.Corner
        Me.Corner_TR_PictureBox.Location = New System.Drawing.Point(944, 0)
        Me.Corner_TR_PictureBox.Margin = New System.Windows.Forms.Padding(0)
        Me.Corner_TR_PictureBox.Name = "Corner_TR_PictureBox"
        Me.Corner_TR_PictureBox.Size = New System.Drawing.Size(92, 92)
        Me.Corner_TR_PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Corner_TR_PictureBox.TabIndex = 7
        Me.Corner_TR_PictureBox.TabStop = False
        '
        'Border_L_Panel
        '
        Me.Border_L_Panel.BackgroundImage = My.Resources.Resources.Border
        Me.Border_L_Panel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Border_L_Panel.Location = New System.Drawing.Point(0, 92)
        Me.Border_L_Panel.Margin = New System.Windows.Forms.Padding(0)
        Me.Border_L_Panel.Name = "Border_L_Panel"
        Me.Border_L_Panel.Size = New System.Drawing.Size(92, 596)
        Me.Border_L_Panel.TabIndex = 5
        '
        'Border_D_Panel
        '
        Me.Border_D_Panel.BackgroundImage = My.Resources.Resources.Border
        Me.Border_D_Panel.Controls.Add(Me.Exit_Button_Panle)
        Me.Border_D_Panel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Border_D_Panel.Location = New System.Drawing.Point(92, 688)
        Me.Border_D_Panel.Margin = New System.Windows.Forms.Padding(0)
        Me.Border_D_Panel.Name = "Border_D_Panel"
        Me.Border_D_Panel.Size = New System.Drawing.Size(852, 92)
        Me.Border_D_Panel.TabIndex = 5
        '
        'Exit_Button_Panle
        '
        Me.Exit_Button_Panle.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Exit_Button_Panle.BackColor = System.Drawing.Color.Transparent
        Me.Exit_Button_Panle.BackgroundImage = My.Resources.Resources.Exit_Button_Blue
        Me.Exit_Button_Panle.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Exit_Button_Panle.Location = New System.Drawing.Point(363, 34)
        Me.Exit_Button_Panle.MaximumSize = New System.Drawing.Size(127, 55)
        Me.Exit_Button_Panle.MinimumSize = New System.Drawing.Size(127, 55)
        Me.Exit_Button_Panle.Name = "Exit_Button_Panle"
        Me.Exit_Button_Panle.Size = New System.Drawing.Size(127, 55)
        Me.Exit_Button_Panle.TabIndex = 11
        '
        'Border_R_Panel
        '
        Me.Border_R_Panel.BackgroundImage = My.Resources.Resources.Border
        Me.Border_R_Panel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Border_R_Panel.Location = New System.Drawing.Point(944, 92)
        Me.Border_R_Panel.Margin = New System.Windows.Forms.Padding(0)
        Me.Border_R_Panel.Name = "Border_R_Panel"
        Me.Border_R_Panel.Size = New System.Drawing.Size(92, 596)
        Me.Border_R_Panel.TabIndex = 5
        '
        'QuestionForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1036, 780)
        Me.Controls.Add(Me.TableLayoutPanel4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(797, 464)
        Me.Name = "QuestionForm"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form1"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Multi_Choice_Panel.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Second_choice_S_Back_Panel.ResumeLayout(False)
        CType(Me.Second_choice_PictureBox_R, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Second_choice_PictureBox_L, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.First_choice_S_Back_Panel.ResumeLayout(False)
        CType(Me.First_choice_PictureBox_R, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.First_choice_PictureBox_L, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.RightOrwrong_Panel.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Wrong_Anser_S_Back_Panel.ResumeLayout(False)
        CType(Me.Wrong_Anser_PictureBox_R, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Wrong_Anser_PictureBox_L, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Right_Anser_S_Back_Panel.ResumeLayout(False)
        CType(Me.Right_Anser_PictureBox_R, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Right_Anser_PictureBox_L, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Results_Info_Panel.ResumeLayout(False)
        Me.Results_Info_Panel.PerformLayout()
        Me.ResultContainerPanel.ResumeLayout(False)
        Me.ResultContainerPanel.PerformLayout()
        Me.Stars_FlowLayoutPanel.ResumeLayout(False)
        CType(Me.Star1_PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Star2_PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Star3_PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Star4_PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Star5_PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PercentageInfo_TableLayoutPanel.ResumeLayout(False)
        Me.PercentageInfo_TableLayoutPanel.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        CType(Me.Smile_PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Numbers_FlowLayoutPanel.ResumeLayout(False)
        Me.Numbers_FlowLayoutPanel.PerformLayout()
        CType(Me.Percentage_PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Figure1_PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Figure2_PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Figure3_PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ProgInfoPanel.ResumeLayout(False)
        Me.ProgressConPanel.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.PanelCcontrols.ResumeLayout(False)
        CType(Me.Corner_TL_PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Border_T_Panel.ResumeLayout(False)
        Me.FlowLayoutPanel2.ResumeLayout(False)
        CType(Me.FalsePictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FalsePictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FalsePictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        CType(Me.TruePictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TruePictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TruePictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Corner_DL_PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Corner_DR_PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Corner_TR_PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Border_D_Panel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
