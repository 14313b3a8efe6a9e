<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Intro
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
        Me.Btn_Czech = New System.Windows.Forms.Button()
        Me.Btn_Polish = New System.Windows.Forms.Button()
        Me.Btn_Slovak = New System.Windows.Forms.Button()
        Me.Btn_English = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Btn_Czech
        '
        Me.Btn_Czech.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Btn_Czech.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Btn_Czech.Location = New System.Drawing.Point(325, 640)
        Me.Btn_Czech.Name = "Btn_Czech"
        Me.Btn_Czech.Size = New System.Drawing.Size(150, 40)
        Me.Btn_Czech.TabIndex = 0
        Me.Btn_Czech.Text = "Čeština"
        Me.Btn_Czech.UseVisualStyleBackColor = True
        '
        'Btn_Polish
        '
        Me.Btn_Polish.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Btn_Polish.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Btn_Polish.Location = New System.Drawing.Point(490, 640)
        Me.Btn_Polish.Name = "Btn_Polish"
        Me.Btn_Polish.Size = New System.Drawing.Size(150, 40)
        Me.Btn_Polish.TabIndex = 1
        Me.Btn_Polish.Text = "Polski"
        Me.Btn_Polish.UseVisualStyleBackColor = True
        '
        'Btn_Slovak
        '
        Me.Btn_Slovak.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Btn_Slovak.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Btn_Slovak.Location = New System.Drawing.Point(655, 640)
        Me.Btn_Slovak.Name = "Btn_Slovak"
        Me.Btn_Slovak.Size = New System.Drawing.Size(150, 40)
        Me.Btn_Slovak.TabIndex = 2
        Me.Btn_Slovak.Text = "Slovenčina"
        Me.Btn_Slovak.UseVisualStyleBackColor = True
        '
        'Btn_English
        '
        Me.Btn_English.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Btn_English.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Btn_English.Location = New System.Drawing.Point(820, 640)
        Me.Btn_English.Name = "Btn_English"
        Me.Btn_English.Size = New System.Drawing.Size(150, 40)
        Me.Btn_English.TabIndex = 3
        Me.Btn_English.Text = "English"
        Me.Btn_English.UseVisualStyleBackColor = True
        '
        'Intro
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Global.RalbeVik.My.Resources.Resources.Intro
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1280, 740)
        Me.Controls.Add(Me.Btn_Czech)
        Me.Controls.Add(Me.Btn_Polish)
        Me.Controls.Add(Me.Btn_Slovak)
        Me.Controls.Add(Me.Btn_English)
        Me.Icon = Global.RalbeVik.My.Resources.Resources.proverbs
        Me.Name = "Intro"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RalbeVik"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Btn_Czech As System.Windows.Forms.Button
    Friend WithEvents Btn_Polish As System.Windows.Forms.Button
    Friend WithEvents Btn_Slovak As System.Windows.Forms.Button
    Friend WithEvents Btn_English As System.Windows.Forms.Button
End Class
