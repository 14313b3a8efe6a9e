<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Services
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Services))
        Me.Btn_next = New System.Windows.Forms.Button()
        Me.lbl_units1 = New System.Windows.Forms.Label()
        Me.Pct_C10 = New System.Windows.Forms.PictureBox()
        Me.Pct_C9 = New System.Windows.Forms.PictureBox()
        Me.Lbl_TotalResolved = New System.Windows.Forms.Label()
        Me.Lbl_AvgWaiting = New System.Windows.Forms.Label()
        Me.Lbl_InQueue = New System.Windows.Forms.Label()
        Me.lbl_units3 = New System.Windows.Forms.Label()
        Me.Lbl_SD = New System.Windows.Forms.Label()
        Me.lbl_standarddev = New System.Windows.Forms.Label()
        Me.lbl_units2 = New System.Windows.Forms.Label()
        Me.Lbl_minutes = New System.Windows.Forms.Label()
        Me.lbl_everyclient = New System.Windows.Forms.Label()
        Me.TB_Period = New System.Windows.Forms.TrackBar()
        Me.Chk_SwitchIncoming = New System.Windows.Forms.CheckBox()
        Me.lbl_processed = New System.Windows.Forms.Label()
        Me.lbl_avgwaitingtime = New System.Windows.Forms.Label()
        Me.lbl_nrpeople = New System.Windows.Forms.Label()
        Me.TB_StandardDeviation = New System.Windows.Forms.TrackBar()
        Me.Pct_C8 = New System.Windows.Forms.PictureBox()
        Me.Pct_C7 = New System.Windows.Forms.PictureBox()
        Me.Pct_C6 = New System.Windows.Forms.PictureBox()
        Me.Pct_C5 = New System.Windows.Forms.PictureBox()
        Me.Pct_C4 = New System.Windows.Forms.PictureBox()
        Me.Pct_C3 = New System.Windows.Forms.PictureBox()
        Me.Pct_C2 = New System.Windows.Forms.PictureBox()
        Me.Pct_U1 = New System.Windows.Forms.PictureBox()
        Me.Pct_C1 = New System.Windows.Forms.PictureBox()
        Me.Hyperlink = New System.Windows.Forms.Label()
        CType(Me.Pct_C10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pct_C9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TB_Period, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TB_StandardDeviation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pct_C8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pct_C7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pct_C6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pct_C5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pct_C4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pct_C3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pct_C2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pct_U1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pct_C1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Btn_next
        '
        Me.Btn_next.ForeColor = System.Drawing.SystemColors.Highlight
        resources.ApplyResources(Me.Btn_next, "Btn_next")
        Me.Btn_next.Name = "Btn_next"
        Me.Btn_next.UseVisualStyleBackColor = True
        '
        'lbl_units1
        '
        resources.ApplyResources(Me.lbl_units1, "lbl_units1")
        Me.lbl_units1.BackColor = System.Drawing.Color.Transparent
        Me.lbl_units1.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lbl_units1.Name = "lbl_units1"
        '
        'Pct_C10
        '
        Me.Pct_C10.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Pct_C10, "Pct_C10")
        Me.Pct_C10.Name = "Pct_C10"
        Me.Pct_C10.TabStop = False
        '
        'Pct_C9
        '
        Me.Pct_C9.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Pct_C9, "Pct_C9")
        Me.Pct_C9.Name = "Pct_C9"
        Me.Pct_C9.TabStop = False
        '
        'Lbl_TotalResolved
        '
        resources.ApplyResources(Me.Lbl_TotalResolved, "Lbl_TotalResolved")
        Me.Lbl_TotalResolved.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_TotalResolved.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Lbl_TotalResolved.Name = "Lbl_TotalResolved"
        '
        'Lbl_AvgWaiting
        '
        resources.ApplyResources(Me.Lbl_AvgWaiting, "Lbl_AvgWaiting")
        Me.Lbl_AvgWaiting.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_AvgWaiting.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Lbl_AvgWaiting.Name = "Lbl_AvgWaiting"
        '
        'Lbl_InQueue
        '
        resources.ApplyResources(Me.Lbl_InQueue, "Lbl_InQueue")
        Me.Lbl_InQueue.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_InQueue.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Lbl_InQueue.Name = "Lbl_InQueue"
        '
        'lbl_units3
        '
        resources.ApplyResources(Me.lbl_units3, "lbl_units3")
        Me.lbl_units3.BackColor = System.Drawing.Color.Transparent
        Me.lbl_units3.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.lbl_units3.Name = "lbl_units3"
        '
        'Lbl_SD
        '
        resources.ApplyResources(Me.Lbl_SD, "Lbl_SD")
        Me.Lbl_SD.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Lbl_SD.Name = "Lbl_SD"
        '
        'lbl_standarddev
        '
        resources.ApplyResources(Me.lbl_standarddev, "lbl_standarddev")
        Me.lbl_standarddev.BackColor = System.Drawing.Color.Transparent
        Me.lbl_standarddev.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.lbl_standarddev.Name = "lbl_standarddev"
        '
        'lbl_units2
        '
        resources.ApplyResources(Me.lbl_units2, "lbl_units2")
        Me.lbl_units2.BackColor = System.Drawing.Color.Transparent
        Me.lbl_units2.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.lbl_units2.Name = "lbl_units2"
        '
        'Lbl_minutes
        '
        resources.ApplyResources(Me.Lbl_minutes, "Lbl_minutes")
        Me.Lbl_minutes.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Lbl_minutes.Name = "Lbl_minutes"
        '
        'lbl_everyclient
        '
        resources.ApplyResources(Me.lbl_everyclient, "lbl_everyclient")
        Me.lbl_everyclient.BackColor = System.Drawing.Color.Transparent
        Me.lbl_everyclient.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.lbl_everyclient.Name = "lbl_everyclient"
        '
        'TB_Period
        '
        Me.TB_Period.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.TB_Period, "TB_Period")
        Me.TB_Period.Maximum = 15
        Me.TB_Period.Minimum = 1
        Me.TB_Period.Name = "TB_Period"
        Me.TB_Period.Value = 10
        '
        'Chk_SwitchIncoming
        '
        resources.ApplyResources(Me.Chk_SwitchIncoming, "Chk_SwitchIncoming")
        Me.Chk_SwitchIncoming.BackColor = System.Drawing.Color.Transparent
        Me.Chk_SwitchIncoming.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.Chk_SwitchIncoming.Name = "Chk_SwitchIncoming"
        Me.Chk_SwitchIncoming.UseVisualStyleBackColor = False
        '
        'lbl_processed
        '
        resources.ApplyResources(Me.lbl_processed, "lbl_processed")
        Me.lbl_processed.BackColor = System.Drawing.Color.Transparent
        Me.lbl_processed.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lbl_processed.Name = "lbl_processed"
        '
        'lbl_avgwaitingtime
        '
        resources.ApplyResources(Me.lbl_avgwaitingtime, "lbl_avgwaitingtime")
        Me.lbl_avgwaitingtime.BackColor = System.Drawing.Color.Transparent
        Me.lbl_avgwaitingtime.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lbl_avgwaitingtime.Name = "lbl_avgwaitingtime"
        '
        'lbl_nrpeople
        '
        resources.ApplyResources(Me.lbl_nrpeople, "lbl_nrpeople")
        Me.lbl_nrpeople.BackColor = System.Drawing.Color.Transparent
        Me.lbl_nrpeople.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lbl_nrpeople.Name = "lbl_nrpeople"
        '
        'TB_StandardDeviation
        '
        Me.TB_StandardDeviation.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.TB_StandardDeviation, "TB_StandardDeviation")
        Me.TB_StandardDeviation.Maximum = 9
        Me.TB_StandardDeviation.Name = "TB_StandardDeviation"
        '
        'Pct_C8
        '
        Me.Pct_C8.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Pct_C8, "Pct_C8")
        Me.Pct_C8.Name = "Pct_C8"
        Me.Pct_C8.TabStop = False
        '
        'Pct_C7
        '
        Me.Pct_C7.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Pct_C7, "Pct_C7")
        Me.Pct_C7.Name = "Pct_C7"
        Me.Pct_C7.TabStop = False
        '
        'Pct_C6
        '
        Me.Pct_C6.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Pct_C6, "Pct_C6")
        Me.Pct_C6.Name = "Pct_C6"
        Me.Pct_C6.TabStop = False
        '
        'Pct_C5
        '
        Me.Pct_C5.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Pct_C5, "Pct_C5")
        Me.Pct_C5.Name = "Pct_C5"
        Me.Pct_C5.TabStop = False
        '
        'Pct_C4
        '
        Me.Pct_C4.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Pct_C4, "Pct_C4")
        Me.Pct_C4.Name = "Pct_C4"
        Me.Pct_C4.TabStop = False
        '
        'Pct_C3
        '
        Me.Pct_C3.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Pct_C3, "Pct_C3")
        Me.Pct_C3.Name = "Pct_C3"
        Me.Pct_C3.TabStop = False
        '
        'Pct_C2
        '
        Me.Pct_C2.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Pct_C2, "Pct_C2")
        Me.Pct_C2.Name = "Pct_C2"
        Me.Pct_C2.TabStop = False
        '
        'Pct_U1
        '
        Me.Pct_U1.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Pct_U1, "Pct_U1")
        Me.Pct_U1.Name = "Pct_U1"
        Me.Pct_U1.TabStop = False
        '
        'Pct_C1
        '
        Me.Pct_C1.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Pct_C1, "Pct_C1")
        Me.Pct_C1.Name = "Pct_C1"
        Me.Pct_C1.TabStop = False
        '
        'Hyperlink
        '
        resources.ApplyResources(Me.Hyperlink, "Hyperlink")
        Me.Hyperlink.BackColor = System.Drawing.Color.Transparent
        Me.Hyperlink.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Hyperlink.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Hyperlink.Name = "Hyperlink"
        '
        'Services
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.Logistics
        Me.Controls.Add(Me.Hyperlink)
        Me.Controls.Add(Me.Btn_next)
        Me.Controls.Add(Me.lbl_units1)
        Me.Controls.Add(Me.Pct_C10)
        Me.Controls.Add(Me.Pct_C9)
        Me.Controls.Add(Me.Lbl_TotalResolved)
        Me.Controls.Add(Me.Lbl_AvgWaiting)
        Me.Controls.Add(Me.Lbl_InQueue)
        Me.Controls.Add(Me.lbl_units3)
        Me.Controls.Add(Me.Lbl_SD)
        Me.Controls.Add(Me.lbl_standarddev)
        Me.Controls.Add(Me.lbl_units2)
        Me.Controls.Add(Me.Lbl_minutes)
        Me.Controls.Add(Me.lbl_everyclient)
        Me.Controls.Add(Me.TB_Period)
        Me.Controls.Add(Me.Chk_SwitchIncoming)
        Me.Controls.Add(Me.lbl_processed)
        Me.Controls.Add(Me.lbl_avgwaitingtime)
        Me.Controls.Add(Me.lbl_nrpeople)
        Me.Controls.Add(Me.TB_StandardDeviation)
        Me.Controls.Add(Me.Pct_C8)
        Me.Controls.Add(Me.Pct_C7)
        Me.Controls.Add(Me.Pct_C6)
        Me.Controls.Add(Me.Pct_C5)
        Me.Controls.Add(Me.Pct_C4)
        Me.Controls.Add(Me.Pct_C3)
        Me.Controls.Add(Me.Pct_C2)
        Me.Controls.Add(Me.Pct_U1)
        Me.Controls.Add(Me.Pct_C1)
        Me.Name = "Services"
        CType(Me.Pct_C10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pct_C9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TB_Period, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TB_StandardDeviation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pct_C8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pct_C7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pct_C6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pct_C5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pct_C4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pct_C3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pct_C2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pct_U1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pct_C1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Btn_next As System.Windows.Forms.Button
    Friend WithEvents lbl_units1 As System.Windows.Forms.Label
    Friend WithEvents Pct_C10 As System.Windows.Forms.PictureBox
    Friend WithEvents Pct_C9 As System.Windows.Forms.PictureBox
    Friend WithEvents Lbl_TotalResolved As System.Windows.Forms.Label
    Friend WithEvents Lbl_AvgWaiting As System.Windows.Forms.Label
    Friend WithEvents Lbl_InQueue As System.Windows.Forms.Label
    Friend WithEvents lbl_units3 As System.Windows.Forms.Label
    Friend WithEvents Lbl_SD As System.Windows.Forms.Label
    Friend WithEvents lbl_standarddev As System.Windows.Forms.Label
    Friend WithEvents lbl_units2 As System.Windows.Forms.Label
    Friend WithEvents Lbl_minutes As System.Windows.Forms.Label
    Friend WithEvents lbl_everyclient As System.Windows.Forms.Label
    Friend WithEvents TB_Period As System.Windows.Forms.TrackBar
    Friend WithEvents Chk_SwitchIncoming As System.Windows.Forms.CheckBox
    Friend WithEvents lbl_processed As System.Windows.Forms.Label
    Friend WithEvents lbl_avgwaitingtime As System.Windows.Forms.Label
    Friend WithEvents lbl_nrpeople As System.Windows.Forms.Label
    Friend WithEvents TB_StandardDeviation As System.Windows.Forms.TrackBar
    Friend WithEvents Pct_C8 As System.Windows.Forms.PictureBox
    Friend WithEvents Pct_C7 As System.Windows.Forms.PictureBox
    Friend WithEvents Pct_C6 As System.Windows.Forms.PictureBox
    Friend WithEvents Pct_C5 As System.Windows.Forms.PictureBox
    Friend WithEvents Pct_C4 As System.Windows.Forms.PictureBox
    Friend WithEvents Pct_C3 As System.Windows.Forms.PictureBox
    Friend WithEvents Pct_C2 As System.Windows.Forms.PictureBox
    Friend WithEvents Pct_U1 As System.Windows.Forms.PictureBox
    Friend WithEvents Pct_C1 As System.Windows.Forms.PictureBox
    Friend WithEvents Hyperlink As System.Windows.Forms.Label
End Class
