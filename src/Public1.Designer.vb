<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Public1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Public1))
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.populationsame = New System.Windows.Forms.RadioButton()
        Me.populatioingrowing = New System.Windows.Forms.RadioButton()
        Me.populationdown = New System.Windows.Forms.RadioButton()
        Me.reconstruct = New System.Windows.Forms.CheckBox()
        Me.limitcars = New System.Windows.Forms.CheckBox()
        Me.preventcrime = New System.Windows.Forms.CheckBox()
        Me.buildgreen = New System.Windows.Forms.CheckBox()
        Me.buildparking = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.nr_people = New System.Windows.Forms.Label()
        Me.nr_money = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.nr_green = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.nr_parking = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.nr_safety = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.nr_air = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.nr_culture = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.nr_sports = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.nr_unemployment = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.nr_kinder = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.nr_housing = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.lbl_people = New System.Windows.Forms.PictureBox()
        Me.lbl_money = New System.Windows.Forms.PictureBox()
        Me.lbl_safety = New System.Windows.Forms.PictureBox()
        Me.lbl_air = New System.Windows.Forms.PictureBox()
        Me.lbl_culture = New System.Windows.Forms.PictureBox()
        Me.lbl_sports = New System.Windows.Forms.PictureBox()
        Me.lbl_unemployment = New System.Windows.Forms.PictureBox()
        Me.lbl_kinder = New System.Windows.Forms.PictureBox()
        Me.lbl_housing = New System.Windows.Forms.PictureBox()
        Me.lbl_green = New System.Windows.Forms.PictureBox()
        Me.lbl_parking = New System.Windows.Forms.PictureBox()
        Me.tb_time = New System.Windows.Forms.TrackBar()
        Me.lbl_rok = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Hyperlink = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        CType(Me.lbl_people, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_money, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_safety, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_air, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_culture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_sports, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_unemployment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_kinder, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_housing, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_green, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_parking, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tb_time, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.populationsame)
        Me.GroupBox1.Controls.Add(Me.populatioingrowing)
        Me.GroupBox1.Controls.Add(Me.populationdown)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'populationsame
        '
        resources.ApplyResources(Me.populationsame, "populationsame")
        Me.populationsame.Checked = True
        Me.populationsame.Name = "populationsame"
        Me.populationsame.TabStop = True
        Me.populationsame.UseVisualStyleBackColor = True
        '
        'populatioingrowing
        '
        resources.ApplyResources(Me.populatioingrowing, "populatioingrowing")
        Me.populatioingrowing.Name = "populatioingrowing"
        Me.populatioingrowing.UseVisualStyleBackColor = True
        '
        'populationdown
        '
        resources.ApplyResources(Me.populationdown, "populationdown")
        Me.populationdown.Name = "populationdown"
        Me.populationdown.UseVisualStyleBackColor = True
        '
        'reconstruct
        '
        resources.ApplyResources(Me.reconstruct, "reconstruct")
        Me.reconstruct.BackColor = System.Drawing.Color.Transparent
        Me.reconstruct.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.reconstruct.Name = "reconstruct"
        Me.reconstruct.UseVisualStyleBackColor = False
        '
        'limitcars
        '
        resources.ApplyResources(Me.limitcars, "limitcars")
        Me.limitcars.BackColor = System.Drawing.Color.Transparent
        Me.limitcars.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.limitcars.Name = "limitcars"
        Me.limitcars.UseVisualStyleBackColor = False
        '
        'preventcrime
        '
        resources.ApplyResources(Me.preventcrime, "preventcrime")
        Me.preventcrime.BackColor = System.Drawing.Color.Transparent
        Me.preventcrime.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.preventcrime.Name = "preventcrime"
        Me.preventcrime.UseVisualStyleBackColor = False
        '
        'buildgreen
        '
        resources.ApplyResources(Me.buildgreen, "buildgreen")
        Me.buildgreen.BackColor = System.Drawing.Color.Transparent
        Me.buildgreen.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.buildgreen.Name = "buildgreen"
        Me.buildgreen.UseVisualStyleBackColor = False
        '
        'buildparking
        '
        resources.ApplyResources(Me.buildparking, "buildparking")
        Me.buildparking.BackColor = System.Drawing.Color.Transparent
        Me.buildparking.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.buildparking.Name = "buildparking"
        Me.buildparking.UseVisualStyleBackColor = False
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Name = "Label1"
        '
        'nr_people
        '
        resources.ApplyResources(Me.nr_people, "nr_people")
        Me.nr_people.BackColor = System.Drawing.Color.Transparent
        Me.nr_people.ForeColor = System.Drawing.Color.Blue
        Me.nr_people.Name = "nr_people"
        '
        'nr_money
        '
        resources.ApplyResources(Me.nr_money, "nr_money")
        Me.nr_money.BackColor = System.Drawing.Color.Transparent
        Me.nr_money.ForeColor = System.Drawing.Color.Blue
        Me.nr_money.Name = "nr_money"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.ForeColor = System.Drawing.Color.Blue
        Me.Label4.Name = "Label4"
        '
        'nr_green
        '
        resources.ApplyResources(Me.nr_green, "nr_green")
        Me.nr_green.BackColor = System.Drawing.Color.Transparent
        Me.nr_green.ForeColor = System.Drawing.Color.Blue
        Me.nr_green.Name = "nr_green"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.ForeColor = System.Drawing.Color.Blue
        Me.Label6.Name = "Label6"
        '
        'nr_parking
        '
        resources.ApplyResources(Me.nr_parking, "nr_parking")
        Me.nr_parking.BackColor = System.Drawing.Color.Transparent
        Me.nr_parking.ForeColor = System.Drawing.Color.Blue
        Me.nr_parking.Name = "nr_parking"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.ForeColor = System.Drawing.Color.Blue
        Me.Label8.Name = "Label8"
        '
        'nr_safety
        '
        resources.ApplyResources(Me.nr_safety, "nr_safety")
        Me.nr_safety.BackColor = System.Drawing.Color.Transparent
        Me.nr_safety.ForeColor = System.Drawing.Color.Blue
        Me.nr_safety.Name = "nr_safety"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label10.Name = "Label10"
        '
        'nr_air
        '
        resources.ApplyResources(Me.nr_air, "nr_air")
        Me.nr_air.BackColor = System.Drawing.Color.Transparent
        Me.nr_air.ForeColor = System.Drawing.Color.Blue
        Me.nr_air.Name = "nr_air"
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.ForeColor = System.Drawing.Color.Blue
        Me.Label12.Name = "Label12"
        '
        'nr_culture
        '
        resources.ApplyResources(Me.nr_culture, "nr_culture")
        Me.nr_culture.BackColor = System.Drawing.Color.Transparent
        Me.nr_culture.ForeColor = System.Drawing.Color.Blue
        Me.nr_culture.Name = "nr_culture"
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.ForeColor = System.Drawing.Color.Blue
        Me.Label14.Name = "Label14"
        '
        'nr_sports
        '
        resources.ApplyResources(Me.nr_sports, "nr_sports")
        Me.nr_sports.BackColor = System.Drawing.Color.Transparent
        Me.nr_sports.ForeColor = System.Drawing.Color.Blue
        Me.nr_sports.Name = "nr_sports"
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.ForeColor = System.Drawing.Color.Blue
        Me.Label16.Name = "Label16"
        '
        'nr_unemployment
        '
        resources.ApplyResources(Me.nr_unemployment, "nr_unemployment")
        Me.nr_unemployment.BackColor = System.Drawing.Color.Transparent
        Me.nr_unemployment.ForeColor = System.Drawing.Color.Blue
        Me.nr_unemployment.Name = "nr_unemployment"
        '
        'Label18
        '
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.ForeColor = System.Drawing.Color.Blue
        Me.Label18.Name = "Label18"
        '
        'nr_kinder
        '
        resources.ApplyResources(Me.nr_kinder, "nr_kinder")
        Me.nr_kinder.BackColor = System.Drawing.Color.Transparent
        Me.nr_kinder.ForeColor = System.Drawing.Color.Blue
        Me.nr_kinder.Name = "nr_kinder"
        '
        'Label20
        '
        resources.ApplyResources(Me.Label20, "Label20")
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.ForeColor = System.Drawing.Color.Blue
        Me.Label20.Name = "Label20"
        '
        'nr_housing
        '
        resources.ApplyResources(Me.nr_housing, "nr_housing")
        Me.nr_housing.BackColor = System.Drawing.Color.Transparent
        Me.nr_housing.ForeColor = System.Drawing.Color.Blue
        Me.nr_housing.Name = "nr_housing"
        '
        'Label22
        '
        resources.ApplyResources(Me.Label22, "Label22")
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.ForeColor = System.Drawing.Color.Blue
        Me.Label22.Name = "Label22"
        '
        'lbl_people
        '
        resources.ApplyResources(Me.lbl_people, "lbl_people")
        Me.lbl_people.Name = "lbl_people"
        Me.lbl_people.TabStop = False
        '
        'lbl_money
        '
        resources.ApplyResources(Me.lbl_money, "lbl_money")
        Me.lbl_money.Name = "lbl_money"
        Me.lbl_money.TabStop = False
        '
        'lbl_safety
        '
        resources.ApplyResources(Me.lbl_safety, "lbl_safety")
        Me.lbl_safety.Name = "lbl_safety"
        Me.lbl_safety.TabStop = False
        '
        'lbl_air
        '
        resources.ApplyResources(Me.lbl_air, "lbl_air")
        Me.lbl_air.Name = "lbl_air"
        Me.lbl_air.TabStop = False
        '
        'lbl_culture
        '
        resources.ApplyResources(Me.lbl_culture, "lbl_culture")
        Me.lbl_culture.Name = "lbl_culture"
        Me.lbl_culture.TabStop = False
        '
        'lbl_sports
        '
        resources.ApplyResources(Me.lbl_sports, "lbl_sports")
        Me.lbl_sports.Name = "lbl_sports"
        Me.lbl_sports.TabStop = False
        '
        'lbl_unemployment
        '
        resources.ApplyResources(Me.lbl_unemployment, "lbl_unemployment")
        Me.lbl_unemployment.Name = "lbl_unemployment"
        Me.lbl_unemployment.TabStop = False
        '
        'lbl_kinder
        '
        resources.ApplyResources(Me.lbl_kinder, "lbl_kinder")
        Me.lbl_kinder.Name = "lbl_kinder"
        Me.lbl_kinder.TabStop = False
        '
        'lbl_housing
        '
        resources.ApplyResources(Me.lbl_housing, "lbl_housing")
        Me.lbl_housing.Name = "lbl_housing"
        Me.lbl_housing.TabStop = False
        '
        'lbl_green
        '
        resources.ApplyResources(Me.lbl_green, "lbl_green")
        Me.lbl_green.Name = "lbl_green"
        Me.lbl_green.TabStop = False
        '
        'lbl_parking
        '
        resources.ApplyResources(Me.lbl_parking, "lbl_parking")
        Me.lbl_parking.Name = "lbl_parking"
        Me.lbl_parking.TabStop = False
        '
        'tb_time
        '
        Me.tb_time.BackColor = System.Drawing.Color.DarkGray
        resources.ApplyResources(Me.tb_time, "tb_time")
        Me.tb_time.Maximum = 19
        Me.tb_time.Name = "tb_time"
        '
        'lbl_rok
        '
        resources.ApplyResources(Me.lbl_rok, "lbl_rok")
        Me.lbl_rok.BackColor = System.Drawing.Color.Transparent
        Me.lbl_rok.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lbl_rok.Name = "lbl_rok"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label2.Name = "Label2"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'Hyperlink
        '
        resources.ApplyResources(Me.Hyperlink, "Hyperlink")
        Me.Hyperlink.BackColor = System.Drawing.Color.Transparent
        Me.Hyperlink.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Hyperlink.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Hyperlink.Name = "Hyperlink"
        '
        'Public1
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Global.RalbeVik.My.Resources.Resources.PublicSector2
        Me.Controls.Add(Me.Hyperlink)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lbl_rok)
        Me.Controls.Add(Me.lbl_parking)
        Me.Controls.Add(Me.lbl_green)
        Me.Controls.Add(Me.lbl_housing)
        Me.Controls.Add(Me.lbl_kinder)
        Me.Controls.Add(Me.lbl_unemployment)
        Me.Controls.Add(Me.lbl_sports)
        Me.Controls.Add(Me.lbl_culture)
        Me.Controls.Add(Me.lbl_air)
        Me.Controls.Add(Me.lbl_safety)
        Me.Controls.Add(Me.lbl_money)
        Me.Controls.Add(Me.lbl_people)
        Me.Controls.Add(Me.nr_housing)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.nr_kinder)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.nr_unemployment)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.nr_sports)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.nr_culture)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.nr_air)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.nr_safety)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.nr_parking)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.nr_green)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.nr_money)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.nr_people)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.buildparking)
        Me.Controls.Add(Me.buildgreen)
        Me.Controls.Add(Me.preventcrime)
        Me.Controls.Add(Me.limitcars)
        Me.Controls.Add(Me.reconstruct)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.tb_time)
        Me.MaximizeBox = False
        Me.Name = "Public1"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.lbl_people, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_money, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_safety, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_air, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_culture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_sports, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_unemployment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_kinder, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_housing, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_green, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_parking, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tb_time, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents populationsame As System.Windows.Forms.RadioButton
    Friend WithEvents populatioingrowing As System.Windows.Forms.RadioButton
    Friend WithEvents populationdown As System.Windows.Forms.RadioButton
    Friend WithEvents reconstruct As System.Windows.Forms.CheckBox
    Friend WithEvents limitcars As System.Windows.Forms.CheckBox
    Friend WithEvents preventcrime As System.Windows.Forms.CheckBox
    Friend WithEvents buildgreen As System.Windows.Forms.CheckBox
    Friend WithEvents buildparking As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents nr_people As System.Windows.Forms.Label
    Friend WithEvents nr_money As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents nr_green As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents nr_parking As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents nr_safety As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents nr_air As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents nr_culture As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents nr_sports As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents nr_unemployment As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents nr_kinder As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents nr_housing As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents lbl_people As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_money As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_safety As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_air As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_culture As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_sports As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_unemployment As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_kinder As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_housing As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_green As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_parking As System.Windows.Forms.PictureBox
    Friend WithEvents tb_time As System.Windows.Forms.TrackBar
    Friend WithEvents lbl_rok As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Hyperlink As System.Windows.Forms.Label
End Class
