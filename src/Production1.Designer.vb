<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Production1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Production1))
        Me.Pix_Bag1 = New System.Windows.Forms.PictureBox()
        Me.Pix_Bag3 = New System.Windows.Forms.PictureBox()
        Me.Pix_Bag4 = New System.Windows.Forms.PictureBox()
        Me.Pix_Bag2 = New System.Windows.Forms.PictureBox()
        Me.Pix_Bag5 = New System.Windows.Forms.PictureBox()
        Me.Pix_Box2 = New System.Windows.Forms.PictureBox()
        Me.Pix_Box1 = New System.Windows.Forms.PictureBox()
        Me.Pix_Box3 = New System.Windows.Forms.PictureBox()
        Me.Pix_Man1 = New System.Windows.Forms.PictureBox()
        Me.Pix_Man2 = New System.Windows.Forms.PictureBox()
        Me.TB_workers = New System.Windows.Forms.TrackBar()
        Me.lbl_revenue = New System.Windows.Forms.Label()
        Me.Excel_CF = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Excel_Profit = New System.Windows.Forms.Label()
        Me.Excel_Expenses = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Excel_orders = New System.Windows.Forms.Label()
        Me.Real_CF = New System.Windows.Forms.Label()
        Me.Real_Profit = New System.Windows.Forms.Label()
        Me.Real_Expenses = New System.Windows.Forms.Label()
        Me.Real_Orders = New System.Windows.Forms.Label()
        Me.Change_Profit = New System.Windows.Forms.Label()
        Me.Change_Expenses = New System.Windows.Forms.Label()
        Me.Change_Orders = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TB_setters = New System.Windows.Forms.TrackBar()
        Me.TB_warehousers = New System.Windows.Forms.TrackBar()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TB_clerks = New System.Windows.Forms.TrackBar()
        Me.TB_IT = New System.Windows.Forms.TrackBar()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Chk_Feedback = New System.Windows.Forms.CheckBox()
        Me.Lbl_IT = New System.Windows.Forms.Label()
        Me.lbl_workers = New System.Windows.Forms.Label()
        Me.lbl_setters = New System.Windows.Forms.Label()
        Me.lbl_clerks = New System.Windows.Forms.Label()
        Me.lbl_warehousers = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.lbl_material = New System.Windows.Forms.Label()
        Me.Lbl_ProductB = New System.Windows.Forms.Label()
        Me.lbl_productA = New System.Windows.Forms.Label()
        Me.Lbl_productC = New System.Windows.Forms.Label()
        Me.lbl_moulding = New System.Windows.Forms.Label()
        Me.lbl_packaging = New System.Windows.Forms.Label()
        Me.Change_revenue = New System.Windows.Forms.Label()
        Me.Graph_people = New System.Windows.Forms.PictureBox()
        Me.Graph_numbers = New System.Windows.Forms.PictureBox()
        Me.lbl_people = New System.Windows.Forms.Label()
        Me.lbl_numbers = New System.Windows.Forms.Label()
        Me.lnk_IT = New System.Windows.Forms.PictureBox()
        Me.lnk_clerks = New System.Windows.Forms.PictureBox()
        Me.lnk_workers = New System.Windows.Forms.PictureBox()
        Me.lnk_setters = New System.Windows.Forms.PictureBox()
        Me.lnk_warehousers = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Hyperlink = New System.Windows.Forms.Label()
        CType(Me.Pix_Bag1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pix_Bag3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pix_Bag4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pix_Bag2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pix_Bag5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pix_Box2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pix_Box1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pix_Box3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pix_Man1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pix_Man2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TB_workers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TB_setters, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TB_warehousers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TB_clerks, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TB_IT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Graph_people, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Graph_numbers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lnk_IT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lnk_clerks, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lnk_workers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lnk_setters, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lnk_warehousers, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Pix_Bag1
        '
        Me.Pix_Bag1.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Pix_Bag1, "Pix_Bag1")
        Me.Pix_Bag1.Name = "Pix_Bag1"
        Me.Pix_Bag1.TabStop = False
        '
        'Pix_Bag3
        '
        Me.Pix_Bag3.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Pix_Bag3, "Pix_Bag3")
        Me.Pix_Bag3.Name = "Pix_Bag3"
        Me.Pix_Bag3.TabStop = False
        '
        'Pix_Bag4
        '
        Me.Pix_Bag4.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Pix_Bag4, "Pix_Bag4")
        Me.Pix_Bag4.Name = "Pix_Bag4"
        Me.Pix_Bag4.TabStop = False
        '
        'Pix_Bag2
        '
        Me.Pix_Bag2.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Pix_Bag2, "Pix_Bag2")
        Me.Pix_Bag2.Name = "Pix_Bag2"
        Me.Pix_Bag2.TabStop = False
        '
        'Pix_Bag5
        '
        Me.Pix_Bag5.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Pix_Bag5, "Pix_Bag5")
        Me.Pix_Bag5.Name = "Pix_Bag5"
        Me.Pix_Bag5.TabStop = False
        '
        'Pix_Box2
        '
        Me.Pix_Box2.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Pix_Box2, "Pix_Box2")
        Me.Pix_Box2.Name = "Pix_Box2"
        Me.Pix_Box2.TabStop = False
        '
        'Pix_Box1
        '
        Me.Pix_Box1.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Pix_Box1, "Pix_Box1")
        Me.Pix_Box1.Name = "Pix_Box1"
        Me.Pix_Box1.TabStop = False
        '
        'Pix_Box3
        '
        Me.Pix_Box3.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Pix_Box3, "Pix_Box3")
        Me.Pix_Box3.Name = "Pix_Box3"
        Me.Pix_Box3.TabStop = False
        '
        'Pix_Man1
        '
        Me.Pix_Man1.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Pix_Man1, "Pix_Man1")
        Me.Pix_Man1.Name = "Pix_Man1"
        Me.Pix_Man1.TabStop = False
        '
        'Pix_Man2
        '
        Me.Pix_Man2.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Pix_Man2, "Pix_Man2")
        Me.Pix_Man2.Name = "Pix_Man2"
        Me.Pix_Man2.TabStop = False
        '
        'TB_workers
        '
        Me.TB_workers.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.TB_workers, "TB_workers")
        Me.TB_workers.Maximum = 120
        Me.TB_workers.Name = "TB_workers"
        Me.TB_workers.Value = 110
        '
        'lbl_revenue
        '
        resources.ApplyResources(Me.lbl_revenue, "lbl_revenue")
        Me.lbl_revenue.BackColor = System.Drawing.Color.Transparent
        Me.lbl_revenue.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lbl_revenue.Name = "lbl_revenue"
        '
        'Excel_CF
        '
        resources.ApplyResources(Me.Excel_CF, "Excel_CF")
        Me.Excel_CF.BackColor = System.Drawing.Color.Transparent
        Me.Excel_CF.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Excel_CF.Name = "Excel_CF"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label3.Name = "Label3"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label4.Name = "Label4"
        '
        'Excel_Profit
        '
        resources.ApplyResources(Me.Excel_Profit, "Excel_Profit")
        Me.Excel_Profit.BackColor = System.Drawing.Color.Transparent
        Me.Excel_Profit.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Excel_Profit.Name = "Excel_Profit"
        '
        'Excel_Expenses
        '
        resources.ApplyResources(Me.Excel_Expenses, "Excel_Expenses")
        Me.Excel_Expenses.BackColor = System.Drawing.Color.Transparent
        Me.Excel_Expenses.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Excel_Expenses.Name = "Excel_Expenses"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label7.Name = "Label7"
        '
        'Excel_orders
        '
        resources.ApplyResources(Me.Excel_orders, "Excel_orders")
        Me.Excel_orders.BackColor = System.Drawing.Color.Transparent
        Me.Excel_orders.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Excel_orders.Name = "Excel_orders"
        '
        'Real_CF
        '
        resources.ApplyResources(Me.Real_CF, "Real_CF")
        Me.Real_CF.BackColor = System.Drawing.Color.Transparent
        Me.Real_CF.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Real_CF.Name = "Real_CF"
        '
        'Real_Profit
        '
        resources.ApplyResources(Me.Real_Profit, "Real_Profit")
        Me.Real_Profit.BackColor = System.Drawing.Color.Transparent
        Me.Real_Profit.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Real_Profit.Name = "Real_Profit"
        '
        'Real_Expenses
        '
        resources.ApplyResources(Me.Real_Expenses, "Real_Expenses")
        Me.Real_Expenses.BackColor = System.Drawing.Color.Transparent
        Me.Real_Expenses.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Real_Expenses.Name = "Real_Expenses"
        '
        'Real_Orders
        '
        resources.ApplyResources(Me.Real_Orders, "Real_Orders")
        Me.Real_Orders.BackColor = System.Drawing.Color.Transparent
        Me.Real_Orders.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Real_Orders.Name = "Real_Orders"
        '
        'Change_Profit
        '
        resources.ApplyResources(Me.Change_Profit, "Change_Profit")
        Me.Change_Profit.BackColor = System.Drawing.Color.Transparent
        Me.Change_Profit.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Change_Profit.Name = "Change_Profit"
        '
        'Change_Expenses
        '
        resources.ApplyResources(Me.Change_Expenses, "Change_Expenses")
        Me.Change_Expenses.BackColor = System.Drawing.Color.Transparent
        Me.Change_Expenses.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Change_Expenses.Name = "Change_Expenses"
        '
        'Change_Orders
        '
        resources.ApplyResources(Me.Change_Orders, "Change_Orders")
        Me.Change_Orders.BackColor = System.Drawing.Color.Transparent
        Me.Change_Orders.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Change_Orders.Name = "Change_Orders"
        '
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label17.Name = "Label17"
        '
        'Label18
        '
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label18.Name = "Label18"
        '
        'Label19
        '
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label19.Name = "Label19"
        '
        'Label20
        '
        resources.ApplyResources(Me.Label20, "Label20")
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label20.Name = "Label20"
        '
        'Label21
        '
        resources.ApplyResources(Me.Label21, "Label21")
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label21.Name = "Label21"
        '
        'TB_setters
        '
        Me.TB_setters.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.TB_setters, "TB_setters")
        Me.TB_setters.Maximum = 40
        Me.TB_setters.Name = "TB_setters"
        Me.TB_setters.Value = 30
        '
        'TB_warehousers
        '
        Me.TB_warehousers.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.TB_warehousers, "TB_warehousers")
        Me.TB_warehousers.Maximum = 20
        Me.TB_warehousers.Name = "TB_warehousers"
        Me.TB_warehousers.Value = 10
        '
        'Label22
        '
        resources.ApplyResources(Me.Label22, "Label22")
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label22.Name = "Label22"
        '
        'Label23
        '
        resources.ApplyResources(Me.Label23, "Label23")
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label23.Name = "Label23"
        '
        'TB_clerks
        '
        Me.TB_clerks.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.TB_clerks, "TB_clerks")
        Me.TB_clerks.Maximum = 30
        Me.TB_clerks.Name = "TB_clerks"
        Me.TB_clerks.Value = 22
        '
        'TB_IT
        '
        Me.TB_IT.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.TB_IT, "TB_IT")
        Me.TB_IT.Name = "TB_IT"
        Me.TB_IT.Value = 5
        '
        'Label24
        '
        resources.ApplyResources(Me.Label24, "Label24")
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label24.Name = "Label24"
        '
        'Chk_Feedback
        '
        resources.ApplyResources(Me.Chk_Feedback, "Chk_Feedback")
        Me.Chk_Feedback.BackColor = System.Drawing.Color.Transparent
        Me.Chk_Feedback.Checked = True
        Me.Chk_Feedback.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Chk_Feedback.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Chk_Feedback.Name = "Chk_Feedback"
        Me.Chk_Feedback.UseVisualStyleBackColor = False
        '
        'Lbl_IT
        '
        resources.ApplyResources(Me.Lbl_IT, "Lbl_IT")
        Me.Lbl_IT.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_IT.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Lbl_IT.Name = "Lbl_IT"
        '
        'lbl_workers
        '
        resources.ApplyResources(Me.lbl_workers, "lbl_workers")
        Me.lbl_workers.BackColor = System.Drawing.Color.Transparent
        Me.lbl_workers.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lbl_workers.Name = "lbl_workers"
        '
        'lbl_setters
        '
        resources.ApplyResources(Me.lbl_setters, "lbl_setters")
        Me.lbl_setters.BackColor = System.Drawing.Color.Transparent
        Me.lbl_setters.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lbl_setters.Name = "lbl_setters"
        '
        'lbl_clerks
        '
        resources.ApplyResources(Me.lbl_clerks, "lbl_clerks")
        Me.lbl_clerks.BackColor = System.Drawing.Color.Transparent
        Me.lbl_clerks.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lbl_clerks.Name = "lbl_clerks"
        '
        'lbl_warehousers
        '
        resources.ApplyResources(Me.lbl_warehousers, "lbl_warehousers")
        Me.lbl_warehousers.BackColor = System.Drawing.Color.Transparent
        Me.lbl_warehousers.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lbl_warehousers.Name = "lbl_warehousers"
        '
        'Button1
        '
        Me.Button1.ForeColor = System.Drawing.Color.DodgerBlue
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'lbl_material
        '
        resources.ApplyResources(Me.lbl_material, "lbl_material")
        Me.lbl_material.BackColor = System.Drawing.Color.Transparent
        Me.lbl_material.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lbl_material.Name = "lbl_material"
        '
        'Lbl_ProductB
        '
        resources.ApplyResources(Me.Lbl_ProductB, "Lbl_ProductB")
        Me.Lbl_ProductB.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_ProductB.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Lbl_ProductB.Name = "Lbl_ProductB"
        '
        'lbl_productA
        '
        resources.ApplyResources(Me.lbl_productA, "lbl_productA")
        Me.lbl_productA.BackColor = System.Drawing.Color.Transparent
        Me.lbl_productA.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lbl_productA.Name = "lbl_productA"
        '
        'Lbl_productC
        '
        resources.ApplyResources(Me.Lbl_productC, "Lbl_productC")
        Me.Lbl_productC.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_productC.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Lbl_productC.Name = "Lbl_productC"
        '
        'lbl_moulding
        '
        resources.ApplyResources(Me.lbl_moulding, "lbl_moulding")
        Me.lbl_moulding.BackColor = System.Drawing.Color.Transparent
        Me.lbl_moulding.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lbl_moulding.Name = "lbl_moulding"
        '
        'lbl_packaging
        '
        resources.ApplyResources(Me.lbl_packaging, "lbl_packaging")
        Me.lbl_packaging.BackColor = System.Drawing.Color.Transparent
        Me.lbl_packaging.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lbl_packaging.Name = "lbl_packaging"
        '
        'Change_revenue
        '
        resources.ApplyResources(Me.Change_revenue, "Change_revenue")
        Me.Change_revenue.BackColor = System.Drawing.Color.Transparent
        Me.Change_revenue.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Change_revenue.Name = "Change_revenue"
        '
        'Graph_people
        '
        Me.Graph_people.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Graph_people, "Graph_people")
        Me.Graph_people.Name = "Graph_people"
        Me.Graph_people.TabStop = False
        '
        'Graph_numbers
        '
        Me.Graph_numbers.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Graph_numbers, "Graph_numbers")
        Me.Graph_numbers.Name = "Graph_numbers"
        Me.Graph_numbers.TabStop = False
        '
        'lbl_people
        '
        resources.ApplyResources(Me.lbl_people, "lbl_people")
        Me.lbl_people.BackColor = System.Drawing.Color.Transparent
        Me.lbl_people.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lbl_people.Name = "lbl_people"
        '
        'lbl_numbers
        '
        resources.ApplyResources(Me.lbl_numbers, "lbl_numbers")
        Me.lbl_numbers.BackColor = System.Drawing.Color.Transparent
        Me.lbl_numbers.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lbl_numbers.Name = "lbl_numbers"
        '
        'lnk_IT
        '
        Me.lnk_IT.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.lnk_IT, "lnk_IT")
        Me.lnk_IT.Name = "lnk_IT"
        Me.lnk_IT.TabStop = False
        '
        'lnk_clerks
        '
        Me.lnk_clerks.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.lnk_clerks, "lnk_clerks")
        Me.lnk_clerks.Name = "lnk_clerks"
        Me.lnk_clerks.TabStop = False
        '
        'lnk_workers
        '
        Me.lnk_workers.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.lnk_workers, "lnk_workers")
        Me.lnk_workers.Name = "lnk_workers"
        Me.lnk_workers.TabStop = False
        '
        'lnk_setters
        '
        Me.lnk_setters.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.lnk_setters, "lnk_setters")
        Me.lnk_setters.Name = "lnk_setters"
        Me.lnk_setters.TabStop = False
        '
        'lnk_warehousers
        '
        Me.lnk_warehousers.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.lnk_warehousers, "lnk_warehousers")
        Me.lnk_warehousers.Name = "lnk_warehousers"
        Me.lnk_warehousers.TabStop = False
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label1.Name = "Label1"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Name = "Label2"
        '
        'Hyperlink
        '
        resources.ApplyResources(Me.Hyperlink, "Hyperlink")
        Me.Hyperlink.BackColor = System.Drawing.Color.Transparent
        Me.Hyperlink.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Hyperlink.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Hyperlink.Name = "Hyperlink"
        '
        'Production1
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Hyperlink)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lnk_warehousers)
        Me.Controls.Add(Me.lnk_setters)
        Me.Controls.Add(Me.lnk_workers)
        Me.Controls.Add(Me.lnk_clerks)
        Me.Controls.Add(Me.lnk_IT)
        Me.Controls.Add(Me.lbl_numbers)
        Me.Controls.Add(Me.lbl_people)
        Me.Controls.Add(Me.Graph_numbers)
        Me.Controls.Add(Me.Graph_people)
        Me.Controls.Add(Me.Change_revenue)
        Me.Controls.Add(Me.lbl_packaging)
        Me.Controls.Add(Me.lbl_moulding)
        Me.Controls.Add(Me.Lbl_productC)
        Me.Controls.Add(Me.lbl_productA)
        Me.Controls.Add(Me.Lbl_ProductB)
        Me.Controls.Add(Me.lbl_material)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.lbl_warehousers)
        Me.Controls.Add(Me.lbl_clerks)
        Me.Controls.Add(Me.lbl_setters)
        Me.Controls.Add(Me.lbl_workers)
        Me.Controls.Add(Me.Lbl_IT)
        Me.Controls.Add(Me.Chk_Feedback)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.TB_IT)
        Me.Controls.Add(Me.TB_clerks)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.TB_warehousers)
        Me.Controls.Add(Me.TB_setters)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Change_Orders)
        Me.Controls.Add(Me.Change_Expenses)
        Me.Controls.Add(Me.Change_Profit)
        Me.Controls.Add(Me.Real_Orders)
        Me.Controls.Add(Me.Real_Expenses)
        Me.Controls.Add(Me.Real_Profit)
        Me.Controls.Add(Me.Real_CF)
        Me.Controls.Add(Me.Excel_orders)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Excel_Expenses)
        Me.Controls.Add(Me.Excel_Profit)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Excel_CF)
        Me.Controls.Add(Me.lbl_revenue)
        Me.Controls.Add(Me.TB_workers)
        Me.Controls.Add(Me.Pix_Man2)
        Me.Controls.Add(Me.Pix_Man1)
        Me.Controls.Add(Me.Pix_Box3)
        Me.Controls.Add(Me.Pix_Box1)
        Me.Controls.Add(Me.Pix_Box2)
        Me.Controls.Add(Me.Pix_Bag5)
        Me.Controls.Add(Me.Pix_Bag2)
        Me.Controls.Add(Me.Pix_Bag4)
        Me.Controls.Add(Me.Pix_Bag3)
        Me.Controls.Add(Me.Pix_Bag1)
        Me.Name = "Production1"
        CType(Me.Pix_Bag1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pix_Bag3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pix_Bag4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pix_Bag2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pix_Bag5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pix_Box2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pix_Box1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pix_Box3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pix_Man1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pix_Man2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TB_workers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TB_setters, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TB_warehousers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TB_clerks, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TB_IT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Graph_people, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Graph_numbers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lnk_IT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lnk_clerks, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lnk_workers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lnk_setters, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lnk_warehousers, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Pix_Bag1 As System.Windows.Forms.PictureBox
    Friend WithEvents Pix_Bag3 As System.Windows.Forms.PictureBox
    Friend WithEvents Pix_Bag4 As System.Windows.Forms.PictureBox
    Friend WithEvents Pix_Bag2 As System.Windows.Forms.PictureBox
    Friend WithEvents Pix_Bag5 As System.Windows.Forms.PictureBox
    Friend WithEvents Pix_Box2 As System.Windows.Forms.PictureBox
    Friend WithEvents Pix_Box1 As System.Windows.Forms.PictureBox
    Friend WithEvents Pix_Box3 As System.Windows.Forms.PictureBox
    Friend WithEvents Pix_Man1 As System.Windows.Forms.PictureBox
    Friend WithEvents Pix_Man2 As System.Windows.Forms.PictureBox
    Friend WithEvents TB_workers As System.Windows.Forms.TrackBar
    Friend WithEvents lbl_revenue As System.Windows.Forms.Label
    Friend WithEvents Excel_CF As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Excel_Profit As System.Windows.Forms.Label
    Friend WithEvents Excel_Expenses As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Excel_orders As System.Windows.Forms.Label
    Friend WithEvents Real_CF As System.Windows.Forms.Label
    Friend WithEvents Real_Profit As System.Windows.Forms.Label
    Friend WithEvents Real_Expenses As System.Windows.Forms.Label
    Friend WithEvents Real_Orders As System.Windows.Forms.Label
    Friend WithEvents Change_Profit As System.Windows.Forms.Label
    Friend WithEvents Change_Expenses As System.Windows.Forms.Label
    Friend WithEvents Change_Orders As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TB_setters As System.Windows.Forms.TrackBar
    Friend WithEvents TB_warehousers As System.Windows.Forms.TrackBar
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents TB_clerks As System.Windows.Forms.TrackBar
    Friend WithEvents TB_IT As System.Windows.Forms.TrackBar
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Chk_Feedback As System.Windows.Forms.CheckBox
    Friend WithEvents Lbl_IT As System.Windows.Forms.Label
    Friend WithEvents lbl_workers As System.Windows.Forms.Label
    Friend WithEvents lbl_setters As System.Windows.Forms.Label
    Friend WithEvents lbl_clerks As System.Windows.Forms.Label
    Friend WithEvents lbl_warehousers As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents lbl_material As System.Windows.Forms.Label
    Friend WithEvents Lbl_ProductB As System.Windows.Forms.Label
    Friend WithEvents lbl_productA As System.Windows.Forms.Label
    Friend WithEvents Lbl_productC As System.Windows.Forms.Label
    Friend WithEvents lbl_moulding As System.Windows.Forms.Label
    Friend WithEvents lbl_packaging As System.Windows.Forms.Label
    Friend WithEvents Change_revenue As System.Windows.Forms.Label
    Friend WithEvents Graph_people As System.Windows.Forms.PictureBox
    Friend WithEvents Graph_numbers As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_people As System.Windows.Forms.Label
    Friend WithEvents lbl_numbers As System.Windows.Forms.Label
    Friend WithEvents lnk_IT As System.Windows.Forms.PictureBox
    Friend WithEvents lnk_clerks As System.Windows.Forms.PictureBox
    Friend WithEvents lnk_workers As System.Windows.Forms.PictureBox
    Friend WithEvents lnk_setters As System.Windows.Forms.PictureBox
    Friend WithEvents lnk_warehousers As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Hyperlink As System.Windows.Forms.Label
End Class
