<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ModelSelection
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ModelSelection))
        Me.Lbl_Logistics = New System.Windows.Forms.Label()
        Me.Lbl_Production = New System.Windows.Forms.Label()
        Me.Lnk_Logistics = New System.Windows.Forms.PictureBox()
        Me.Lnk_Production = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.lbl_Services = New System.Windows.Forms.Label()
        Me.lbl_Government = New System.Windows.Forms.Label()
        Me.Hyperlink = New System.Windows.Forms.Label()
        CType(Me.Lnk_Logistics, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Lnk_Production, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Lbl_Logistics
        '
        resources.ApplyResources(Me.Lbl_Logistics, "Lbl_Logistics")
        Me.Lbl_Logistics.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_Logistics.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Lbl_Logistics.Name = "Lbl_Logistics"
        '
        'Lbl_Production
        '
        resources.ApplyResources(Me.Lbl_Production, "Lbl_Production")
        Me.Lbl_Production.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_Production.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Lbl_Production.Name = "Lbl_Production"
        '
        'Lnk_Logistics
        '
        Me.Lnk_Logistics.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Lnk_Logistics, "Lnk_Logistics")
        Me.Lnk_Logistics.Name = "Lnk_Logistics"
        Me.Lnk_Logistics.TabStop = False
        '
        'Lnk_Production
        '
        Me.Lnk_Production.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Lnk_Production, "Lnk_Production")
        Me.Lnk_Production.Name = "Lnk_Production"
        Me.Lnk_Production.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.PictureBox2, "PictureBox2")
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.TabStop = False
        '
        'lbl_Services
        '
        resources.ApplyResources(Me.lbl_Services, "lbl_Services")
        Me.lbl_Services.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Services.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lbl_Services.Name = "lbl_Services"
        '
        'lbl_Government
        '
        resources.ApplyResources(Me.lbl_Government, "lbl_Government")
        Me.lbl_Government.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Government.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lbl_Government.Name = "lbl_Government"
        '
        'Hyperlink
        '
        resources.ApplyResources(Me.Hyperlink, "Hyperlink")
        Me.Hyperlink.BackColor = System.Drawing.Color.Transparent
        Me.Hyperlink.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Hyperlink.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Hyperlink.Name = "Hyperlink"
        '
        'ModelSelection
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Hyperlink)
        Me.Controls.Add(Me.lbl_Government)
        Me.Controls.Add(Me.lbl_Services)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Lbl_Production)
        Me.Controls.Add(Me.Lbl_Logistics)
        Me.Controls.Add(Me.Lnk_Logistics)
        Me.Controls.Add(Me.Lnk_Production)
        Me.Name = "ModelSelection"
        CType(Me.Lnk_Logistics, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Lnk_Production, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Lbl_Logistics As System.Windows.Forms.Label
    Friend WithEvents Lbl_Production As System.Windows.Forms.Label
    Friend WithEvents Lnk_Logistics As System.Windows.Forms.PictureBox
    Friend WithEvents Lnk_Production As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_Services As System.Windows.Forms.Label
    Friend WithEvents lbl_Government As System.Windows.Forms.Label
    Friend WithEvents Hyperlink As System.Windows.Forms.Label
End Class
