<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Logistics3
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Logistics3))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ABmin = New System.Windows.Forms.Label()
        Me.ABmax = New System.Windows.Forms.Label()
        Me.AFmin = New System.Windows.Forms.Label()
        Me.AFmax = New System.Windows.Forms.Label()
        Me.AOmin = New System.Windows.Forms.Label()
        Me.AOmax = New System.Windows.Forms.Label()
        Me.BOmax = New System.Windows.Forms.Label()
        Me.BOmin = New System.Windows.Forms.Label()
        Me.BFmax = New System.Windows.Forms.Label()
        Me.BFmin = New System.Windows.Forms.Label()
        Me.BBmax = New System.Windows.Forms.Label()
        Me.BBmin = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.COmax = New System.Windows.Forms.Label()
        Me.COmin = New System.Windows.Forms.Label()
        Me.CFmax = New System.Windows.Forms.Label()
        Me.CFmin = New System.Windows.Forms.Label()
        Me.CBmax = New System.Windows.Forms.Label()
        Me.CBmin = New System.Windows.Forms.Label()
        Me.DOmax = New System.Windows.Forms.Label()
        Me.DOmin = New System.Windows.Forms.Label()
        Me.DFmax = New System.Windows.Forms.Label()
        Me.DFmin = New System.Windows.Forms.Label()
        Me.DBmax = New System.Windows.Forms.Label()
        Me.DBmin = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.VAB = New System.Windows.Forms.Label()
        Me.VAF = New System.Windows.Forms.Label()
        Me.VAO = New System.Windows.Forms.Label()
        Me.VCO = New System.Windows.Forms.Label()
        Me.VCF = New System.Windows.Forms.Label()
        Me.VCB = New System.Windows.Forms.Label()
        Me.VBO = New System.Windows.Forms.Label()
        Me.VBF = New System.Windows.Forms.Label()
        Me.VBB = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.KZO = New System.Windows.Forms.Label()
        Me.KZF = New System.Windows.Forms.Label()
        Me.KZB = New System.Windows.Forms.Label()
        Me.Btn_Exit = New System.Windows.Forms.Button()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.DOZO = New System.Windows.Forms.Label()
        Me.DOZF = New System.Windows.Forms.Label()
        Me.DOZB = New System.Windows.Forms.Label()
        Me.OZO = New System.Windows.Forms.Label()
        Me.OZF = New System.Windows.Forms.Label()
        Me.OZB = New System.Windows.Forms.Label()
        Me.Hyperlink = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label1.Name = "Label1"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ForeColor = System.Drawing.Color.Green
        Me.Label2.Name = "Label2"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Name = "Label3"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label4.Name = "Label4"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label5.Name = "Label5"
        '
        'ABmin
        '
        resources.ApplyResources(Me.ABmin, "ABmin")
        Me.ABmin.BackColor = System.Drawing.Color.Transparent
        Me.ABmin.ForeColor = System.Drawing.SystemColors.Highlight
        Me.ABmin.Name = "ABmin"
        '
        'ABmax
        '
        resources.ApplyResources(Me.ABmax, "ABmax")
        Me.ABmax.BackColor = System.Drawing.Color.Transparent
        Me.ABmax.ForeColor = System.Drawing.SystemColors.Highlight
        Me.ABmax.Name = "ABmax"
        '
        'AFmin
        '
        resources.ApplyResources(Me.AFmin, "AFmin")
        Me.AFmin.BackColor = System.Drawing.Color.Transparent
        Me.AFmin.ForeColor = System.Drawing.SystemColors.Highlight
        Me.AFmin.Name = "AFmin"
        '
        'AFmax
        '
        resources.ApplyResources(Me.AFmax, "AFmax")
        Me.AFmax.BackColor = System.Drawing.Color.Transparent
        Me.AFmax.ForeColor = System.Drawing.SystemColors.Highlight
        Me.AFmax.Name = "AFmax"
        '
        'AOmin
        '
        resources.ApplyResources(Me.AOmin, "AOmin")
        Me.AOmin.BackColor = System.Drawing.Color.Transparent
        Me.AOmin.ForeColor = System.Drawing.SystemColors.Highlight
        Me.AOmin.Name = "AOmin"
        '
        'AOmax
        '
        resources.ApplyResources(Me.AOmax, "AOmax")
        Me.AOmax.BackColor = System.Drawing.Color.Transparent
        Me.AOmax.ForeColor = System.Drawing.SystemColors.Highlight
        Me.AOmax.Name = "AOmax"
        '
        'BOmax
        '
        resources.ApplyResources(Me.BOmax, "BOmax")
        Me.BOmax.BackColor = System.Drawing.Color.Transparent
        Me.BOmax.ForeColor = System.Drawing.SystemColors.Highlight
        Me.BOmax.Name = "BOmax"
        '
        'BOmin
        '
        resources.ApplyResources(Me.BOmin, "BOmin")
        Me.BOmin.BackColor = System.Drawing.Color.Transparent
        Me.BOmin.ForeColor = System.Drawing.SystemColors.Highlight
        Me.BOmin.Name = "BOmin"
        '
        'BFmax
        '
        resources.ApplyResources(Me.BFmax, "BFmax")
        Me.BFmax.BackColor = System.Drawing.Color.Transparent
        Me.BFmax.ForeColor = System.Drawing.SystemColors.Highlight
        Me.BFmax.Name = "BFmax"
        '
        'BFmin
        '
        resources.ApplyResources(Me.BFmin, "BFmin")
        Me.BFmin.BackColor = System.Drawing.Color.Transparent
        Me.BFmin.ForeColor = System.Drawing.SystemColors.Highlight
        Me.BFmin.Name = "BFmin"
        '
        'BBmax
        '
        resources.ApplyResources(Me.BBmax, "BBmax")
        Me.BBmax.BackColor = System.Drawing.Color.Transparent
        Me.BBmax.ForeColor = System.Drawing.SystemColors.Highlight
        Me.BBmax.Name = "BBmax"
        '
        'BBmin
        '
        resources.ApplyResources(Me.BBmin, "BBmin")
        Me.BBmin.BackColor = System.Drawing.Color.Transparent
        Me.BBmin.ForeColor = System.Drawing.SystemColors.Highlight
        Me.BBmin.Name = "BBmin"
        '
        'Label18
        '
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label18.Name = "Label18"
        '
        'Label19
        '
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label19.Name = "Label19"
        '
        'COmax
        '
        resources.ApplyResources(Me.COmax, "COmax")
        Me.COmax.BackColor = System.Drawing.Color.Transparent
        Me.COmax.ForeColor = System.Drawing.SystemColors.Highlight
        Me.COmax.Name = "COmax"
        '
        'COmin
        '
        resources.ApplyResources(Me.COmin, "COmin")
        Me.COmin.BackColor = System.Drawing.Color.Transparent
        Me.COmin.ForeColor = System.Drawing.SystemColors.Highlight
        Me.COmin.Name = "COmin"
        '
        'CFmax
        '
        resources.ApplyResources(Me.CFmax, "CFmax")
        Me.CFmax.BackColor = System.Drawing.Color.Transparent
        Me.CFmax.ForeColor = System.Drawing.SystemColors.Highlight
        Me.CFmax.Name = "CFmax"
        '
        'CFmin
        '
        resources.ApplyResources(Me.CFmin, "CFmin")
        Me.CFmin.BackColor = System.Drawing.Color.Transparent
        Me.CFmin.ForeColor = System.Drawing.SystemColors.Highlight
        Me.CFmin.Name = "CFmin"
        '
        'CBmax
        '
        resources.ApplyResources(Me.CBmax, "CBmax")
        Me.CBmax.BackColor = System.Drawing.Color.Transparent
        Me.CBmax.ForeColor = System.Drawing.SystemColors.Highlight
        Me.CBmax.Name = "CBmax"
        '
        'CBmin
        '
        resources.ApplyResources(Me.CBmin, "CBmin")
        Me.CBmin.BackColor = System.Drawing.Color.Transparent
        Me.CBmin.ForeColor = System.Drawing.SystemColors.Highlight
        Me.CBmin.Name = "CBmin"
        '
        'DOmax
        '
        resources.ApplyResources(Me.DOmax, "DOmax")
        Me.DOmax.BackColor = System.Drawing.Color.Transparent
        Me.DOmax.ForeColor = System.Drawing.SystemColors.Highlight
        Me.DOmax.Name = "DOmax"
        '
        'DOmin
        '
        resources.ApplyResources(Me.DOmin, "DOmin")
        Me.DOmin.BackColor = System.Drawing.Color.Transparent
        Me.DOmin.ForeColor = System.Drawing.SystemColors.Highlight
        Me.DOmin.Name = "DOmin"
        '
        'DFmax
        '
        resources.ApplyResources(Me.DFmax, "DFmax")
        Me.DFmax.BackColor = System.Drawing.Color.Transparent
        Me.DFmax.ForeColor = System.Drawing.SystemColors.Highlight
        Me.DFmax.Name = "DFmax"
        '
        'DFmin
        '
        resources.ApplyResources(Me.DFmin, "DFmin")
        Me.DFmin.BackColor = System.Drawing.Color.Transparent
        Me.DFmin.ForeColor = System.Drawing.SystemColors.Highlight
        Me.DFmin.Name = "DFmin"
        '
        'DBmax
        '
        resources.ApplyResources(Me.DBmax, "DBmax")
        Me.DBmax.BackColor = System.Drawing.Color.Transparent
        Me.DBmax.ForeColor = System.Drawing.SystemColors.Highlight
        Me.DBmax.Name = "DBmax"
        '
        'DBmin
        '
        resources.ApplyResources(Me.DBmin, "DBmin")
        Me.DBmin.BackColor = System.Drawing.Color.Transparent
        Me.DBmin.ForeColor = System.Drawing.SystemColors.Highlight
        Me.DBmin.Name = "DBmin"
        '
        'Label32
        '
        resources.ApplyResources(Me.Label32, "Label32")
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label32.Name = "Label32"
        '
        'Label33
        '
        resources.ApplyResources(Me.Label33, "Label33")
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.ForeColor = System.Drawing.Color.Green
        Me.Label33.Name = "Label33"
        '
        'Label34
        '
        resources.ApplyResources(Me.Label34, "Label34")
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label34.Name = "Label34"
        '
        'Label35
        '
        resources.ApplyResources(Me.Label35, "Label35")
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label35.Name = "Label35"
        '
        'Label36
        '
        resources.ApplyResources(Me.Label36, "Label36")
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label36.Name = "Label36"
        '
        'Label37
        '
        resources.ApplyResources(Me.Label37, "Label37")
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label37.Name = "Label37"
        '
        'Label38
        '
        resources.ApplyResources(Me.Label38, "Label38")
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label38.Name = "Label38"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.BoxA
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.BoxB
        resources.ApplyResources(Me.PictureBox2, "PictureBox2")
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.BackgroundImage = My.Resources.Resources.BoxD
        resources.ApplyResources(Me.PictureBox3, "PictureBox3")
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox4.BackgroundImage = My.Resources.Resources.BoxC
        resources.ApplyResources(Me.PictureBox4, "PictureBox4")
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox5.BackgroundImage = My.Resources.Resources.ProductA
        resources.ApplyResources(Me.PictureBox5, "PictureBox5")
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox6.BackgroundImage = My.Resources.Resources.ProductC
        resources.ApplyResources(Me.PictureBox6, "PictureBox6")
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox7.BackgroundImage = My.Resources.Resources.ProductB
        resources.ApplyResources(Me.PictureBox7, "PictureBox7")
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.TabStop = False
        '
        'Label39
        '
        resources.ApplyResources(Me.Label39, "Label39")
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label39.Name = "Label39"
        '
        'Label40
        '
        resources.ApplyResources(Me.Label40, "Label40")
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label40.Name = "Label40"
        '
        'Label41
        '
        resources.ApplyResources(Me.Label41, "Label41")
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label41.Name = "Label41"
        '
        'Label42
        '
        resources.ApplyResources(Me.Label42, "Label42")
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label42.Name = "Label42"
        '
        'Label43
        '
        resources.ApplyResources(Me.Label43, "Label43")
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.ForeColor = System.Drawing.Color.Green
        Me.Label43.Name = "Label43"
        '
        'Label44
        '
        resources.ApplyResources(Me.Label44, "Label44")
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label44.Name = "Label44"
        '
        'VAB
        '
        resources.ApplyResources(Me.VAB, "VAB")
        Me.VAB.BackColor = System.Drawing.Color.Transparent
        Me.VAB.ForeColor = System.Drawing.SystemColors.Highlight
        Me.VAB.Name = "VAB"
        '
        'VAF
        '
        resources.ApplyResources(Me.VAF, "VAF")
        Me.VAF.BackColor = System.Drawing.Color.Transparent
        Me.VAF.ForeColor = System.Drawing.Color.Green
        Me.VAF.Name = "VAF"
        '
        'VAO
        '
        resources.ApplyResources(Me.VAO, "VAO")
        Me.VAO.BackColor = System.Drawing.Color.Transparent
        Me.VAO.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.VAO.Name = "VAO"
        '
        'VCO
        '
        resources.ApplyResources(Me.VCO, "VCO")
        Me.VCO.BackColor = System.Drawing.Color.Transparent
        Me.VCO.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.VCO.Name = "VCO"
        '
        'VCF
        '
        resources.ApplyResources(Me.VCF, "VCF")
        Me.VCF.BackColor = System.Drawing.Color.Transparent
        Me.VCF.ForeColor = System.Drawing.Color.Green
        Me.VCF.Name = "VCF"
        '
        'VCB
        '
        resources.ApplyResources(Me.VCB, "VCB")
        Me.VCB.BackColor = System.Drawing.Color.Transparent
        Me.VCB.ForeColor = System.Drawing.SystemColors.Highlight
        Me.VCB.Name = "VCB"
        '
        'VBO
        '
        resources.ApplyResources(Me.VBO, "VBO")
        Me.VBO.BackColor = System.Drawing.Color.Transparent
        Me.VBO.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.VBO.Name = "VBO"
        '
        'VBF
        '
        resources.ApplyResources(Me.VBF, "VBF")
        Me.VBF.BackColor = System.Drawing.Color.Transparent
        Me.VBF.ForeColor = System.Drawing.Color.Green
        Me.VBF.Name = "VBF"
        '
        'VBB
        '
        resources.ApplyResources(Me.VBB, "VBB")
        Me.VBB.BackColor = System.Drawing.Color.Transparent
        Me.VBB.ForeColor = System.Drawing.SystemColors.Highlight
        Me.VBB.Name = "VBB"
        '
        'Label54
        '
        resources.ApplyResources(Me.Label54, "Label54")
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label54.Name = "Label54"
        '
        'Label55
        '
        resources.ApplyResources(Me.Label55, "Label55")
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.ForeColor = System.Drawing.Color.Green
        Me.Label55.Name = "Label55"
        '
        'Label56
        '
        resources.ApplyResources(Me.Label56, "Label56")
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label56.Name = "Label56"
        '
        'KZO
        '
        resources.ApplyResources(Me.KZO, "KZO")
        Me.KZO.BackColor = System.Drawing.Color.Transparent
        Me.KZO.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.KZO.Name = "KZO"
        '
        'KZF
        '
        resources.ApplyResources(Me.KZF, "KZF")
        Me.KZF.BackColor = System.Drawing.Color.Transparent
        Me.KZF.ForeColor = System.Drawing.Color.Green
        Me.KZF.Name = "KZF"
        '
        'KZB
        '
        resources.ApplyResources(Me.KZB, "KZB")
        Me.KZB.BackColor = System.Drawing.Color.Transparent
        Me.KZB.ForeColor = System.Drawing.SystemColors.Highlight
        Me.KZB.Name = "KZB"
        '
        'Btn_Exit
        '
        Me.Btn_Exit.ForeColor = System.Drawing.SystemColors.Highlight
        resources.ApplyResources(Me.Btn_Exit, "Btn_Exit")
        Me.Btn_Exit.Name = "Btn_Exit"
        Me.Btn_Exit.UseVisualStyleBackColor = True
        '
        'Label60
        '
        resources.ApplyResources(Me.Label60, "Label60")
        Me.Label60.BackColor = System.Drawing.Color.Transparent
        Me.Label60.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label60.Name = "Label60"
        '
        'Label61
        '
        resources.ApplyResources(Me.Label61, "Label61")
        Me.Label61.BackColor = System.Drawing.Color.Transparent
        Me.Label61.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label61.Name = "Label61"
        '
        'Label62
        '
        resources.ApplyResources(Me.Label62, "Label62")
        Me.Label62.BackColor = System.Drawing.Color.Transparent
        Me.Label62.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label62.Name = "Label62"
        '
        'Label63
        '
        resources.ApplyResources(Me.Label63, "Label63")
        Me.Label63.BackColor = System.Drawing.Color.Transparent
        Me.Label63.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label63.Name = "Label63"
        '
        'Label64
        '
        resources.ApplyResources(Me.Label64, "Label64")
        Me.Label64.BackColor = System.Drawing.Color.Transparent
        Me.Label64.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label64.Name = "Label64"
        '
        'DOZO
        '
        resources.ApplyResources(Me.DOZO, "DOZO")
        Me.DOZO.BackColor = System.Drawing.Color.Transparent
        Me.DOZO.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DOZO.Name = "DOZO"
        '
        'DOZF
        '
        resources.ApplyResources(Me.DOZF, "DOZF")
        Me.DOZF.BackColor = System.Drawing.Color.Transparent
        Me.DOZF.ForeColor = System.Drawing.Color.Green
        Me.DOZF.Name = "DOZF"
        '
        'DOZB
        '
        resources.ApplyResources(Me.DOZB, "DOZB")
        Me.DOZB.BackColor = System.Drawing.Color.Transparent
        Me.DOZB.ForeColor = System.Drawing.SystemColors.Highlight
        Me.DOZB.Name = "DOZB"
        '
        'OZO
        '
        resources.ApplyResources(Me.OZO, "OZO")
        Me.OZO.BackColor = System.Drawing.Color.Transparent
        Me.OZO.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.OZO.Name = "OZO"
        '
        'OZF
        '
        resources.ApplyResources(Me.OZF, "OZF")
        Me.OZF.BackColor = System.Drawing.Color.Transparent
        Me.OZF.ForeColor = System.Drawing.Color.Green
        Me.OZF.Name = "OZF"
        '
        'OZB
        '
        resources.ApplyResources(Me.OZB, "OZB")
        Me.OZB.BackColor = System.Drawing.Color.Transparent
        Me.OZB.ForeColor = System.Drawing.SystemColors.Highlight
        Me.OZB.Name = "OZB"
        '
        'Hyperlink
        '
        resources.ApplyResources(Me.Hyperlink, "Hyperlink")
        Me.Hyperlink.BackColor = System.Drawing.Color.Transparent
        Me.Hyperlink.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Hyperlink.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Hyperlink.Name = "Hyperlink"
        '
        'Logistics3
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.Logistics3
        Me.Controls.Add(Me.Hyperlink)
        Me.Controls.Add(Me.OZO)
        Me.Controls.Add(Me.OZF)
        Me.Controls.Add(Me.OZB)
        Me.Controls.Add(Me.DOZO)
        Me.Controls.Add(Me.DOZF)
        Me.Controls.Add(Me.DOZB)
        Me.Controls.Add(Me.Label64)
        Me.Controls.Add(Me.Label63)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.Label60)
        Me.Controls.Add(Me.Btn_Exit)
        Me.Controls.Add(Me.KZO)
        Me.Controls.Add(Me.KZF)
        Me.Controls.Add(Me.KZB)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.VBO)
        Me.Controls.Add(Me.VBF)
        Me.Controls.Add(Me.VBB)
        Me.Controls.Add(Me.VCO)
        Me.Controls.Add(Me.VCF)
        Me.Controls.Add(Me.VCB)
        Me.Controls.Add(Me.VAO)
        Me.Controls.Add(Me.VAF)
        Me.Controls.Add(Me.VAB)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.DOmax)
        Me.Controls.Add(Me.DOmin)
        Me.Controls.Add(Me.DFmax)
        Me.Controls.Add(Me.DFmin)
        Me.Controls.Add(Me.DBmax)
        Me.Controls.Add(Me.DBmin)
        Me.Controls.Add(Me.COmax)
        Me.Controls.Add(Me.COmin)
        Me.Controls.Add(Me.CFmax)
        Me.Controls.Add(Me.CFmin)
        Me.Controls.Add(Me.CBmax)
        Me.Controls.Add(Me.CBmin)
        Me.Controls.Add(Me.BOmax)
        Me.Controls.Add(Me.BOmin)
        Me.Controls.Add(Me.BFmax)
        Me.Controls.Add(Me.BFmin)
        Me.Controls.Add(Me.BBmax)
        Me.Controls.Add(Me.BBmin)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.AOmax)
        Me.Controls.Add(Me.AOmin)
        Me.Controls.Add(Me.AFmax)
        Me.Controls.Add(Me.AFmin)
        Me.Controls.Add(Me.ABmax)
        Me.Controls.Add(Me.ABmin)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Logistics3"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ABmin As System.Windows.Forms.Label
    Friend WithEvents ABmax As System.Windows.Forms.Label
    Friend WithEvents AFmin As System.Windows.Forms.Label
    Friend WithEvents AFmax As System.Windows.Forms.Label
    Friend WithEvents AOmin As System.Windows.Forms.Label
    Friend WithEvents AOmax As System.Windows.Forms.Label
    Friend WithEvents BOmax As System.Windows.Forms.Label
    Friend WithEvents BOmin As System.Windows.Forms.Label
    Friend WithEvents BFmax As System.Windows.Forms.Label
    Friend WithEvents BFmin As System.Windows.Forms.Label
    Friend WithEvents BBmax As System.Windows.Forms.Label
    Friend WithEvents BBmin As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents COmax As System.Windows.Forms.Label
    Friend WithEvents COmin As System.Windows.Forms.Label
    Friend WithEvents CFmax As System.Windows.Forms.Label
    Friend WithEvents CFmin As System.Windows.Forms.Label
    Friend WithEvents CBmax As System.Windows.Forms.Label
    Friend WithEvents CBmin As System.Windows.Forms.Label
    Friend WithEvents DOmax As System.Windows.Forms.Label
    Friend WithEvents DOmin As System.Windows.Forms.Label
    Friend WithEvents DFmax As System.Windows.Forms.Label
    Friend WithEvents DFmin As System.Windows.Forms.Label
    Friend WithEvents DBmax As System.Windows.Forms.Label
    Friend WithEvents DBmin As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents VAB As System.Windows.Forms.Label
    Friend WithEvents VAF As System.Windows.Forms.Label
    Friend WithEvents VAO As System.Windows.Forms.Label
    Friend WithEvents VCO As System.Windows.Forms.Label
    Friend WithEvents VCF As System.Windows.Forms.Label
    Friend WithEvents VCB As System.Windows.Forms.Label
    Friend WithEvents VBO As System.Windows.Forms.Label
    Friend WithEvents VBF As System.Windows.Forms.Label
    Friend WithEvents VBB As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents KZO As System.Windows.Forms.Label
    Friend WithEvents KZF As System.Windows.Forms.Label
    Friend WithEvents KZB As System.Windows.Forms.Label
    Friend WithEvents Btn_Exit As System.Windows.Forms.Button
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents DOZO As System.Windows.Forms.Label
    Friend WithEvents DOZF As System.Windows.Forms.Label
    Friend WithEvents DOZB As System.Windows.Forms.Label
    Friend WithEvents OZO As System.Windows.Forms.Label
    Friend WithEvents OZF As System.Windows.Forms.Label
    Friend WithEvents OZB As System.Windows.Forms.Label
    Friend WithEvents Hyperlink As System.Windows.Forms.Label
End Class
