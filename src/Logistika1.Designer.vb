<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Logistika1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Logistika1))
        Me.RB_periodic = New System.Windows.Forms.RadioButton()
        Me.RB_minimum = New System.Windows.Forms.RadioButton()
        Me.Lbl_Receivables = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Lbl_payables = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TB_Receivables = New System.Windows.Forms.TrackBar()
        Me.TB_Payables = New System.Windows.Forms.TrackBar()
        Me.Check_Feedback = New System.Windows.Forms.CheckBox()
        Me.Pix_Feedback = New System.Windows.Forms.PictureBox()
        Me.GB_policy = New System.Windows.Forms.GroupBox()
        Me.Pix_Fork2 = New System.Windows.Forms.PictureBox()
        Me.Pix_P2 = New System.Windows.Forms.PictureBox()
        Me.Pix_P3 = New System.Windows.Forms.PictureBox()
        Me.Pix_P1 = New System.Windows.Forms.PictureBox()
        Me.Pix_C4 = New System.Windows.Forms.PictureBox()
        Me.Pix_C1 = New System.Windows.Forms.PictureBox()
        Me.Pix_B3 = New System.Windows.Forms.PictureBox()
        Me.Pix_C6 = New System.Windows.Forms.PictureBox()
        Me.Pix_C5 = New System.Windows.Forms.PictureBox()
        Me.Pix_C3 = New System.Windows.Forms.PictureBox()
        Me.Pix_C2 = New System.Windows.Forms.PictureBox()
        Me.Pix_B5 = New System.Windows.Forms.PictureBox()
        Me.Pix_B4 = New System.Windows.Forms.PictureBox()
        Me.Pix_B2 = New System.Windows.Forms.PictureBox()
        Me.Pix_B1 = New System.Windows.Forms.PictureBox()
        Me.Pix_D4 = New System.Windows.Forms.PictureBox()
        Me.Pix_D3 = New System.Windows.Forms.PictureBox()
        Me.Pix_D2 = New System.Windows.Forms.PictureBox()
        Me.Pix_D1 = New System.Windows.Forms.PictureBox()
        Me.Pix_A2 = New System.Windows.Forms.PictureBox()
        Me.Pix_A1 = New System.Windows.Forms.PictureBox()
        Me.Pix_Car1 = New System.Windows.Forms.PictureBox()
        Me.Btn_next = New System.Windows.Forms.Button()
        Me.Btn_Optimize = New System.Windows.Forms.Button()
        Me.BTN_Simulate = New System.Windows.Forms.Button()
        Me.TB_Text = New System.Windows.Forms.TextBox()
        Me.Arrow1 = New System.Windows.Forms.PictureBox()
        Me.Arrow4 = New System.Windows.Forms.PictureBox()
        Me.Arrow3 = New System.Windows.Forms.PictureBox()
        Me.Arrow2 = New System.Windows.Forms.PictureBox()
        Me.Arrow6 = New System.Windows.Forms.PictureBox()
        Me.Arrow5 = New System.Windows.Forms.PictureBox()
        Me.Arrow7 = New System.Windows.Forms.PictureBox()
        Me.Btn_Story = New System.Windows.Forms.Button()
        Me.Btn_Sim = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Lbl_regulartext = New System.Windows.Forms.TextBox()
        Me.Lbl_feedbacktext = New System.Windows.Forms.TextBox()
        CType(Me.TB_Receivables, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TB_Payables, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pix_Feedback, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GB_policy.SuspendLayout()
        CType(Me.Pix_Fork2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pix_P2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pix_P3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pix_P1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pix_C4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pix_C1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pix_B3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pix_C6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pix_C5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pix_C3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pix_C2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pix_B5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pix_B4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pix_B2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pix_B1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pix_D4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pix_D3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pix_D2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pix_D1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pix_A2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pix_A1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pix_Car1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Arrow1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Arrow4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Arrow3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Arrow2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Arrow6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Arrow5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Arrow7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RB_periodic
        '
        Me.RB_periodic.AutoSize = True
        Me.RB_periodic.Location = New System.Drawing.Point(21, 48)
        Me.RB_periodic.Name = "RB_periodic"
        Me.RB_periodic.Size = New System.Drawing.Size(74, 17)
        Me.RB_periodic.TabIndex = 52
        Me.RB_periodic.Text = "periodické"
        Me.RB_periodic.UseVisualStyleBackColor = True
        '
        'RB_minimum
        '
        Me.RB_minimum.AutoSize = True
        Me.RB_minimum.Checked = True
        Me.RB_minimum.Location = New System.Drawing.Point(21, 25)
        Me.RB_minimum.Name = "RB_minimum"
        Me.RB_minimum.Size = New System.Drawing.Size(109, 17)
        Me.RB_minimum.TabIndex = 0
        Me.RB_minimum.TabStop = True
        Me.RB_minimum.Text = "udržovat minimum"
        Me.RB_minimum.UseVisualStyleBackColor = True
        '
        'Lbl_Receivables
        '
        Me.Lbl_Receivables.AutoSize = True
        Me.Lbl_Receivables.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_Receivables.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Lbl_Receivables.Location = New System.Drawing.Point(1034, 582)
        Me.Lbl_Receivables.Name = "Lbl_Receivables"
        Me.Lbl_Receivables.Size = New System.Drawing.Size(23, 13)
        Me.Lbl_Receivables.TabIndex = 138
        Me.Lbl_Receivables.Text = "XX"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(1057, 582)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(25, 13)
        Me.Label4.TabIndex = 137
        Me.Label4.Text = "dnů"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(927, 582)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(110, 13)
        Me.Label5.TabIndex = 136
        Me.Label5.Text = "Splatnost pohledávek"
        '
        'Lbl_payables
        '
        Me.Lbl_payables.AutoSize = True
        Me.Lbl_payables.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_payables.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Lbl_payables.Location = New System.Drawing.Point(149, 473)
        Me.Lbl_payables.Name = "Lbl_payables"
        Me.Lbl_payables.Size = New System.Drawing.Size(23, 13)
        Me.Lbl_payables.TabIndex = 135
        Me.Lbl_payables.Text = "XX"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(172, 473)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(25, 13)
        Me.Label2.TabIndex = 134
        Me.Label2.Text = "dnů"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(57, 473)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(94, 13)
        Me.Label1.TabIndex = 133
        Me.Label1.Text = "Splatnost závazků"
        '
        'TB_Receivables
        '
        Me.TB_Receivables.BackColor = System.Drawing.Color.White
        Me.TB_Receivables.Enabled = False
        Me.TB_Receivables.Location = New System.Drawing.Point(946, 603)
        Me.TB_Receivables.Maximum = 50
        Me.TB_Receivables.Name = "TB_Receivables"
        Me.TB_Receivables.Size = New System.Drawing.Size(104, 45)
        Me.TB_Receivables.TabIndex = 132
        Me.TB_Receivables.Value = 14
        '
        'TB_Payables
        '
        Me.TB_Payables.BackColor = System.Drawing.Color.White
        Me.TB_Payables.Enabled = False
        Me.TB_Payables.Location = New System.Drawing.Point(72, 500)
        Me.TB_Payables.Maximum = 50
        Me.TB_Payables.Name = "TB_Payables"
        Me.TB_Payables.Size = New System.Drawing.Size(104, 45)
        Me.TB_Payables.TabIndex = 131
        Me.TB_Payables.Value = 14
        '
        'Check_Feedback
        '
        Me.Check_Feedback.AutoSize = True
        Me.Check_Feedback.BackColor = System.Drawing.Color.Transparent
        Me.Check_Feedback.Enabled = False
        Me.Check_Feedback.ForeColor = System.Drawing.Color.Teal
        Me.Check_Feedback.Location = New System.Drawing.Point(1137, 187)
        Me.Check_Feedback.Name = "Check_Feedback"
        Me.Check_Feedback.Size = New System.Drawing.Size(92, 17)
        Me.Check_Feedback.TabIndex = 130
        Me.Check_Feedback.Text = "Zpětná vazba"
        Me.Check_Feedback.UseVisualStyleBackColor = False
        '
        'Pix_Feedback
        '
        Me.Pix_Feedback.BackColor = System.Drawing.Color.White
        Me.Pix_Feedback.Location = New System.Drawing.Point(249, 66)
        Me.Pix_Feedback.Name = "Pix_Feedback"
        Me.Pix_Feedback.Size = New System.Drawing.Size(770, 87)
        Me.Pix_Feedback.TabIndex = 129
        Me.Pix_Feedback.TabStop = False
        '
        'GB_policy
        '
        Me.GB_policy.BackColor = System.Drawing.Color.Transparent
        Me.GB_policy.Controls.Add(Me.RB_periodic)
        Me.GB_policy.Controls.Add(Me.RB_minimum)
        Me.GB_policy.Enabled = False
        Me.GB_policy.ForeColor = System.Drawing.Color.Teal
        Me.GB_policy.Location = New System.Drawing.Point(58, 380)
        Me.GB_policy.Name = "GB_policy"
        Me.GB_policy.Size = New System.Drawing.Size(143, 78)
        Me.GB_policy.TabIndex = 126
        Me.GB_policy.TabStop = False
        Me.GB_policy.Text = "Objednávky"
        '
        'Pix_Fork2
        '
        Me.Pix_Fork2.BackColor = System.Drawing.Color.Transparent
        Me.Pix_Fork2.BackgroundImage = My.Resources.Resources.ForkWare
        Me.Pix_Fork2.Location = New System.Drawing.Point(771, 266)
        Me.Pix_Fork2.Name = "Pix_Fork2"
        Me.Pix_Fork2.Size = New System.Drawing.Size(62, 36)
        Me.Pix_Fork2.TabIndex = 124
        Me.Pix_Fork2.TabStop = False
        '
        'Pix_P2
        '
        Me.Pix_P2.BackColor = System.Drawing.Color.Transparent
        Me.Pix_P2.BackgroundImage = My.Resources.Resources.ProductB
        Me.Pix_P2.Location = New System.Drawing.Point(939, 397)
        Me.Pix_P2.Name = "Pix_P2"
        Me.Pix_P2.Size = New System.Drawing.Size(50, 40)
        Me.Pix_P2.TabIndex = 123
        Me.Pix_P2.TabStop = False
        '
        'Pix_P3
        '
        Me.Pix_P3.BackColor = System.Drawing.Color.Transparent
        Me.Pix_P3.BackgroundImage = My.Resources.Resources.ProductC
        Me.Pix_P3.Location = New System.Drawing.Point(1095, 362)
        Me.Pix_P3.Name = "Pix_P3"
        Me.Pix_P3.Size = New System.Drawing.Size(50, 40)
        Me.Pix_P3.TabIndex = 122
        Me.Pix_P3.TabStop = False
        '
        'Pix_P1
        '
        Me.Pix_P1.BackColor = System.Drawing.Color.Transparent
        Me.Pix_P1.BackgroundImage = My.Resources.Resources.ProductA
        Me.Pix_P1.Location = New System.Drawing.Point(874, 362)
        Me.Pix_P1.Name = "Pix_P1"
        Me.Pix_P1.Size = New System.Drawing.Size(50, 40)
        Me.Pix_P1.TabIndex = 121
        Me.Pix_P1.TabStop = False
        '
        'Pix_C4
        '
        Me.Pix_C4.BackColor = System.Drawing.Color.Transparent
        Me.Pix_C4.BackgroundImage = CType(resources.GetObject("Pix_C4.BackgroundImage"), System.Drawing.Image)
        Me.Pix_C4.Location = New System.Drawing.Point(600, 408)
        Me.Pix_C4.Name = "Pix_C4"
        Me.Pix_C4.Size = New System.Drawing.Size(30, 29)
        Me.Pix_C4.TabIndex = 120
        Me.Pix_C4.TabStop = False
        '
        'Pix_C1
        '
        Me.Pix_C1.BackColor = System.Drawing.Color.Transparent
        Me.Pix_C1.BackgroundImage = CType(resources.GetObject("Pix_C1.BackgroundImage"), System.Drawing.Image)
        Me.Pix_C1.Location = New System.Drawing.Point(600, 443)
        Me.Pix_C1.Name = "Pix_C1"
        Me.Pix_C1.Size = New System.Drawing.Size(30, 29)
        Me.Pix_C1.TabIndex = 119
        Me.Pix_C1.TabStop = False
        '
        'Pix_B3
        '
        Me.Pix_B3.BackColor = System.Drawing.Color.Transparent
        Me.Pix_B3.BackgroundImage = CType(resources.GetObject("Pix_B3.BackgroundImage"), System.Drawing.Image)
        Me.Pix_B3.Location = New System.Drawing.Point(465, 443)
        Me.Pix_B3.Name = "Pix_B3"
        Me.Pix_B3.Size = New System.Drawing.Size(30, 29)
        Me.Pix_B3.TabIndex = 117
        Me.Pix_B3.TabStop = False
        '
        'Pix_C6
        '
        Me.Pix_C6.BackColor = System.Drawing.Color.Transparent
        Me.Pix_C6.BackgroundImage = CType(resources.GetObject("Pix_C6.BackgroundImage"), System.Drawing.Image)
        Me.Pix_C6.Location = New System.Drawing.Point(672, 408)
        Me.Pix_C6.Name = "Pix_C6"
        Me.Pix_C6.Size = New System.Drawing.Size(30, 29)
        Me.Pix_C6.TabIndex = 112
        Me.Pix_C6.TabStop = False
        '
        'Pix_C5
        '
        Me.Pix_C5.BackColor = System.Drawing.Color.Transparent
        Me.Pix_C5.BackgroundImage = CType(resources.GetObject("Pix_C5.BackgroundImage"), System.Drawing.Image)
        Me.Pix_C5.Location = New System.Drawing.Point(636, 408)
        Me.Pix_C5.Name = "Pix_C5"
        Me.Pix_C5.Size = New System.Drawing.Size(30, 29)
        Me.Pix_C5.TabIndex = 111
        Me.Pix_C5.TabStop = False
        '
        'Pix_C3
        '
        Me.Pix_C3.BackColor = System.Drawing.Color.Transparent
        Me.Pix_C3.BackgroundImage = CType(resources.GetObject("Pix_C3.BackgroundImage"), System.Drawing.Image)
        Me.Pix_C3.Location = New System.Drawing.Point(672, 443)
        Me.Pix_C3.Name = "Pix_C3"
        Me.Pix_C3.Size = New System.Drawing.Size(30, 29)
        Me.Pix_C3.TabIndex = 110
        Me.Pix_C3.TabStop = False
        '
        'Pix_C2
        '
        Me.Pix_C2.BackColor = System.Drawing.Color.Transparent
        Me.Pix_C2.BackgroundImage = CType(resources.GetObject("Pix_C2.BackgroundImage"), System.Drawing.Image)
        Me.Pix_C2.Location = New System.Drawing.Point(636, 443)
        Me.Pix_C2.Name = "Pix_C2"
        Me.Pix_C2.Size = New System.Drawing.Size(30, 29)
        Me.Pix_C2.TabIndex = 109
        Me.Pix_C2.TabStop = False
        '
        'Pix_B5
        '
        Me.Pix_B5.BackColor = System.Drawing.Color.Transparent
        Me.Pix_B5.BackgroundImage = CType(resources.GetObject("Pix_B5.BackgroundImage"), System.Drawing.Image)
        Me.Pix_B5.Location = New System.Drawing.Point(429, 408)
        Me.Pix_B5.Name = "Pix_B5"
        Me.Pix_B5.Size = New System.Drawing.Size(30, 29)
        Me.Pix_B5.TabIndex = 104
        Me.Pix_B5.TabStop = False
        '
        'Pix_B4
        '
        Me.Pix_B4.BackColor = System.Drawing.Color.Transparent
        Me.Pix_B4.BackgroundImage = CType(resources.GetObject("Pix_B4.BackgroundImage"), System.Drawing.Image)
        Me.Pix_B4.Location = New System.Drawing.Point(393, 408)
        Me.Pix_B4.Name = "Pix_B4"
        Me.Pix_B4.Size = New System.Drawing.Size(30, 29)
        Me.Pix_B4.TabIndex = 103
        Me.Pix_B4.TabStop = False
        '
        'Pix_B2
        '
        Me.Pix_B2.BackColor = System.Drawing.Color.Transparent
        Me.Pix_B2.BackgroundImage = CType(resources.GetObject("Pix_B2.BackgroundImage"), System.Drawing.Image)
        Me.Pix_B2.Location = New System.Drawing.Point(429, 443)
        Me.Pix_B2.Name = "Pix_B2"
        Me.Pix_B2.Size = New System.Drawing.Size(30, 29)
        Me.Pix_B2.TabIndex = 102
        Me.Pix_B2.TabStop = False
        '
        'Pix_B1
        '
        Me.Pix_B1.BackColor = System.Drawing.Color.Transparent
        Me.Pix_B1.BackgroundImage = CType(resources.GetObject("Pix_B1.BackgroundImage"), System.Drawing.Image)
        Me.Pix_B1.Location = New System.Drawing.Point(393, 443)
        Me.Pix_B1.Name = "Pix_B1"
        Me.Pix_B1.Size = New System.Drawing.Size(30, 29)
        Me.Pix_B1.TabIndex = 101
        Me.Pix_B1.TabStop = False
        '
        'Pix_D4
        '
        Me.Pix_D4.BackColor = System.Drawing.Color.Transparent
        Me.Pix_D4.BackgroundImage = CType(resources.GetObject("Pix_D4.BackgroundImage"), System.Drawing.Image)
        Me.Pix_D4.Location = New System.Drawing.Point(672, 257)
        Me.Pix_D4.Name = "Pix_D4"
        Me.Pix_D4.Size = New System.Drawing.Size(30, 29)
        Me.Pix_D4.TabIndex = 94
        Me.Pix_D4.TabStop = False
        '
        'Pix_D3
        '
        Me.Pix_D3.BackColor = System.Drawing.Color.Transparent
        Me.Pix_D3.BackgroundImage = CType(resources.GetObject("Pix_D3.BackgroundImage"), System.Drawing.Image)
        Me.Pix_D3.Location = New System.Drawing.Point(636, 257)
        Me.Pix_D3.Name = "Pix_D3"
        Me.Pix_D3.Size = New System.Drawing.Size(30, 29)
        Me.Pix_D3.TabIndex = 93
        Me.Pix_D3.TabStop = False
        '
        'Pix_D2
        '
        Me.Pix_D2.BackColor = System.Drawing.Color.Transparent
        Me.Pix_D2.BackgroundImage = CType(resources.GetObject("Pix_D2.BackgroundImage"), System.Drawing.Image)
        Me.Pix_D2.Location = New System.Drawing.Point(672, 292)
        Me.Pix_D2.Name = "Pix_D2"
        Me.Pix_D2.Size = New System.Drawing.Size(30, 29)
        Me.Pix_D2.TabIndex = 92
        Me.Pix_D2.TabStop = False
        '
        'Pix_D1
        '
        Me.Pix_D1.BackColor = System.Drawing.Color.Transparent
        Me.Pix_D1.BackgroundImage = CType(resources.GetObject("Pix_D1.BackgroundImage"), System.Drawing.Image)
        Me.Pix_D1.Location = New System.Drawing.Point(636, 292)
        Me.Pix_D1.Name = "Pix_D1"
        Me.Pix_D1.Size = New System.Drawing.Size(30, 29)
        Me.Pix_D1.TabIndex = 91
        Me.Pix_D1.TabStop = False
        '
        'Pix_A2
        '
        Me.Pix_A2.BackColor = System.Drawing.Color.Transparent
        Me.Pix_A2.BackgroundImage = CType(resources.GetObject("Pix_A2.BackgroundImage"), System.Drawing.Image)
        Me.Pix_A2.Location = New System.Drawing.Point(429, 292)
        Me.Pix_A2.Name = "Pix_A2"
        Me.Pix_A2.Size = New System.Drawing.Size(30, 29)
        Me.Pix_A2.TabIndex = 82
        Me.Pix_A2.TabStop = False
        '
        'Pix_A1
        '
        Me.Pix_A1.BackColor = System.Drawing.Color.Transparent
        Me.Pix_A1.BackgroundImage = CType(resources.GetObject("Pix_A1.BackgroundImage"), System.Drawing.Image)
        Me.Pix_A1.Location = New System.Drawing.Point(393, 292)
        Me.Pix_A1.Name = "Pix_A1"
        Me.Pix_A1.Size = New System.Drawing.Size(30, 29)
        Me.Pix_A1.TabIndex = 81
        Me.Pix_A1.TabStop = False
        '
        'Pix_Car1
        '
        Me.Pix_Car1.BackColor = System.Drawing.Color.Transparent
        Me.Pix_Car1.BackgroundImage = My.Resources.Resources.CarHere
        Me.Pix_Car1.Location = New System.Drawing.Point(125, 301)
        Me.Pix_Car1.Name = "Pix_Car1"
        Me.Pix_Car1.Size = New System.Drawing.Size(88, 59)
        Me.Pix_Car1.TabIndex = 79
        Me.Pix_Car1.TabStop = False
        '
        'Btn_next
        '
        Me.Btn_next.Enabled = False
        Me.Btn_next.ForeColor = System.Drawing.Color.Teal
        Me.Btn_next.Location = New System.Drawing.Point(1137, 131)
        Me.Btn_next.Name = "Btn_next"
        Me.Btn_next.Size = New System.Drawing.Size(83, 33)
        Me.Btn_next.TabIndex = 77
        Me.Btn_next.Text = "Podrobnosti"
        Me.Btn_next.UseVisualStyleBackColor = True
        '
        'Btn_Optimize
        '
        Me.Btn_Optimize.Enabled = False
        Me.Btn_Optimize.ForeColor = System.Drawing.Color.Purple
        Me.Btn_Optimize.Location = New System.Drawing.Point(1137, 92)
        Me.Btn_Optimize.Name = "Btn_Optimize"
        Me.Btn_Optimize.Size = New System.Drawing.Size(83, 33)
        Me.Btn_Optimize.TabIndex = 76
        Me.Btn_Optimize.Text = "Optimalizace"
        Me.Btn_Optimize.UseVisualStyleBackColor = True
        '
        'BTN_Simulate
        '
        Me.BTN_Simulate.Enabled = False
        Me.BTN_Simulate.ForeColor = System.Drawing.Color.Teal
        Me.BTN_Simulate.Location = New System.Drawing.Point(1137, 53)
        Me.BTN_Simulate.Name = "BTN_Simulate"
        Me.BTN_Simulate.Size = New System.Drawing.Size(83, 33)
        Me.BTN_Simulate.TabIndex = 75
        Me.BTN_Simulate.Text = "Simulace"
        Me.BTN_Simulate.UseVisualStyleBackColor = True
        '
        'TB_Text
        '
        Me.TB_Text.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TB_Text.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TB_Text.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.TB_Text.Location = New System.Drawing.Point(235, 515)
        Me.TB_Text.Multiline = True
        Me.TB_Text.Name = "TB_Text"
        Me.TB_Text.Size = New System.Drawing.Size(661, 194)
        Me.TB_Text.TabIndex = 146
        '
        'Arrow1
        '
        Me.Arrow1.BackColor = System.Drawing.Color.Transparent
        Me.Arrow1.BackgroundImage = My.Resources.Resources.Arrow
        Me.Arrow1.Location = New System.Drawing.Point(1037, 53)
        Me.Arrow1.Name = "Arrow1"
        Me.Arrow1.Size = New System.Drawing.Size(89, 33)
        Me.Arrow1.TabIndex = 148
        Me.Arrow1.TabStop = False
        '
        'Arrow4
        '
        Me.Arrow4.BackColor = System.Drawing.Color.Transparent
        Me.Arrow4.BackgroundImage = My.Resources.Resources.Arrow
        Me.Arrow4.Location = New System.Drawing.Point(1037, 178)
        Me.Arrow4.Name = "Arrow4"
        Me.Arrow4.Size = New System.Drawing.Size(89, 33)
        Me.Arrow4.TabIndex = 149
        Me.Arrow4.TabStop = False
        '
        'Arrow3
        '
        Me.Arrow3.BackColor = System.Drawing.Color.Transparent
        Me.Arrow3.BackgroundImage = My.Resources.Resources.Arrow
        Me.Arrow3.Location = New System.Drawing.Point(1037, 131)
        Me.Arrow3.Name = "Arrow3"
        Me.Arrow3.Size = New System.Drawing.Size(89, 33)
        Me.Arrow3.TabIndex = 150
        Me.Arrow3.TabStop = False
        '
        'Arrow2
        '
        Me.Arrow2.BackColor = System.Drawing.Color.Transparent
        Me.Arrow2.BackgroundImage = My.Resources.Resources.Arrow
        Me.Arrow2.Location = New System.Drawing.Point(1037, 92)
        Me.Arrow2.Name = "Arrow2"
        Me.Arrow2.Size = New System.Drawing.Size(89, 33)
        Me.Arrow2.TabIndex = 151
        Me.Arrow2.TabStop = False
        '
        'Arrow6
        '
        Me.Arrow6.BackColor = System.Drawing.Color.Transparent
        Me.Arrow6.BackgroundImage = My.Resources.Resources.BackArrow
        Me.Arrow6.Location = New System.Drawing.Point(1095, 582)
        Me.Arrow6.Name = "Arrow6"
        Me.Arrow6.Size = New System.Drawing.Size(89, 33)
        Me.Arrow6.TabIndex = 152
        Me.Arrow6.TabStop = False
        '
        'Arrow5
        '
        Me.Arrow5.BackColor = System.Drawing.Color.Transparent
        Me.Arrow5.BackgroundImage = My.Resources.Resources.BackArrow
        Me.Arrow5.Location = New System.Drawing.Point(218, 408)
        Me.Arrow5.Name = "Arrow5"
        Me.Arrow5.Size = New System.Drawing.Size(89, 33)
        Me.Arrow5.TabIndex = 153
        Me.Arrow5.TabStop = False
        '
        'Arrow7
        '
        Me.Arrow7.BackColor = System.Drawing.Color.Transparent
        Me.Arrow7.BackgroundImage = My.Resources.Resources.BackArrow
        Me.Arrow7.Location = New System.Drawing.Point(218, 473)
        Me.Arrow7.Name = "Arrow7"
        Me.Arrow7.Size = New System.Drawing.Size(89, 33)
        Me.Arrow7.TabIndex = 154
        Me.Arrow7.TabStop = False
        '
        'Btn_Story
        '
        Me.Btn_Story.BackColor = System.Drawing.Color.Gainsboro
        Me.Btn_Story.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Btn_Story.Location = New System.Drawing.Point(1037, 646)
        Me.Btn_Story.Name = "Btn_Story"
        Me.Btn_Story.Size = New System.Drawing.Size(97, 44)
        Me.Btn_Story.TabIndex = 157
        Me.Btn_Story.Text = "Příběh"
        Me.Btn_Story.UseVisualStyleBackColor = False
        '
        'Btn_Sim
        '
        Me.Btn_Sim.BackColor = System.Drawing.Color.Gainsboro
        Me.Btn_Sim.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Btn_Sim.Location = New System.Drawing.Point(1153, 646)
        Me.Btn_Sim.Name = "Btn_Sim"
        Me.Btn_Sim.Size = New System.Drawing.Size(97, 44)
        Me.Btn_Sim.TabIndex = 156
        Me.Btn_Sim.Text = "Přímo k simulátoru"
        Me.Btn_Sim.UseVisualStyleBackColor = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 500
        '
        'Lbl_regulartext
        '
        Me.Lbl_regulartext.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Lbl_regulartext.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Lbl_regulartext.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.Lbl_regulartext.Location = New System.Drawing.Point(161, 66)
        Me.Lbl_regulartext.Multiline = True
        Me.Lbl_regulartext.Name = "Lbl_regulartext"
        Me.Lbl_regulartext.Size = New System.Drawing.Size(858, 87)
        Me.Lbl_regulartext.TabIndex = 159
        '
        'Lbl_feedbacktext
        '
        Me.Lbl_feedbacktext.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Lbl_feedbacktext.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Lbl_feedbacktext.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.Lbl_feedbacktext.Location = New System.Drawing.Point(51, 167)
        Me.Lbl_feedbacktext.Multiline = True
        Me.Lbl_feedbacktext.Name = "Lbl_feedbacktext"
        Me.Lbl_feedbacktext.Size = New System.Drawing.Size(466, 89)
        Me.Lbl_feedbacktext.TabIndex = 160
        '
        'Logistika1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.Logistics2
        Me.ClientSize = New System.Drawing.Size(1286, 734)
        Me.Controls.Add(Me.Lbl_feedbacktext)
        Me.Controls.Add(Me.Lbl_regulartext)
        Me.Controls.Add(Me.Btn_Story)
        Me.Controls.Add(Me.Btn_Sim)
        Me.Controls.Add(Me.Arrow7)
        Me.Controls.Add(Me.Arrow5)
        Me.Controls.Add(Me.Arrow6)
        Me.Controls.Add(Me.Arrow2)
        Me.Controls.Add(Me.Arrow3)
        Me.Controls.Add(Me.Arrow4)
        Me.Controls.Add(Me.Arrow1)
        Me.Controls.Add(Me.TB_Text)
        Me.Controls.Add(Me.Lbl_Receivables)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Lbl_payables)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TB_Receivables)
        Me.Controls.Add(Me.TB_Payables)
        Me.Controls.Add(Me.Check_Feedback)
        Me.Controls.Add(Me.Pix_Feedback)
        Me.Controls.Add(Me.GB_policy)
        Me.Controls.Add(Me.Pix_Fork2)
        Me.Controls.Add(Me.Pix_P2)
        Me.Controls.Add(Me.Pix_P3)
        Me.Controls.Add(Me.Pix_P1)
        Me.Controls.Add(Me.Pix_C4)
        Me.Controls.Add(Me.Pix_C1)
        Me.Controls.Add(Me.Pix_B3)
        Me.Controls.Add(Me.Pix_C6)
        Me.Controls.Add(Me.Pix_C5)
        Me.Controls.Add(Me.Pix_C3)
        Me.Controls.Add(Me.Pix_C2)
        Me.Controls.Add(Me.Pix_B5)
        Me.Controls.Add(Me.Pix_B4)
        Me.Controls.Add(Me.Pix_B2)
        Me.Controls.Add(Me.Pix_B1)
        Me.Controls.Add(Me.Pix_D4)
        Me.Controls.Add(Me.Pix_D3)
        Me.Controls.Add(Me.Pix_D2)
        Me.Controls.Add(Me.Pix_D1)
        Me.Controls.Add(Me.Pix_A2)
        Me.Controls.Add(Me.Pix_A1)
        Me.Controls.Add(Me.Pix_Car1)
        Me.Controls.Add(Me.Btn_next)
        Me.Controls.Add(Me.Btn_Optimize)
        Me.Controls.Add(Me.BTN_Simulate)
        Me.Name = "Logistika1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Logistika1"
        CType(Me.TB_Receivables, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TB_Payables, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pix_Feedback, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GB_policy.ResumeLayout(False)
        Me.GB_policy.PerformLayout()
        CType(Me.Pix_Fork2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pix_P2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pix_P3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pix_P1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pix_C4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pix_C1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pix_B3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pix_C6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pix_C5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pix_C3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pix_C2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pix_B5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pix_B4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pix_B2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pix_B1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pix_D4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pix_D3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pix_D2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pix_D1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pix_A2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pix_A1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pix_Car1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Arrow1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Arrow4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Arrow3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Arrow2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Arrow6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Arrow5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Arrow7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RB_periodic As System.Windows.Forms.RadioButton
    Friend WithEvents RB_minimum As System.Windows.Forms.RadioButton
    Friend WithEvents Lbl_Receivables As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Lbl_payables As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TB_Receivables As System.Windows.Forms.TrackBar
    Friend WithEvents TB_Payables As System.Windows.Forms.TrackBar
    Friend WithEvents Check_Feedback As System.Windows.Forms.CheckBox
    Friend WithEvents Pix_Feedback As System.Windows.Forms.PictureBox
    Friend WithEvents GB_policy As System.Windows.Forms.GroupBox
    Friend WithEvents Pix_Fork2 As System.Windows.Forms.PictureBox
    Friend WithEvents Pix_P2 As System.Windows.Forms.PictureBox
    Friend WithEvents Pix_P3 As System.Windows.Forms.PictureBox
    Friend WithEvents Pix_P1 As System.Windows.Forms.PictureBox
    Friend WithEvents Pix_C4 As System.Windows.Forms.PictureBox
    Friend WithEvents Pix_C1 As System.Windows.Forms.PictureBox
    Friend WithEvents Pix_B3 As System.Windows.Forms.PictureBox
    Friend WithEvents Pix_C6 As System.Windows.Forms.PictureBox
    Friend WithEvents Pix_C5 As System.Windows.Forms.PictureBox
    Friend WithEvents Pix_C3 As System.Windows.Forms.PictureBox
    Friend WithEvents Pix_C2 As System.Windows.Forms.PictureBox
    Friend WithEvents Pix_B5 As System.Windows.Forms.PictureBox
    Friend WithEvents Pix_B4 As System.Windows.Forms.PictureBox
    Friend WithEvents Pix_B2 As System.Windows.Forms.PictureBox
    Friend WithEvents Pix_B1 As System.Windows.Forms.PictureBox
    Friend WithEvents Pix_D4 As System.Windows.Forms.PictureBox
    Friend WithEvents Pix_D3 As System.Windows.Forms.PictureBox
    Friend WithEvents Pix_D2 As System.Windows.Forms.PictureBox
    Friend WithEvents Pix_D1 As System.Windows.Forms.PictureBox
    Friend WithEvents Pix_A2 As System.Windows.Forms.PictureBox
    Friend WithEvents Pix_A1 As System.Windows.Forms.PictureBox
    Friend WithEvents Pix_Car1 As System.Windows.Forms.PictureBox
    Friend WithEvents Btn_next As System.Windows.Forms.Button
    Friend WithEvents Btn_Optimize As System.Windows.Forms.Button
    Friend WithEvents BTN_Simulate As System.Windows.Forms.Button
    Friend WithEvents TB_Text As System.Windows.Forms.TextBox
    Friend WithEvents Arrow1 As System.Windows.Forms.PictureBox
    Friend WithEvents Arrow4 As System.Windows.Forms.PictureBox
    Friend WithEvents Arrow3 As System.Windows.Forms.PictureBox
    Friend WithEvents Arrow2 As System.Windows.Forms.PictureBox
    Friend WithEvents Arrow6 As System.Windows.Forms.PictureBox
    Friend WithEvents Arrow5 As System.Windows.Forms.PictureBox
    Friend WithEvents Arrow7 As System.Windows.Forms.PictureBox
    Friend WithEvents Btn_Story As System.Windows.Forms.Button
    Friend WithEvents Btn_Sim As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Lbl_regulartext As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_feedbacktext As System.Windows.Forms.TextBox
End Class
