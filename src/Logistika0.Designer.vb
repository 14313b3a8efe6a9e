<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Logistika0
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Logistika0))
        Me.Btn_Sim = New System.Windows.Forms.Button()
        Me.Btn_Story = New System.Windows.Forms.Button()
        Me.hideproduct = New System.Windows.Forms.PictureBox()
        Me.hidematerial = New System.Windows.Forms.PictureBox()
        Me.Lbl_Alpha = New System.Windows.Forms.Label()
        Me.hidenorm = New System.Windows.Forms.PictureBox()
        Me.lbl_beta = New System.Windows.Forms.Label()
        Me.lbl_gama = New System.Windows.Forms.Label()
        Me.lbl_A = New System.Windows.Forms.Label()
        Me.lbl_B = New System.Windows.Forms.Label()
        Me.lbl_c = New System.Windows.Forms.Label()
        Me.lbl_d = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Lbl_text = New System.Windows.Forms.TextBox()
        CType(Me.hideproduct, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.hidematerial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.hidenorm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Btn_Sim
        '
        Me.Btn_Sim.BackColor = System.Drawing.Color.Gainsboro
        Me.Btn_Sim.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Btn_Sim.Location = New System.Drawing.Point(1135, 630)
        Me.Btn_Sim.Name = "Btn_Sim"
        Me.Btn_Sim.Size = New System.Drawing.Size(97, 44)
        Me.Btn_Sim.TabIndex = 58
        Me.Btn_Sim.Text = "Přímo k simulátoru"
        Me.Btn_Sim.UseVisualStyleBackColor = False
        '
        'Btn_Story
        '
        Me.Btn_Story.BackColor = System.Drawing.Color.Gainsboro
        Me.Btn_Story.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Btn_Story.Location = New System.Drawing.Point(1019, 630)
        Me.Btn_Story.Name = "Btn_Story"
        Me.Btn_Story.Size = New System.Drawing.Size(97, 44)
        Me.Btn_Story.TabIndex = 59
        Me.Btn_Story.Text = "Příběh"
        Me.Btn_Story.UseVisualStyleBackColor = False
        '
        'hideproduct
        '
        Me.hideproduct.BackColor = System.Drawing.Color.White
        Me.hideproduct.Location = New System.Drawing.Point(194, 217)
        Me.hideproduct.Name = "hideproduct"
        Me.hideproduct.Size = New System.Drawing.Size(845, 127)
        Me.hideproduct.TabIndex = 60
        Me.hideproduct.TabStop = False
        '
        'hidematerial
        '
        Me.hidematerial.BackColor = System.Drawing.Color.White
        Me.hidematerial.Location = New System.Drawing.Point(184, 72)
        Me.hidematerial.Name = "hidematerial"
        Me.hidematerial.Size = New System.Drawing.Size(898, 76)
        Me.hidematerial.TabIndex = 61
        Me.hidematerial.TabStop = False
        '
        'Lbl_Alpha
        '
        Me.Lbl_Alpha.AutoSize = True
        Me.Lbl_Alpha.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_Alpha.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Lbl_Alpha.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Lbl_Alpha.Location = New System.Drawing.Point(272, 209)
        Me.Lbl_Alpha.Name = "Lbl_Alpha"
        Me.Lbl_Alpha.Size = New System.Drawing.Size(54, 20)
        Me.Lbl_Alpha.TabIndex = 62
        Me.Lbl_Alpha.Text = "ALFA"
        '
        'hidenorm
        '
        Me.hidenorm.BackColor = System.Drawing.Color.White
        Me.hidenorm.Location = New System.Drawing.Point(194, 342)
        Me.hidenorm.Name = "hidenorm"
        Me.hidenorm.Size = New System.Drawing.Size(845, 196)
        Me.hidenorm.TabIndex = 63
        Me.hidenorm.TabStop = False
        '
        'lbl_beta
        '
        Me.lbl_beta.AutoSize = True
        Me.lbl_beta.BackColor = System.Drawing.Color.Transparent
        Me.lbl_beta.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl_beta.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lbl_beta.Location = New System.Drawing.Point(582, 209)
        Me.lbl_beta.Name = "lbl_beta"
        Me.lbl_beta.Size = New System.Drawing.Size(55, 20)
        Me.lbl_beta.TabIndex = 64
        Me.lbl_beta.Text = "BETA"
        '
        'lbl_gama
        '
        Me.lbl_gama.AutoSize = True
        Me.lbl_gama.BackColor = System.Drawing.Color.Transparent
        Me.lbl_gama.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl_gama.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lbl_gama.Location = New System.Drawing.Point(911, 209)
        Me.lbl_gama.Name = "lbl_gama"
        Me.lbl_gama.Size = New System.Drawing.Size(61, 20)
        Me.lbl_gama.TabIndex = 65
        Me.lbl_gama.Text = "GAMA"
        '
        'lbl_A
        '
        Me.lbl_A.AutoSize = True
        Me.lbl_A.BackColor = System.Drawing.Color.Transparent
        Me.lbl_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl_A.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lbl_A.Location = New System.Drawing.Point(223, 68)
        Me.lbl_A.Name = "lbl_A"
        Me.lbl_A.Size = New System.Drawing.Size(21, 20)
        Me.lbl_A.TabIndex = 67
        Me.lbl_A.Text = "A"
        '
        'lbl_B
        '
        Me.lbl_B.AutoSize = True
        Me.lbl_B.BackColor = System.Drawing.Color.Transparent
        Me.lbl_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl_B.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lbl_B.Location = New System.Drawing.Point(475, 68)
        Me.lbl_B.Name = "lbl_B"
        Me.lbl_B.Size = New System.Drawing.Size(21, 20)
        Me.lbl_B.TabIndex = 68
        Me.lbl_B.Text = "B"
        '
        'lbl_c
        '
        Me.lbl_c.AutoSize = True
        Me.lbl_c.BackColor = System.Drawing.Color.Transparent
        Me.lbl_c.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl_c.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lbl_c.Location = New System.Drawing.Point(762, 68)
        Me.lbl_c.Name = "lbl_c"
        Me.lbl_c.Size = New System.Drawing.Size(21, 20)
        Me.lbl_c.TabIndex = 69
        Me.lbl_c.Text = "C"
        '
        'lbl_d
        '
        Me.lbl_d.AutoSize = True
        Me.lbl_d.BackColor = System.Drawing.Color.Transparent
        Me.lbl_d.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl_d.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lbl_d.Location = New System.Drawing.Point(1035, 68)
        Me.lbl_d.Name = "lbl_d"
        Me.lbl_d.Size = New System.Drawing.Size(22, 20)
        Me.lbl_d.TabIndex = 70
        Me.lbl_d.Text = "D"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 500
        '
        'Lbl_text
        '
        Me.Lbl_text.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Lbl_text.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Lbl_text.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Lbl_text.Location = New System.Drawing.Point(45, 556)
        Me.Lbl_text.Multiline = True
        Me.Lbl_text.Name = "Lbl_text"
        Me.Lbl_text.Size = New System.Drawing.Size(947, 150)
        Me.Lbl_text.TabIndex = 71
        '
        'Logistika0
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(1281, 741)
        Me.Controls.Add(Me.Lbl_text)
        Me.Controls.Add(Me.lbl_d)
        Me.Controls.Add(Me.lbl_c)
        Me.Controls.Add(Me.lbl_B)
        Me.Controls.Add(Me.lbl_A)
        Me.Controls.Add(Me.lbl_gama)
        Me.Controls.Add(Me.lbl_beta)
        Me.Controls.Add(Me.hidenorm)
        Me.Controls.Add(Me.Lbl_Alpha)
        Me.Controls.Add(Me.hidematerial)
        Me.Controls.Add(Me.hideproduct)
        Me.Controls.Add(Me.Btn_Story)
        Me.Controls.Add(Me.Btn_Sim)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Logistika0"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Logistika"
        CType(Me.hideproduct, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.hidematerial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.hidenorm, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Btn_Sim As System.Windows.Forms.Button
    Friend WithEvents Btn_Story As System.Windows.Forms.Button
    Friend WithEvents hideproduct As System.Windows.Forms.PictureBox
    Friend WithEvents hidematerial As System.Windows.Forms.PictureBox
    Friend WithEvents Lbl_Alpha As System.Windows.Forms.Label
    Friend WithEvents hidenorm As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_beta As System.Windows.Forms.Label
    Friend WithEvents lbl_gama As System.Windows.Forms.Label
    Friend WithEvents lbl_A As System.Windows.Forms.Label
    Friend WithEvents lbl_B As System.Windows.Forms.Label
    Friend WithEvents lbl_c As System.Windows.Forms.Label
    Friend WithEvents lbl_d As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Lbl_text As System.Windows.Forms.TextBox
End Class
