<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Logistics2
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Logistics2))
        Me.BTN_Simulate = New System.Windows.Forms.Button()
        Me.Btn_Optimize = New System.Windows.Forms.Button()
        Me.Btn_next = New System.Windows.Forms.Button()
        Me.Btn_Exit = New System.Windows.Forms.Button()
        Me.Pix_Car1 = New System.Windows.Forms.PictureBox()
        Me.Pix_Car2 = New System.Windows.Forms.PictureBox()
        Me.Pix_A1 = New System.Windows.Forms.PictureBox()
        Me.Pix_A2 = New System.Windows.Forms.PictureBox()
        Me.Pix_A3 = New System.Windows.Forms.PictureBox()
        Me.Pix_A4 = New System.Windows.Forms.PictureBox()
        Me.Pix_D4 = New System.Windows.Forms.PictureBox()
        Me.Pix_D3 = New System.Windows.Forms.PictureBox()
        Me.Pix_D2 = New System.Windows.Forms.PictureBox()
        Me.Pix_D1 = New System.Windows.Forms.PictureBox()
        Me.Pix_B10 = New System.Windows.Forms.PictureBox()
        Me.Pix_B9 = New System.Windows.Forms.PictureBox()
        Me.Pix_B8 = New System.Windows.Forms.PictureBox()
        Me.Pix_B7 = New System.Windows.Forms.PictureBox()
        Me.Pix_C9 = New System.Windows.Forms.PictureBox()
        Me.Pix_C10 = New System.Windows.Forms.PictureBox()
        Me.Pix_C7 = New System.Windows.Forms.PictureBox()
        Me.Pix_C8 = New System.Windows.Forms.PictureBox()
        Me.Pix_P1 = New System.Windows.Forms.PictureBox()
        Me.Pix_P3 = New System.Windows.Forms.PictureBox()
        Me.Pix_P2 = New System.Windows.Forms.PictureBox()
        Me.Pix_Fork2 = New System.Windows.Forms.PictureBox()
        Me.Pix_Fork1 = New System.Windows.Forms.PictureBox()
        Me.Pix_B1 = New System.Windows.Forms.PictureBox()
        Me.Pix_B2 = New System.Windows.Forms.PictureBox()
        Me.Pix_B4 = New System.Windows.Forms.PictureBox()
        Me.Pix_B5 = New System.Windows.Forms.PictureBox()
        Me.Pix_C2 = New System.Windows.Forms.PictureBox()
        Me.Pix_C3 = New System.Windows.Forms.PictureBox()
        Me.Pix_C5 = New System.Windows.Forms.PictureBox()
        Me.Pix_C6 = New System.Windows.Forms.PictureBox()
        Me.Pix_B3 = New System.Windows.Forms.PictureBox()
        Me.Pix_B6 = New System.Windows.Forms.PictureBox()
        Me.Pix_C1 = New System.Windows.Forms.PictureBox()
        Me.Pix_C4 = New System.Windows.Forms.PictureBox()
        Me.Pix_A5 = New System.Windows.Forms.PictureBox()
        Me.Pix_A6 = New System.Windows.Forms.PictureBox()
        Me.Pix_A7 = New System.Windows.Forms.PictureBox()
        Me.Pix_A8 = New System.Windows.Forms.PictureBox()
        Me.Pix_A9 = New System.Windows.Forms.PictureBox()
        Me.Pix_A10 = New System.Windows.Forms.PictureBox()
        Me.Pix_D6 = New System.Windows.Forms.PictureBox()
        Me.Pix_D5 = New System.Windows.Forms.PictureBox()
        Me.Pix_D9 = New System.Windows.Forms.PictureBox()
        Me.Pix_D8 = New System.Windows.Forms.PictureBox()
        Me.Pix_D7 = New System.Windows.Forms.PictureBox()
        Me.Pix_D10 = New System.Windows.Forms.PictureBox()
        Me.Groupbox1 = New System.Windows.Forms.GroupBox()
        Me.RB_periodic = New System.Windows.Forms.RadioButton()
        Me.RB_minimum = New System.Windows.Forms.RadioButton()
        Me.Pix_Stock = New System.Windows.Forms.PictureBox()
        Me.Pix_Profit = New System.Windows.Forms.PictureBox()
        Me.Pix_Feedback = New System.Windows.Forms.PictureBox()
        Me.Check_Feedback = New System.Windows.Forms.CheckBox()
        Me.TB_Payables = New System.Windows.Forms.TrackBar()
        Me.TB_Receivables = New System.Windows.Forms.TrackBar()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Lbl_payables = New System.Windows.Forms.Label()
        Me.Lbl_Receivables = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Lbl_MaterialA = New System.Windows.Forms.Label()
        Me.Lbl_MaterialD = New System.Windows.Forms.Label()
        Me.Lbl_MaterialB = New System.Windows.Forms.Label()
        Me.Lbl_MaterialC = New System.Windows.Forms.Label()
        Me.Lbl_ProductVA = New System.Windows.Forms.Label()
        Me.Lbl_ProductVB = New System.Windows.Forms.Label()
        Me.Lbl_ProductVC = New System.Windows.Forms.Label()
        Me.Lbl_Material = New System.Windows.Forms.Label()
        Me.Lbl_Profit = New System.Windows.Forms.Label()
        Me.Lbl_day = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Hyperlink = New System.Windows.Forms.Label()
        CType(Me.Pix_Car1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pix_Car2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pix_A1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pix_A2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pix_A3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pix_A4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pix_D4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pix_D3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pix_D2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pix_D1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pix_B10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pix_B9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pix_B8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pix_B7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pix_C9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pix_C10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pix_C7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pix_C8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pix_P1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pix_P3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pix_P2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pix_Fork2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pix_Fork1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pix_B1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pix_B2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pix_B4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pix_B5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pix_C2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pix_C3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pix_C5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pix_C6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pix_B3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pix_B6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pix_C1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pix_C4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pix_A5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pix_A6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pix_A7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pix_A8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pix_A9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pix_A10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pix_D6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pix_D5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pix_D9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pix_D8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pix_D7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pix_D10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Groupbox1.SuspendLayout()
        CType(Me.Pix_Stock, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pix_Profit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pix_Feedback, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TB_Payables, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TB_Receivables, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BTN_Simulate
        '
        Me.BTN_Simulate.ForeColor = System.Drawing.Color.Teal
        resources.ApplyResources(Me.BTN_Simulate, "BTN_Simulate")
        Me.BTN_Simulate.Name = "BTN_Simulate"
        Me.BTN_Simulate.UseVisualStyleBackColor = True
        '
        'Btn_Optimize
        '
        Me.Btn_Optimize.ForeColor = System.Drawing.Color.Purple
        resources.ApplyResources(Me.Btn_Optimize, "Btn_Optimize")
        Me.Btn_Optimize.Name = "Btn_Optimize"
        Me.Btn_Optimize.UseVisualStyleBackColor = True
        '
        'Btn_next
        '
        Me.Btn_next.ForeColor = System.Drawing.Color.Teal
        resources.ApplyResources(Me.Btn_next, "Btn_next")
        Me.Btn_next.Name = "Btn_next"
        Me.Btn_next.UseVisualStyleBackColor = True
        '
        'Btn_Exit
        '
        Me.Btn_Exit.ForeColor = System.Drawing.SystemColors.Highlight
        resources.ApplyResources(Me.Btn_Exit, "Btn_Exit")
        Me.Btn_Exit.Name = "Btn_Exit"
        Me.Btn_Exit.UseVisualStyleBackColor = True
        '
        'Pix_Car1
        '
        Me.Pix_Car1.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Pix_Car1, "Pix_Car1")
        Me.Pix_Car1.Name = "Pix_Car1"
        Me.Pix_Car1.TabStop = False
        '
        'Pix_Car2
        '
        Me.Pix_Car2.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Pix_Car2, "Pix_Car2")
        Me.Pix_Car2.Name = "Pix_Car2"
        Me.Pix_Car2.TabStop = False
        '
        'Pix_A1
        '
        Me.Pix_A1.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Pix_A1, "Pix_A1")
        Me.Pix_A1.Name = "Pix_A1"
        Me.Pix_A1.TabStop = False
        '
        'Pix_A2
        '
        Me.Pix_A2.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Pix_A2, "Pix_A2")
        Me.Pix_A2.Name = "Pix_A2"
        Me.Pix_A2.TabStop = False
        '
        'Pix_A3
        '
        Me.Pix_A3.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Pix_A3, "Pix_A3")
        Me.Pix_A3.Name = "Pix_A3"
        Me.Pix_A3.TabStop = False
        '
        'Pix_A4
        '
        Me.Pix_A4.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Pix_A4, "Pix_A4")
        Me.Pix_A4.Name = "Pix_A4"
        Me.Pix_A4.TabStop = False
        '
        'Pix_D4
        '
        Me.Pix_D4.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Pix_D4, "Pix_D4")
        Me.Pix_D4.Name = "Pix_D4"
        Me.Pix_D4.TabStop = False
        '
        'Pix_D3
        '
        Me.Pix_D3.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Pix_D3, "Pix_D3")
        Me.Pix_D3.Name = "Pix_D3"
        Me.Pix_D3.TabStop = False
        '
        'Pix_D2
        '
        Me.Pix_D2.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Pix_D2, "Pix_D2")
        Me.Pix_D2.Name = "Pix_D2"
        Me.Pix_D2.TabStop = False
        '
        'Pix_D1
        '
        Me.Pix_D1.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Pix_D1, "Pix_D1")
        Me.Pix_D1.Name = "Pix_D1"
        Me.Pix_D1.TabStop = False
        '
        'Pix_B10
        '
        Me.Pix_B10.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Pix_B10, "Pix_B10")
        Me.Pix_B10.Name = "Pix_B10"
        Me.Pix_B10.TabStop = False
        '
        'Pix_B9
        '
        Me.Pix_B9.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Pix_B9, "Pix_B9")
        Me.Pix_B9.Name = "Pix_B9"
        Me.Pix_B9.TabStop = False
        '
        'Pix_B8
        '
        Me.Pix_B8.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Pix_B8, "Pix_B8")
        Me.Pix_B8.Name = "Pix_B8"
        Me.Pix_B8.TabStop = False
        '
        'Pix_B7
        '
        Me.Pix_B7.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Pix_B7, "Pix_B7")
        Me.Pix_B7.Name = "Pix_B7"
        Me.Pix_B7.TabStop = False
        '
        'Pix_C9
        '
        Me.Pix_C9.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Pix_C9, "Pix_C9")
        Me.Pix_C9.Name = "Pix_C9"
        Me.Pix_C9.TabStop = False
        '
        'Pix_C10
        '
        Me.Pix_C10.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Pix_C10, "Pix_C10")
        Me.Pix_C10.Name = "Pix_C10"
        Me.Pix_C10.TabStop = False
        '
        'Pix_C7
        '
        Me.Pix_C7.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Pix_C7, "Pix_C7")
        Me.Pix_C7.Name = "Pix_C7"
        Me.Pix_C7.TabStop = False
        '
        'Pix_C8
        '
        Me.Pix_C8.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Pix_C8, "Pix_C8")
        Me.Pix_C8.Name = "Pix_C8"
        Me.Pix_C8.TabStop = False
        '
        'Pix_P1
        '
        Me.Pix_P1.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Pix_P1, "Pix_P1")
        Me.Pix_P1.Name = "Pix_P1"
        Me.Pix_P1.TabStop = False
        '
        'Pix_P3
        '
        Me.Pix_P3.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Pix_P3, "Pix_P3")
        Me.Pix_P3.Name = "Pix_P3"
        Me.Pix_P3.TabStop = False
        '
        'Pix_P2
        '
        Me.Pix_P2.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Pix_P2, "Pix_P2")
        Me.Pix_P2.Name = "Pix_P2"
        Me.Pix_P2.TabStop = False
        '
        'Pix_Fork2
        '
        Me.Pix_Fork2.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Pix_Fork2, "Pix_Fork2")
        Me.Pix_Fork2.Name = "Pix_Fork2"
        Me.Pix_Fork2.TabStop = False
        '
        'Pix_Fork1
        '
        Me.Pix_Fork1.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Pix_Fork1, "Pix_Fork1")
        Me.Pix_Fork1.Name = "Pix_Fork1"
        Me.Pix_Fork1.TabStop = False
        '
        'Pix_B1
        '
        Me.Pix_B1.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Pix_B1, "Pix_B1")
        Me.Pix_B1.Name = "Pix_B1"
        Me.Pix_B1.TabStop = False
        '
        'Pix_B2
        '
        Me.Pix_B2.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Pix_B2, "Pix_B2")
        Me.Pix_B2.Name = "Pix_B2"
        Me.Pix_B2.TabStop = False
        '
        'Pix_B4
        '
        Me.Pix_B4.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Pix_B4, "Pix_B4")
        Me.Pix_B4.Name = "Pix_B4"
        Me.Pix_B4.TabStop = False
        '
        'Pix_B5
        '
        Me.Pix_B5.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Pix_B5, "Pix_B5")
        Me.Pix_B5.Name = "Pix_B5"
        Me.Pix_B5.TabStop = False
        '
        'Pix_C2
        '
        Me.Pix_C2.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Pix_C2, "Pix_C2")
        Me.Pix_C2.Name = "Pix_C2"
        Me.Pix_C2.TabStop = False
        '
        'Pix_C3
        '
        Me.Pix_C3.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Pix_C3, "Pix_C3")
        Me.Pix_C3.Name = "Pix_C3"
        Me.Pix_C3.TabStop = False
        '
        'Pix_C5
        '
        Me.Pix_C5.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Pix_C5, "Pix_C5")
        Me.Pix_C5.Name = "Pix_C5"
        Me.Pix_C5.TabStop = False
        '
        'Pix_C6
        '
        Me.Pix_C6.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Pix_C6, "Pix_C6")
        Me.Pix_C6.Name = "Pix_C6"
        Me.Pix_C6.TabStop = False
        '
        'Pix_B3
        '
        Me.Pix_B3.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Pix_B3, "Pix_B3")
        Me.Pix_B3.Name = "Pix_B3"
        Me.Pix_B3.TabStop = False
        '
        'Pix_B6
        '
        Me.Pix_B6.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Pix_B6, "Pix_B6")
        Me.Pix_B6.Name = "Pix_B6"
        Me.Pix_B6.TabStop = False
        '
        'Pix_C1
        '
        Me.Pix_C1.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Pix_C1, "Pix_C1")
        Me.Pix_C1.Name = "Pix_C1"
        Me.Pix_C1.TabStop = False
        '
        'Pix_C4
        '
        Me.Pix_C4.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Pix_C4, "Pix_C4")
        Me.Pix_C4.Name = "Pix_C4"
        Me.Pix_C4.TabStop = False
        '
        'Pix_A5
        '
        Me.Pix_A5.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Pix_A5, "Pix_A5")
        Me.Pix_A5.Name = "Pix_A5"
        Me.Pix_A5.TabStop = False
        '
        'Pix_A6
        '
        Me.Pix_A6.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Pix_A6, "Pix_A6")
        Me.Pix_A6.Name = "Pix_A6"
        Me.Pix_A6.TabStop = False
        '
        'Pix_A7
        '
        Me.Pix_A7.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Pix_A7, "Pix_A7")
        Me.Pix_A7.Name = "Pix_A7"
        Me.Pix_A7.TabStop = False
        '
        'Pix_A8
        '
        Me.Pix_A8.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Pix_A8, "Pix_A8")
        Me.Pix_A8.Name = "Pix_A8"
        Me.Pix_A8.TabStop = False
        '
        'Pix_A9
        '
        Me.Pix_A9.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Pix_A9, "Pix_A9")
        Me.Pix_A9.Name = "Pix_A9"
        Me.Pix_A9.TabStop = False
        '
        'Pix_A10
        '
        Me.Pix_A10.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Pix_A10, "Pix_A10")
        Me.Pix_A10.Name = "Pix_A10"
        Me.Pix_A10.TabStop = False
        '
        'Pix_D6
        '
        Me.Pix_D6.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Pix_D6, "Pix_D6")
        Me.Pix_D6.Name = "Pix_D6"
        Me.Pix_D6.TabStop = False
        '
        'Pix_D5
        '
        Me.Pix_D5.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Pix_D5, "Pix_D5")
        Me.Pix_D5.Name = "Pix_D5"
        Me.Pix_D5.TabStop = False
        '
        'Pix_D9
        '
        Me.Pix_D9.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Pix_D9, "Pix_D9")
        Me.Pix_D9.Name = "Pix_D9"
        Me.Pix_D9.TabStop = False
        '
        'Pix_D8
        '
        Me.Pix_D8.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Pix_D8, "Pix_D8")
        Me.Pix_D8.Name = "Pix_D8"
        Me.Pix_D8.TabStop = False
        '
        'Pix_D7
        '
        Me.Pix_D7.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Pix_D7, "Pix_D7")
        Me.Pix_D7.Name = "Pix_D7"
        Me.Pix_D7.TabStop = False
        '
        'Pix_D10
        '
        Me.Pix_D10.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Pix_D10, "Pix_D10")
        Me.Pix_D10.Name = "Pix_D10"
        Me.Pix_D10.TabStop = False
        '
        'Groupbox1
        '
        Me.Groupbox1.BackColor = System.Drawing.Color.Transparent
        Me.Groupbox1.Controls.Add(Me.RB_periodic)
        Me.Groupbox1.Controls.Add(Me.RB_minimum)
        Me.Groupbox1.ForeColor = System.Drawing.Color.Teal
        resources.ApplyResources(Me.Groupbox1, "Groupbox1")
        Me.Groupbox1.Name = "Groupbox1"
        Me.Groupbox1.TabStop = False
        '
        'RB_periodic
        '
        resources.ApplyResources(Me.RB_periodic, "RB_periodic")
        Me.RB_periodic.Name = "RB_periodic"
        Me.RB_periodic.UseVisualStyleBackColor = True
        '
        'RB_minimum
        '
        resources.ApplyResources(Me.RB_minimum, "RB_minimum")
        Me.RB_minimum.Checked = True
        Me.RB_minimum.Name = "RB_minimum"
        Me.RB_minimum.TabStop = True
        Me.RB_minimum.UseVisualStyleBackColor = True
        '
        'Pix_Stock
        '
        Me.Pix_Stock.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Pix_Stock, "Pix_Stock")
        Me.Pix_Stock.Name = "Pix_Stock"
        Me.Pix_Stock.TabStop = False
        '
        'Pix_Profit
        '
        Me.Pix_Profit.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Pix_Profit, "Pix_Profit")
        Me.Pix_Profit.Name = "Pix_Profit"
        Me.Pix_Profit.TabStop = False
        '
        'Pix_Feedback
        '
        Me.Pix_Feedback.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.Pix_Feedback, "Pix_Feedback")
        Me.Pix_Feedback.Name = "Pix_Feedback"
        Me.Pix_Feedback.TabStop = False
        '
        'Check_Feedback
        '
        resources.ApplyResources(Me.Check_Feedback, "Check_Feedback")
        Me.Check_Feedback.BackColor = System.Drawing.Color.Transparent
        Me.Check_Feedback.ForeColor = System.Drawing.Color.Teal
        Me.Check_Feedback.Name = "Check_Feedback"
        Me.Check_Feedback.UseVisualStyleBackColor = False
        '
        'TB_Payables
        '
        Me.TB_Payables.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.TB_Payables, "TB_Payables")
        Me.TB_Payables.Maximum = 50
        Me.TB_Payables.Name = "TB_Payables"
        Me.TB_Payables.Value = 14
        '
        'TB_Receivables
        '
        Me.TB_Receivables.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.TB_Receivables, "TB_Receivables")
        Me.TB_Receivables.Maximum = 50
        Me.TB_Receivables.Name = "TB_Receivables"
        Me.TB_Receivables.Value = 14
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Name = "Label1"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Name = "Label2"
        '
        'Lbl_payables
        '
        resources.ApplyResources(Me.Lbl_payables, "Lbl_payables")
        Me.Lbl_payables.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_payables.Name = "Lbl_payables"
        '
        'Lbl_Receivables
        '
        resources.ApplyResources(Me.Lbl_Receivables, "Lbl_Receivables")
        Me.Lbl_Receivables.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_Receivables.Name = "Lbl_Receivables"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Name = "Label4"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Name = "Label5"
        '
        'Lbl_MaterialA
        '
        resources.ApplyResources(Me.Lbl_MaterialA, "Lbl_MaterialA")
        Me.Lbl_MaterialA.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_MaterialA.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Lbl_MaterialA.Name = "Lbl_MaterialA"
        '
        'Lbl_MaterialD
        '
        resources.ApplyResources(Me.Lbl_MaterialD, "Lbl_MaterialD")
        Me.Lbl_MaterialD.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_MaterialD.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Lbl_MaterialD.Name = "Lbl_MaterialD"
        '
        'Lbl_MaterialB
        '
        resources.ApplyResources(Me.Lbl_MaterialB, "Lbl_MaterialB")
        Me.Lbl_MaterialB.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_MaterialB.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Lbl_MaterialB.Name = "Lbl_MaterialB"
        '
        'Lbl_MaterialC
        '
        resources.ApplyResources(Me.Lbl_MaterialC, "Lbl_MaterialC")
        Me.Lbl_MaterialC.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_MaterialC.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Lbl_MaterialC.Name = "Lbl_MaterialC"
        '
        'Lbl_ProductVA
        '
        resources.ApplyResources(Me.Lbl_ProductVA, "Lbl_ProductVA")
        Me.Lbl_ProductVA.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_ProductVA.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Lbl_ProductVA.Name = "Lbl_ProductVA"
        '
        'Lbl_ProductVB
        '
        resources.ApplyResources(Me.Lbl_ProductVB, "Lbl_ProductVB")
        Me.Lbl_ProductVB.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_ProductVB.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Lbl_ProductVB.Name = "Lbl_ProductVB"
        '
        'Lbl_ProductVC
        '
        resources.ApplyResources(Me.Lbl_ProductVC, "Lbl_ProductVC")
        Me.Lbl_ProductVC.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_ProductVC.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Lbl_ProductVC.Name = "Lbl_ProductVC"
        '
        'Lbl_Material
        '
        resources.ApplyResources(Me.Lbl_Material, "Lbl_Material")
        Me.Lbl_Material.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_Material.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Lbl_Material.Name = "Lbl_Material"
        '
        'Lbl_Profit
        '
        resources.ApplyResources(Me.Lbl_Profit, "Lbl_Profit")
        Me.Lbl_Profit.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_Profit.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Lbl_Profit.Name = "Lbl_Profit"
        '
        'Lbl_day
        '
        resources.ApplyResources(Me.Lbl_day, "Lbl_day")
        Me.Lbl_day.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_day.ForeColor = System.Drawing.Color.Teal
        Me.Lbl_day.Name = "Lbl_day"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.ForeColor = System.Drawing.Color.Teal
        Me.Label6.Name = "Label6"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label3.Name = "Label3"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.ForeColor = System.Drawing.Color.Red
        Me.Label7.Name = "Label7"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.ForeColor = System.Drawing.Color.Green
        Me.Label8.Name = "Label8"
        '
        'Hyperlink
        '
        resources.ApplyResources(Me.Hyperlink, "Hyperlink")
        Me.Hyperlink.BackColor = System.Drawing.Color.Transparent
        Me.Hyperlink.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Hyperlink.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Hyperlink.Name = "Hyperlink"
        '
        'Logistics2
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.Logistics2
        Me.Controls.Add(Me.Hyperlink)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Lbl_day)
        Me.Controls.Add(Me.Lbl_Profit)
        Me.Controls.Add(Me.Lbl_Material)
        Me.Controls.Add(Me.Lbl_ProductVC)
        Me.Controls.Add(Me.Lbl_ProductVB)
        Me.Controls.Add(Me.Lbl_ProductVA)
        Me.Controls.Add(Me.Lbl_MaterialC)
        Me.Controls.Add(Me.Lbl_MaterialB)
        Me.Controls.Add(Me.Lbl_MaterialD)
        Me.Controls.Add(Me.Lbl_MaterialA)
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
        Me.Controls.Add(Me.Pix_Profit)
        Me.Controls.Add(Me.Pix_Stock)
        Me.Controls.Add(Me.Groupbox1)
        Me.Controls.Add(Me.Pix_Fork1)
        Me.Controls.Add(Me.Pix_Fork2)
        Me.Controls.Add(Me.Pix_P2)
        Me.Controls.Add(Me.Pix_P3)
        Me.Controls.Add(Me.Pix_P1)
        Me.Controls.Add(Me.Pix_C4)
        Me.Controls.Add(Me.Pix_C1)
        Me.Controls.Add(Me.Pix_B6)
        Me.Controls.Add(Me.Pix_B3)
        Me.Controls.Add(Me.Pix_C9)
        Me.Controls.Add(Me.Pix_C10)
        Me.Controls.Add(Me.Pix_C7)
        Me.Controls.Add(Me.Pix_C8)
        Me.Controls.Add(Me.Pix_C6)
        Me.Controls.Add(Me.Pix_C5)
        Me.Controls.Add(Me.Pix_C3)
        Me.Controls.Add(Me.Pix_C2)
        Me.Controls.Add(Me.Pix_B10)
        Me.Controls.Add(Me.Pix_B9)
        Me.Controls.Add(Me.Pix_B8)
        Me.Controls.Add(Me.Pix_B7)
        Me.Controls.Add(Me.Pix_B5)
        Me.Controls.Add(Me.Pix_B4)
        Me.Controls.Add(Me.Pix_B2)
        Me.Controls.Add(Me.Pix_B1)
        Me.Controls.Add(Me.Pix_D10)
        Me.Controls.Add(Me.Pix_D7)
        Me.Controls.Add(Me.Pix_D8)
        Me.Controls.Add(Me.Pix_D9)
        Me.Controls.Add(Me.Pix_D5)
        Me.Controls.Add(Me.Pix_D6)
        Me.Controls.Add(Me.Pix_D4)
        Me.Controls.Add(Me.Pix_D3)
        Me.Controls.Add(Me.Pix_D2)
        Me.Controls.Add(Me.Pix_D1)
        Me.Controls.Add(Me.Pix_A10)
        Me.Controls.Add(Me.Pix_A9)
        Me.Controls.Add(Me.Pix_A8)
        Me.Controls.Add(Me.Pix_A7)
        Me.Controls.Add(Me.Pix_A6)
        Me.Controls.Add(Me.Pix_A5)
        Me.Controls.Add(Me.Pix_A4)
        Me.Controls.Add(Me.Pix_A3)
        Me.Controls.Add(Me.Pix_A2)
        Me.Controls.Add(Me.Pix_A1)
        Me.Controls.Add(Me.Pix_Car2)
        Me.Controls.Add(Me.Pix_Car1)
        Me.Controls.Add(Me.Btn_Exit)
        Me.Controls.Add(Me.Btn_next)
        Me.Controls.Add(Me.Btn_Optimize)
        Me.Controls.Add(Me.BTN_Simulate)
        Me.ForeColor = System.Drawing.Color.Teal
        Me.Name = "Logistics2"
        CType(Me.Pix_Car1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pix_Car2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pix_A1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pix_A2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pix_A3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pix_A4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pix_D4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pix_D3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pix_D2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pix_D1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pix_B10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pix_B9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pix_B8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pix_B7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pix_C9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pix_C10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pix_C7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pix_C8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pix_P1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pix_P3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pix_P2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pix_Fork2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pix_Fork1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pix_B1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pix_B2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pix_B4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pix_B5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pix_C2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pix_C3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pix_C5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pix_C6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pix_B3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pix_B6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pix_C1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pix_C4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pix_A5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pix_A6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pix_A7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pix_A8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pix_A9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pix_A10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pix_D6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pix_D5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pix_D9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pix_D8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pix_D7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pix_D10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Groupbox1.ResumeLayout(False)
        Me.Groupbox1.PerformLayout()
        CType(Me.Pix_Stock, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pix_Profit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pix_Feedback, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TB_Payables, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TB_Receivables, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BTN_Simulate As System.Windows.Forms.Button
    Friend WithEvents Btn_Optimize As System.Windows.Forms.Button
    Friend WithEvents Btn_next As System.Windows.Forms.Button
    Friend WithEvents Btn_Exit As System.Windows.Forms.Button
    Friend WithEvents Pix_Car1 As System.Windows.Forms.PictureBox
    Friend WithEvents Pix_Car2 As System.Windows.Forms.PictureBox
    Friend WithEvents Pix_A1 As System.Windows.Forms.PictureBox
    Friend WithEvents Pix_A2 As System.Windows.Forms.PictureBox
    Friend WithEvents Pix_A3 As System.Windows.Forms.PictureBox
    Friend WithEvents Pix_A4 As System.Windows.Forms.PictureBox
    Friend WithEvents Pix_D4 As System.Windows.Forms.PictureBox
    Friend WithEvents Pix_D3 As System.Windows.Forms.PictureBox
    Friend WithEvents Pix_D2 As System.Windows.Forms.PictureBox
    Friend WithEvents Pix_D1 As System.Windows.Forms.PictureBox
    Friend WithEvents Pix_B10 As System.Windows.Forms.PictureBox
    Friend WithEvents Pix_B9 As System.Windows.Forms.PictureBox
    Friend WithEvents Pix_B8 As System.Windows.Forms.PictureBox
    Friend WithEvents Pix_B7 As System.Windows.Forms.PictureBox
    Friend WithEvents Pix_C9 As System.Windows.Forms.PictureBox
    Friend WithEvents Pix_C10 As System.Windows.Forms.PictureBox
    Friend WithEvents Pix_C7 As System.Windows.Forms.PictureBox
    Friend WithEvents Pix_C8 As System.Windows.Forms.PictureBox
    Friend WithEvents Pix_P1 As System.Windows.Forms.PictureBox
    Friend WithEvents Pix_P3 As System.Windows.Forms.PictureBox
    Friend WithEvents Pix_P2 As System.Windows.Forms.PictureBox
    Friend WithEvents Pix_Fork2 As System.Windows.Forms.PictureBox
    Friend WithEvents Pix_Fork1 As System.Windows.Forms.PictureBox
    Friend WithEvents Pix_B1 As System.Windows.Forms.PictureBox
    Friend WithEvents Pix_B2 As System.Windows.Forms.PictureBox
    Friend WithEvents Pix_B4 As System.Windows.Forms.PictureBox
    Friend WithEvents Pix_B5 As System.Windows.Forms.PictureBox
    Friend WithEvents Pix_C2 As System.Windows.Forms.PictureBox
    Friend WithEvents Pix_C3 As System.Windows.Forms.PictureBox
    Friend WithEvents Pix_C5 As System.Windows.Forms.PictureBox
    Friend WithEvents Pix_C6 As System.Windows.Forms.PictureBox
    Friend WithEvents Pix_B3 As System.Windows.Forms.PictureBox
    Friend WithEvents Pix_B6 As System.Windows.Forms.PictureBox
    Friend WithEvents Pix_C1 As System.Windows.Forms.PictureBox
    Friend WithEvents Pix_C4 As System.Windows.Forms.PictureBox
    Friend WithEvents Pix_A5 As System.Windows.Forms.PictureBox
    Friend WithEvents Pix_A6 As System.Windows.Forms.PictureBox
    Friend WithEvents Pix_A7 As System.Windows.Forms.PictureBox
    Friend WithEvents Pix_A8 As System.Windows.Forms.PictureBox
    Friend WithEvents Pix_A9 As System.Windows.Forms.PictureBox
    Friend WithEvents Pix_A10 As System.Windows.Forms.PictureBox
    Friend WithEvents Pix_D6 As System.Windows.Forms.PictureBox
    Friend WithEvents Pix_D5 As System.Windows.Forms.PictureBox
    Friend WithEvents Pix_D9 As System.Windows.Forms.PictureBox
    Friend WithEvents Pix_D8 As System.Windows.Forms.PictureBox
    Friend WithEvents Pix_D7 As System.Windows.Forms.PictureBox
    Friend WithEvents Pix_D10 As System.Windows.Forms.PictureBox
    Friend WithEvents Groupbox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RB_periodic As System.Windows.Forms.RadioButton
    Friend WithEvents RB_minimum As System.Windows.Forms.RadioButton
    Friend WithEvents Pix_Stock As System.Windows.Forms.PictureBox
    Friend WithEvents Pix_Profit As System.Windows.Forms.PictureBox
    Friend WithEvents Pix_Feedback As System.Windows.Forms.PictureBox
    Friend WithEvents Check_Feedback As System.Windows.Forms.CheckBox
    Friend WithEvents TB_Payables As System.Windows.Forms.TrackBar
    Friend WithEvents TB_Receivables As System.Windows.Forms.TrackBar
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Lbl_payables As System.Windows.Forms.Label
    Friend WithEvents Lbl_Receivables As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Lbl_MaterialA As System.Windows.Forms.Label
    Friend WithEvents Lbl_MaterialD As System.Windows.Forms.Label
    Friend WithEvents Lbl_MaterialB As System.Windows.Forms.Label
    Friend WithEvents Lbl_MaterialC As System.Windows.Forms.Label
    Friend WithEvents Lbl_ProductVA As System.Windows.Forms.Label
    Friend WithEvents Lbl_ProductVB As System.Windows.Forms.Label
    Friend WithEvents Lbl_ProductVC As System.Windows.Forms.Label
    Friend WithEvents Lbl_Material As System.Windows.Forms.Label
    Friend WithEvents Lbl_Profit As System.Windows.Forms.Label
    Friend WithEvents Lbl_day As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Hyperlink As System.Windows.Forms.Label
End Class
