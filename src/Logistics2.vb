' Runs a system-dynamics model through the Vensim DLL with the payables, receivables and ordering
' policy picked on the form, then animates and charts the results. GetValues copies the controls
' into fields, and Simulate or Optimization loads the model, pushes those fields as SETVAL
' commands and runs it under a run name. OutputData reads each variable's series back by that run
' name into per-day arrays and stores end-of-run figures in one of three Shared result sets. The
' set is picked by whichever Passing flag the click handler raised. It then steps ShowTheatre
' through days 0 to 60 in threes and draws two custom graphs.
Imports System.IO
Imports System.ComponentModel

''' <summary>
''' Only Logistics2_Load, Form_Closing and OutputData are public members, and the result fields,
''' ModelPath, RunName and Feedback are Shared public fields.
''' </summary>
Public Class Logistics2
    ''' <summary>
    ''' Reset from Intro.Model2path at the start of every Simulate and Optimization call.
    ''' </summary>
    Public Shared ModelPath As String
    ''' <summary>
    ''' Used as the dataset name in every vensim_get_data call, so it must name the same file as the
    ''' SIMULATE&gt;RUNNAME command issued before the run.
    ''' </summary>
    Public Shared RunName As String

    'results data 1st simulation
    Public Shared MinimalInventoryA As Single
    ''' <summary>
    ''' The minimal and maximal inventory fields in all three sets take the series value at index 0.
    ''' Expedition totals, profit and turnover take index 60, the last day.
    ''' </summary>
    Public Shared MinimalInventoryB As Single
    Public Shared MinimalInventoryC As Single
    Public Shared MinimalInventoryD As Single
    Public Shared MaximalInventoryA As Single
    Public Shared MaximalInventoryB As Single
    Public Shared MaximalInventoryC As Single
    Public Shared MaximalInventoryD As Single
    ''' <summary>
    ''' Filled from the TEVA, TEVB and TEVC series at index 60.
    ''' </summary>
    Public Shared TotalExpeditionVA As Single
    Public Shared TotalExpeditionVB As Single
    Public Shared TotalExpeditionVC As Single
    Public Shared CumulativeProfit As Single
    Public Shared InventoryTurnover As Single
    Public Shared InventoryTurnoverRatio As Single

    'results data 2nd simulation (feedback implemented)
    Public Shared FMinimalInventoryA As Single
    ''' <summary>
    ''' This F-prefixed set is written only while FeedbackSimulationPassing is 1, which happens
    ''' during a run started by checking Check_Feedback.
    ''' </summary>
    Public Shared FMinimalInventoryB As Single
    Public Shared FMinimalInventoryC As Single
    Public Shared FMinimalInventoryD As Single
    Public Shared FMaximalInventoryA As Single
    Public Shared FMaximalInventoryB As Single
    Public Shared FMaximalInventoryC As Single
    Public Shared FMaximalInventoryD As Single
    Public Shared FTotalExpeditionVA As Single
    Public Shared FTotalExpeditionVB As Single
    Public Shared FTotalExpeditionVC As Single
    Public Shared FCumulativeProfit As Single
    Public Shared FInventoryTurnover As Single
    Public Shared FInventoryTurnoverRatio As Single

    'results data 3rd simulation (optim)
    Public Shared OMinimalInventoryA As Single
    ''' <summary>
    ''' This O-prefixed set is written only while OptimizationPassing is 1, during
    ''' Btn_Optimize_Click.
    ''' </summary>
    Public Shared OMinimalInventoryB As Single
    Public Shared OMinimalInventoryC As Single
    Public Shared OMinimalInventoryD As Single
    Public Shared OMaximalInventoryA As Single
    Public Shared OMaximalInventoryB As Single
    Public Shared OMaximalInventoryC As Single
    Public Shared OMaximalInventoryD As Single
    Public Shared OTotalExpeditionVA As Single
    Public Shared OTotalExpeditionVB As Single
    Public Shared OTotalExpeditionVC As Single
    Public Shared OCumulativeProfit As Single
    Public Shared OInventoryTurnover As Single
    Public Shared OInventoryTurnoverRatio As Single

    ''' <summary>
    ''' Whole numbers copied from the trackbars by GetValues and sent to the model as PayablesDue
    ''' and ReceivablesDue.
    ''' </summary>
    Private Payables As Integer
    Private Receivables As Integer
    ''' <summary>
    ''' Holds 0 or 1. It picks the run file (Base.vdf or Feedback.vdf), is sent as the model's
    ''' Feedback value, and selects the Label7/Label8 captions after a run.
    ''' </summary>
    Public Shared Feedback As Integer

    ''' <summary>
    ''' These two always hold opposite values. OrdersPeriodic is 1 when the periodic radio button is
    ''' chosen, and it is the one sent to the model as OrdersSwitch.
    ''' </summary>
    Private OrdersMinimum As Integer
    Private OrdersPeriodic As Integer

    ''' <summary>
    ''' Declared with upper bound 61, so each array has 62 slots indexed by day. The animation reads
    ''' indices 0, 3, 6 and so on up to 60.
    ''' </summary>
    Private MaterialInventoryA(61) As Single
    Private MaterialInventoryB(61) As Single
    Private MaterialInventoryC(61) As Single
    Private MaterialInventoryD(61) As Single
    ''' <summary>
    ''' Holds the CASHFLOW series.
    ''' </summary>
    Private Profit(61) As Double
    Private ProductionVA(61) As Single
    Private ProductionVB(61) As Single
    Private ProductionVC(61) As Single

    ''' <summary>
    ''' Each holds the whole number of GroupingConstant units in the current day's inventory, and
    ''' ShowTheatre uses it to decide how many box pictures to fill.
    ''' </summary>
    Private QuantityA As Single
    Private QuantityB As Single
    Private QuantityC As Single
    Private QuantityD As Single
    Private QuantityVA As Single
    Private QuantityVB As Single
    Private QuantityVC As Single

    ''' <summary>
    ''' Set to 30 on load. It is the inventory amount that one box picture stands for.
    ''' </summary>
    Private GroupingConstant As Integer
    ''' <summary>
    ''' Counts ShowTheatre calls across all runs and is never reset. The car and forklift pictures
    ''' change when it hits multiples of 2 to 6.
    ''' </summary>
    Private K As Integer
    ''' <summary>
    ''' Becomes 1 after the first successful RunModel and stays 1. While it is 0, Simulate deletes
    ''' the three old run files first.
    ''' </summary>
    Private SimulationFinished As Integer
    ''' <summary>
    ''' When it is 1, the day label shows a localized optimizing message instead of the day number.
    ''' </summary>
    Private Optimize As Integer
    ''' <summary>
    ''' The day index being animated, always j * 3 for j from 0 to 20.
    ''' </summary>
    Private ActualTime As Integer

    ''' <summary>
    ''' Each click handler raises one of these around its run and clears it afterwards, so
    ''' OutputData knows which result set to fill.
    ''' </summary>
    Private SimulationPassing As Integer
    Private FeedbackSimulationPassing As Integer
    Private OptimizationPassing As Integer

    ''' <summary>
    ''' Called directly rather than by the Load event. It localizes the form, hides the result
    ''' labels, locks the follow-up controls and reads the starting control values.
    ''' </summary>
    Public Sub Logistics2_Load()
        PreVentFlicker()

        ' Values 1 to 4 select a culture. Any other value leaves the designer text in place.
        If Intro.Language = 1 Then ChangeLanguage("cs-CZ")
        If Intro.Language = 2 Then ChangeLanguage("pl-PL")
        If Intro.Language = 3 Then ChangeLanguage("sk-SK")
        If Intro.Language = 4 Then ChangeLanguage("en-US")

        ' These stay hidden until OutputData has finished a run and drawn its graphs.
        Lbl_Material.Visible = False
        Lbl_Profit.Visible = False

        Label3.Visible = False
        Label7.Visible = False
        Label8.Visible = False

        GroupingConstant = 30

        ' Btn_Optimize and Check_Feedback are switched on after a successful run by RunModel,
        ' OptimizeModel or EnableEverything. Btn_next is switched on only in Btn_Optimize_Click.
        Btn_Optimize.Enabled = False
        Btn_next.Enabled = False
        Check_Feedback.Enabled = False

        GetValues()
    End Sub

    ''' <summary>
    ''' Applies the form's localized resources for the given culture to each top-level control. A
    ''' GroupBox has each of its children applied by the child's own name, and the box itself is
    ''' applied under the key "Groupbox1", so every group box takes that key's text.
    ''' </summary>
    Private Sub ChangeLanguage(ByVal lang As String)
        For Each Child As Control In Me.Controls

            Dim childtype As Type = Child.GetType
            Dim name As String = childtype.Name

            Dim resources As New ComponentModel.ComponentResourceManager(GetType(Logistics2))
            ' is it a groupbox ? loop the child controls
            If name = "GroupBox" Then

                For Each groupchild As Control In Child.Controls
                    ' Only direct children of the group box are handled. Controls nested one level
                    ' deeper keep their current text.
                    resources.ApplyResources(groupchild, groupchild.Name, New System.Globalization.CultureInfo(lang))
                Next

                ' finally translate the Groupbox
                resources.ApplyResources(Child, "Groupbox1", New System.Globalization.CultureInfo(lang))
            Else
                ' this is all other controls
                resources.ApplyResources(Child, Child.Name, New System.Globalization.CultureInfo(lang))
            End If

        Next
    End Sub

    ''' <summary>
    ''' OutputData calls this before the animation loop so no run, slider change or exit can start
    ''' mid-animation. Btn_next is not touched.
    ''' </summary>
    Private Sub DisableEverything()
        Groupbox1.Enabled = False
        TB_Payables.Enabled = False
        TB_Receivables.Enabled = False
        BTN_Simulate.Enabled = False
        Btn_Optimize.Enabled = False
        Check_Feedback.Enabled = False
        Btn_Exit.Enabled = False
    End Sub

    ''' <summary>
    ''' OutputData calls this only after both custom graphs display. It also switches on the
    ''' optimize and feedback controls.
    ''' </summary>
    Private Sub EnableEverything()
        Groupbox1.Enabled = True
        TB_Payables.Enabled = True
        TB_Receivables.Enabled = True
        BTN_Simulate.Enabled = True
        Btn_Optimize.Enabled = True
        Check_Feedback.Enabled = True
        Btn_Exit.Enabled = True
    End Sub


    ''' <summary>
    ''' Called on load, on every button-driven base run, and on every trackbar or radio change, so
    ''' the fields and the two value labels follow the controls.
    ''' </summary>
    Private Sub GetValues()
        Payables = TB_Payables.Value
        Receivables = TB_Receivables.Value
        ' This overwrites Feedback from the checkbox, undoing the value
        ' Check_Feedback_CheckedChanged left behind.
        If Check_Feedback.Checked = True Then Feedback = 1 Else Feedback = 0
        If RB_minimum.Checked = True Then
            OrdersMinimum = 1
            OrdersPeriodic = 0
        Else
            OrdersMinimum = 0
            OrdersPeriodic = 1
        End If

        ' The labels show the trackbar values live while the user drags.
        Lbl_payables.Text = Payables.ToString
        Lbl_Receivables.Text = Receivables.ToString
    End Sub

    ''' <summary>
    ''' Loads the model, loads the custom graph file, names the run, sends the four parameters, then
    ''' calls RunModel and OutputData. Each failed step shows a message and stops the chain.
    ''' </summary>
    Private Sub Simulate()
        ModelPath = Intro.Model2path
        ' Must be set before OutputData, which reads results by this name.
        If Feedback = 0 Then RunName = "Base.vdf" Else RunName = "Feedback.vdf"
        LoadModel()
        Dim Res As Int16
        Dim Cmd, S As String

        Res = VensimDLLWrapper.vensim_be_quiet(2)
        ' The graph file defines the CUSTOM>Material and CUSTOM>Profit views that OutputData draws
        ' once the run finishes.
        S = "SPECIAL>READCUSTOM|Graphs2.vgf"
        Res = VensimDLLWrapper.vensim_command(S)

        If Res = 0 Then
            MsgBox("Failed to load custom graphs")
        Else
            'CASE 1: INITIAL RUN (NOT FEEDBACK)
            If SimulationFinished = 0 Then
                'DELETE POSSIBLE PREVIOUS "BASE.VDF"
                If File.Exists("Base.vdf") = True Then File.Delete("Base.vdf")
                ' These relative names resolve against the process's current directory.
                If File.Exists("Feedback.vdf") = True Then File.Delete("Feedback.vdf")
                If File.Exists("Optim.vdf") = True Then File.Delete("Optim.vdf")
            End If

            'CASE 2: ONE OF THE NEXT RUNS
            If Feedback = 1 Then
                ' The run name repeats the choice made for RunName above, so the data written and
                ' the data read match.
                S = "SIMULATE>RUNNAME|Feedback.vdf"
                Res = VensimDLLWrapper.vensim_command(S)
            Else
                S = "SIMULATE>RUNNAME|Base.vdf"
                Res = VensimDLLWrapper.vensim_command(S)
            End If
            If Res = 0 Then
                MsgBox("Failed to delete runname")
            Else
                ' The parameters are sent as text. For example, Payables = 30 gives
                ' "SIMULATE>SETVAL|PayablesDue = 30". All four must be set before RunModel for
                ' this run to use them.
                Cmd = "SIMULATE>SETVAL|OrdersSwitch = " + OrdersPeriodic.ToString
                Res = VensimDLLWrapper.vensim_command(Cmd)
                Cmd = "SIMULATE>SETVAL|ReceivablesDue = " + Receivables.ToString
                Res = VensimDLLWrapper.vensim_command(Cmd)
                Cmd = "SIMULATE>SETVAL|PayablesDue = " + Payables.ToString
                Res = VensimDLLWrapper.vensim_command(Cmd)
                Cmd = "SIMULATE>SETVAL|Feedback = " + Feedback.ToString
                Res = VensimDLLWrapper.vensim_command(Cmd)

                If Res = 0 Then
                    MsgBox("Failed to set parameters")
                Else
                    If Res = 0 Then
                        MsgBox("Failed to display graph")
                    Else
                        ' OutputData reads whatever run RunName names, after RunModel returns.
                        RunModel()
                        OutputData()
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Follows the same steps as Simulate, with three differences: the run name is always
    ''' Optim.vdf, no old run files are deleted, and OptimizeModel replaces RunModel.
    ''' </summary>
    Private Sub Optimization()
        ModelPath = Intro.Model2path
        RunName = "Optim.vdf"
        LoadModel()
        Dim Res As Int16

        Dim S, Cmd As String
        Res = VensimDLLWrapper.vensim_be_quiet(2)

        S = "SPECIAL>READCUSTOM|Graphs2.vgf"
        Res = VensimDLLWrapper.vensim_command(S)
        If Res = 0 Then
            MsgBox("Failed to load custom graphs")
        Else
            S = "SIMULATE>RUNNAME|Optim.vdf"
            Res = VensimDLLWrapper.vensim_command(S)
            If Res = 0 Then
                MsgBox("Failed to set runname")
            Else
                Cmd = "SIMULATE>SETVAL|OrdersSwitch = " + OrdersPeriodic.ToString
                Res = VensimDLLWrapper.vensim_command(Cmd)
                Cmd = "SIMULATE>SETVAL|ReceivablesDue = " + Receivables.ToString
                Res = VensimDLLWrapper.vensim_command(Cmd)
                Cmd = "SIMULATE>SETVAL|PayablesDue = " + Payables.ToString
                Res = VensimDLLWrapper.vensim_command(Cmd)
                ' Feedback may still be 1 from an earlier checkbox run, because unchecking the box
                ' does not clear it.
                Cmd = "SIMULATE>SETVAL|Feedback = " + Feedback.ToString
                Res = VensimDLLWrapper.vensim_command(Cmd)

                If Res = 0 Then
                    MsgBox("Failed to set parameters")
                Else
                    If Res = 0 Then
                        MsgBox("Failed to display graph")
                    Else
                        ' OptimizationPassing is already 1 here, so OutputData fills the
                        ' O-prefixed result set.
                        OptimizeModel()
                        OutputData()
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Issues the optimize menu command. On success it re-enables the optimize and feedback
    ''' controls but, unlike RunModel, leaves SimulationFinished unchanged.
    ''' </summary>
    Private Sub OptimizeModel()
        Dim Res As Int16
        Dim Cmd As String
        Cmd = "MENU>RUN_Optimize"
        Res = VensimDLLWrapper.vensim_command(Cmd)
        If Res = 0 Then
            MessageBox.Show("Error Simulating! Aborting.")
        Else
            Btn_Optimize.Enabled = True
            Check_Feedback.Enabled = True
        End If
    End Sub


    ''' <summary>
    ''' Attaches Vensim to a parent window and loads the model at Intro.Model2path. It then clears
    ''' any runs held in memory and walks the model's variable names.
    ''' </summary>
    Private Sub LoadModel()
        Dim IntOS As Int32 = 987316
        Dim IntWin As Int32 = 897545
        Dim RetVal As Long

        ' A zero return is treated as failure and the model is not loaded.
        RetVal = VensimDLLWrapper.vensim_set_parent_window(0, IntOS, IntWin)
        If RetVal = 0 Then
            MessageBox.Show("Error setting up parent window! Aborting.")
        Else
            Dim FilePath As String = Intro.Model2path

            Dim Command As String = "SPECIAL>LOADMODEL|" & FilePath
            Dim Res As Int16
            Dim Namebuflen As Long
            Res = VensimDLLWrapper.vensim_command(Command)
            ' CLEARRUNS is sent whether or not the load succeeded, and its result is not checked.
            VensimDLLWrapper.vensim_command("SPECIAL>CLEARRUNS|")
            If Res = 0 Then
                MessageBox.Show("Error loading model! Aborting.")
            Else
                Dim Pattern As String = "*"
                Dim FilterVal As Short
                FilterVal = VensimDLLWrapper.VensimVarNames.VARTYPE_ALL

                ' This first call, with a zero buffer, returns the length needed. The second call
                ' fills a space-padded string of that length plus 10.
                Namebuflen = VensimDLLWrapper.vensim_get_varnames(Pattern, FilterVal, 0, 0)

                Dim [NameSpace] As String
                [NameSpace] = New String(" ", Namebuflen + 10)

                Res = VensimDLLWrapper.vensim_get_varnames(Pattern, FilterVal, [NameSpace], Namebuflen)

                ' now get the names
                Dim Ptr As Long
                Dim Done As Boolean
                Dim Name As String
                Done = False
                Ptr = 0

                ' Each vensim_get_substring call copies the next name into Name and returns how
                ' far to advance Ptr. A zero return ends the loop. Each trimmed Name is replaced
                ' by the next one.
                Do Until Done
                    Name = New String(" ", 100)
                    Res = VensimDLLWrapper.vensim_get_substring([NameSpace], Ptr, Name, 100)
                    If Not Res = 0 Then
                        Name = Name.Trim()
                        Ptr = Ptr + Res
                    Else
                        Done = True
                    End If
                Loop
            End If
        End If
    End Sub

    ''' <summary>
    ''' Copies every needed series for the run named by RunName into the form's arrays. It keeps
    ''' single values in the result set chosen by the Passing flags, then plays the 21-frame
    ''' animation and finally draws the two custom graphs.
    ''' </summary>
    Sub OutputData()
        Dim Ret As Int16
        Dim i As Long
        ' ROWS is both the upper bound of Col1 and Col2 (62 slots) and the maximum count requested
        ' from vensim_get_data.
        Const ROWS As Integer = 61

        Dim Col1(ROWS) As Single ' results of simulation
        Dim Col2(ROWS) As Single ' times of simulation
        Dim VarName As String ' name of Vensim variable

        VarName = "MaterialInventory[A]"
        Ret = VensimDLLWrapper.vensim_get_data(RunName, VarName, "time", Col1, Col2, ROWS)
        ' Ret is used as the last index copied, so Ret + 1 values are taken: the 61 days 0 to 60,
        ' and one empty slot at index 61.
        For i = 0 To Ret
            MaterialInventoryA(i) = Col1(i).ToString
        Next i

        VarName = "MaterialInventory[B]"
        Ret = VensimDLLWrapper.vensim_get_data(RunName, VarName, "time", Col1, Col2, ROWS)
        For i = 0 To Ret
            MaterialInventoryB(i) = Col1(i).ToString
        Next i

        VarName = "MaterialInventory[C]"
        Ret = VensimDLLWrapper.vensim_get_data(RunName, VarName, "time", Col1, Col2, ROWS)
        For i = 0 To Ret
            MaterialInventoryC(i) = Col1(i).ToString
        Next i

        VarName = "MaterialInventory[D]"
        Ret = VensimDLLWrapper.vensim_get_data(RunName, VarName, "time", Col1, Col2, ROWS)
        For i = 0 To Ret
            MaterialInventoryD(i) = Col1(i).ToString
        Next i

        VarName = "CASHFLOW"
        Ret = VensimDLLWrapper.vensim_get_data(RunName, VarName, "time", Col1, Col2, ROWS)
        For i = 0 To Ret
            Profit(i) = Col1(i).ToString
        Next i

        ' Col1 is reused for every variable, so this read must stay directly after the CASHFLOW
        ' fetch. Index 60, the run's last day and the last of the ROWS = 61 values requested, is
        ' kept as the end-of-run total.
        If SimulationPassing = 1 Then CumulativeProfit = CSng(Col1(60).ToString)
        If FeedbackSimulationPassing = 1 Then FCumulativeProfit = CSng(Col1(60).ToString)
        If OptimizationPassing = 1 Then OCumulativeProfit = CSng(Col1(60).ToString)

        VarName = "Production[VA]"
        Ret = VensimDLLWrapper.vensim_get_data(RunName, VarName, "time", Col1, Col2, ROWS)
        For i = 0 To Ret
            ProductionVA(i) = Col1(i).ToString
        Next i

        VarName = "Production[VB]"
        Ret = VensimDLLWrapper.vensim_get_data(RunName, VarName, "time", Col1, Col2, ROWS)
        For i = 0 To Ret
            ProductionVB(i) = Col1(i).ToString
        Next i

        VarName = "Production[VC]"
        Ret = VensimDLLWrapper.vensim_get_data(RunName, VarName, "time", Col1, Col2, ROWS)
        For i = 0 To Ret
            ProductionVC(i) = Col1(i).ToString
        Next i

        ' Only index 0 of each minimal and maximal inventory series is kept, and the per-day
        ' values are discarded.
        VarName = "MinimalInventory[A]"
        Ret = VensimDLLWrapper.vensim_get_data(RunName, VarName, "time", Col1, Col2, ROWS)

        If SimulationPassing = 1 Then MinimalInventoryA = CSng(Col1(0).ToString)
        If FeedbackSimulationPassing = 1 Then FMinimalInventoryA = CSng(Col1(0).ToString)
        If OptimizationPassing = 1 Then OMinimalInventoryA = CSng(Col1(0).ToString)

        VarName = "MinimalInventory[B]"
        Ret = VensimDLLWrapper.vensim_get_data(RunName, VarName, "time", Col1, Col2, ROWS)

        If SimulationPassing = 1 Then MinimalInventoryB = CSng(Col1(0).ToString)
        If FeedbackSimulationPassing = 1 Then FMinimalInventoryB = CSng(Col1(0).ToString)
        If OptimizationPassing = 1 Then OMinimalInventoryB = CSng(Col1(0).ToString)

        VarName = "MinimalInventory[C]"
        Ret = VensimDLLWrapper.vensim_get_data(RunName, VarName, "time", Col1, Col2, ROWS)

        If SimulationPassing = 1 Then MinimalInventoryC = CSng(Col1(0).ToString)
        If FeedbackSimulationPassing = 1 Then FMinimalInventoryC = CSng(Col1(0).ToString)
        If OptimizationPassing = 1 Then OMinimalInventoryC = CSng(Col1(0).ToString)

        VarName = "MinimalInventory[D]"
        Ret = VensimDLLWrapper.vensim_get_data(RunName, VarName, "time", Col1, Col2, ROWS)

        If SimulationPassing = 1 Then MinimalInventoryD = CSng(Col1(0).ToString)
        If FeedbackSimulationPassing = 1 Then FMinimalInventoryD = CSng(Col1(0).ToString)
        If OptimizationPassing = 1 Then OMinimalInventoryD = CSng(Col1(0).ToString)

        VarName = "MaximalInventory[A]"
        Ret = VensimDLLWrapper.vensim_get_data(RunName, VarName, "time", Col1, Col2, ROWS)

        If SimulationPassing = 1 Then MaximalInventoryA = CSng(Col1(0).ToString)
        If FeedbackSimulationPassing = 1 Then FMaximalInventoryA = CSng(Col1(0).ToString)
        If OptimizationPassing = 1 Then OMaximalInventoryA = CSng(Col1(0).ToString)

        VarName = "MaximalInventory[B]"
        Ret = VensimDLLWrapper.vensim_get_data(RunName, VarName, "time", Col1, Col2, ROWS)

        If SimulationPassing = 1 Then MaximalInventoryB = CSng(Col1(0).ToString)
        If FeedbackSimulationPassing = 1 Then FMaximalInventoryB = CSng(Col1(0).ToString)
        If OptimizationPassing = 1 Then OMaximalInventoryB = CSng(Col1(0).ToString)

        VarName = "MaximalInventory[C]"
        Ret = VensimDLLWrapper.vensim_get_data(RunName, VarName, "time", Col1, Col2, ROWS)

        If SimulationPassing = 1 Then MaximalInventoryC = CSng(Col1(0).ToString)
        If FeedbackSimulationPassing = 1 Then FMaximalInventoryC = CSng(Col1(0).ToString)
        If OptimizationPassing = 1 Then OMaximalInventoryC = CSng(Col1(0).ToString)

        VarName = "MaximalInventory[D]"
        Ret = VensimDLLWrapper.vensim_get_data(RunName, VarName, "time", Col1, Col2, ROWS)

        If SimulationPassing = 1 Then MaximalInventoryD = CSng(Col1(0).ToString)
        If FeedbackSimulationPassing = 1 Then FMaximalInventoryD = CSng(Col1(0).ToString)
        If OptimizationPassing = 1 Then OMaximalInventoryD = CSng(Col1(0).ToString)

        VarName = "TEVA"
        Ret = VensimDLLWrapper.vensim_get_data(RunName, VarName, "time", Col1, Col2, ROWS)
        ' Like CASHFLOW, the totals come from row 60 and must be read before the next fetch
        ' overwrites Col1.
        If SimulationPassing = 1 Then TotalExpeditionVA = CSng(Col1(60).ToString)
        ' The F and O versions are written from the same Col1(60) under their own flags, so a run
        ' fills one set and leaves the other two as they were.
        If FeedbackSimulationPassing = 1 Then FTotalExpeditionVA = CSng(Col1(60).ToString)
        If OptimizationPassing = 1 Then OTotalExpeditionVA = CSng(Col1(60).ToString)

        VarName = "TEVB"
        Ret = VensimDLLWrapper.vensim_get_data(RunName, VarName, "time", Col1, Col2, ROWS)
        If SimulationPassing = 1 Then TotalExpeditionVB = CSng(Col1(60).ToString)
        If FeedbackSimulationPassing = 1 Then FTotalExpeditionVB = CSng(Col1(60).ToString)
        If OptimizationPassing = 1 Then OTotalExpeditionVB = CSng(Col1(60).ToString)

        VarName = "TEVC"
        Ret = VensimDLLWrapper.vensim_get_data(RunName, VarName, "time", Col1, Col2, ROWS)
        If SimulationPassing = 1 Then TotalExpeditionVC = CSng(Col1(60).ToString)
        If FeedbackSimulationPassing = 1 Then FTotalExpeditionVC = CSng(Col1(60).ToString)
        If OptimizationPassing = 1 Then OTotalExpeditionVC = CSng(Col1(60).ToString)

        VarName = "InventoryTurnover"
        Ret = VensimDLLWrapper.vensim_get_data(RunName, VarName, "time", Col1, Col2, ROWS)
        If SimulationPassing = 1 Then InventoryTurnover = CSng(Col1(60).ToString)
        If FeedbackSimulationPassing = 1 Then FInventoryTurnover = CSng(Col1(60).ToString)
        If OptimizationPassing = 1 Then OInventoryTurnover = CSng(Col1(60).ToString)

        VarName = "InventoryTurnoverRatio"
        Ret = VensimDLLWrapper.vensim_get_data(RunName, VarName, "time", Col1, Col2, ROWS)
        If SimulationPassing = 1 Then InventoryTurnoverRatio = CSng(Col1(60).ToString)
        If FeedbackSimulationPassing = 1 Then FInventoryTurnoverRatio = CSng(Col1(60).ToString)
        If OptimizationPassing = 1 Then OInventoryTurnoverRatio = CSng(Col1(60).ToString)

        ' Disabling the controls first keeps the user from starting another command while the
        ' frames are drawn.
        DisableEverything()
        Lbl_day.Visible = True
        Dim j As Integer
        ' With j from 0 to 20, ActualTime runs 0, 3, ..., 60, giving 21 frames. For example, j = 7
        ' reads day 21, and an inventory of 75 there gives QuantityA = Int(75 / 30) = 2.
        For j = 0 To 20
            ' During optimization the day number is replaced by a localized message and Label6 is
            ' hidden.
            If Optimize = 1 Then
                If Intro.Language = 1 Then Lbl_day.Text = "Optimalizuji"
                If Intro.Language = 2 Then Lbl_day.Text = "Optymalizuję"
                If Intro.Language = 3 Then Lbl_day.Text = "Optimalizujem"
                If Intro.Language = 4 Then Lbl_day.Text = "Optimizing"
                Label6.Visible = False
            Else
                ' The integer product is converted to text implicitly when assigned.
                Lbl_day.Text = j * 3
                Label6.Visible = True
            End If
            ActualTime = j * 3
            QuantityA = Int(MaterialInventoryA(ActualTime) / GroupingConstant)
            QuantityB = Int(MaterialInventoryB(ActualTime) / GroupingConstant)
            QuantityC = Int(MaterialInventoryC(ActualTime) / GroupingConstant)
            QuantityD = Int(MaterialInventoryD(ActualTime) / GroupingConstant)
            Lbl_MaterialA.Text = CStr(MaterialInventoryA(ActualTime))
            Lbl_MaterialB.Text = CStr(MaterialInventoryB(ActualTime))
            Lbl_MaterialC.Text = CStr(MaterialInventoryC(ActualTime))
            Lbl_MaterialD.Text = CStr(MaterialInventoryD(ActualTime))
            Lbl_ProductVA.Text = CStr(ProductionVA(ActualTime))
            Lbl_ProductVB.Text = CStr(ProductionVB(ActualTime))
            Lbl_ProductVC.Text = CStr(ProductionVC(ActualTime))
            ShowTheatre()
        Next

        ' After the last frame, the forklifts and cars are reset to blank pictures.
        Pix_Fork1.BackgroundImage = My.Resources.ForkBlank
        Pix_Fork2.BackgroundImage = My.Resources.ForkBlank
        Pix_Car1.BackgroundImage = My.Resources.CarBlank
        Pix_Car2.BackgroundImage = My.Resources.CarBlank

        Lbl_Material.Visible = True
        Lbl_Profit.Visible = True
        Label3.Visible = True
        ' With Feedback at 1 both comparison captions appear. Otherwise Label7 reads "Optim" and
        ' Label8 is hidden.
        If Feedback = 1 Then
            Label7.Visible = True
            Label7.Text = "Feedback"
            Label8.Visible = True
            Label8.Text = "Optim"
        Else
            Label7.Visible = True
            Label7.Text = "Optim"
            Label8.Visible = False
        End If
        Lbl_day.Visible = False
        ' Each custom graph is drawn into a picture box through its window handle. The profit
        ' graph is tried only if the material graph succeeded, and the controls are re-enabled
        ' only if both succeed.
        Ret = VensimDLLWrapper.vensim_tool_command("CUSTOM>Material", Pix_Stock.Handle, 0)
        If Ret = 0 Then
            MsgBox("Failed to display graph")
        Else
            Ret = VensimDLLWrapper.vensim_tool_command("CUSTOM>Profit", Pix_Profit.Handle, 0)
            If Ret = 0 Then
                MsgBox("Failed to display graph")
            Else
                EnableEverything()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Draws one animation frame for ActualTime. Cars and forklifts change with K, while box and
    ''' product pictures follow the inventory and production arrays. For example, at K = 12 the mod
    ''' 2 and mod 3 checks set both cars to CarHere, then mod 4 switches Car2 to CarThere. On the
    ''' forklifts, mod 3 sets Fork1 to ForkProd, mod 4 sets Fork2 to ForkProd, and mod 6 switches
    ''' Fork1 to ForkWare. Later checks overwrite earlier ones.
    ''' </summary>
    Private Sub ShowTheatre()
        K = K + 1

        If K Mod 2 = 0 Then
            Pix_Car1.BackgroundImage = My.Resources.CarHere
        End If
        If K Mod 3 = 0 Then
            Pix_Car2.BackgroundImage = My.Resources.CarHere
        End If
        If K Mod 4 = 0 Then
            Pix_Car2.BackgroundImage = My.Resources.CarThere
        End If
        If K Mod 5 = 0 Then
            Pix_Car1.BackgroundImage = My.Resources.CarThere
        End If

        ' The first box is filled whenever inventory is above zero, even below 30. Box n (for n of
        ' 2 or more) needs Quantity of at least n. For example, inventory 95 gives Quantity 3,
        ' which fills boxes 1 to 3. Inventory 45 gives Quantity 1 and fills only box 1. All ten
        ' fill at 300 or more.
        If MaterialInventoryA(ActualTime) > 0 Then Pix_A1.BackgroundImage = My.Resources.BoxA Else Pix_A1.BackgroundImage = My.Resources.BoxBlank
        If QuantityA > 1 Then Pix_A2.BackgroundImage = My.Resources.BoxA Else Pix_A2.BackgroundImage = My.Resources.BoxBlank
        If QuantityA > 2 Then Pix_A3.BackgroundImage = My.Resources.BoxA Else Pix_A3.BackgroundImage = My.Resources.BoxBlank
        If QuantityA > 3 Then Pix_A4.BackgroundImage = My.Resources.BoxA Else Pix_A4.BackgroundImage = My.Resources.BoxBlank
        If QuantityA > 4 Then Pix_A5.BackgroundImage = My.Resources.BoxA Else Pix_A5.BackgroundImage = My.Resources.BoxBlank
        If QuantityA > 5 Then Pix_A6.BackgroundImage = My.Resources.BoxA Else Pix_A6.BackgroundImage = My.Resources.BoxBlank
        If QuantityA > 6 Then Pix_A7.BackgroundImage = My.Resources.BoxA Else Pix_A7.BackgroundImage = My.Resources.BoxBlank
        If QuantityA > 7 Then Pix_A8.BackgroundImage = My.Resources.BoxA Else Pix_A8.BackgroundImage = My.Resources.BoxBlank
        If QuantityA > 8 Then Pix_A9.BackgroundImage = My.Resources.BoxA Else Pix_A9.BackgroundImage = My.Resources.BoxBlank
        If QuantityA > 9 Then Pix_A10.BackgroundImage = My.Resources.BoxA Else Pix_A10.BackgroundImage = My.Resources.BoxBlank

        If MaterialInventoryB(ActualTime) > 0 Then Pix_B1.BackgroundImage = My.Resources.BoxB Else Pix_B1.BackgroundImage = My.Resources.BoxBlank
        If QuantityB > 1 Then Pix_B2.BackgroundImage = My.Resources.BoxB Else Pix_B2.BackgroundImage = My.Resources.BoxBlank
        If QuantityB > 2 Then Pix_B3.BackgroundImage = My.Resources.BoxB Else Pix_B3.BackgroundImage = My.Resources.BoxBlank
        If QuantityB > 3 Then Pix_B4.BackgroundImage = My.Resources.BoxB Else Pix_B4.BackgroundImage = My.Resources.BoxBlank
        If QuantityB > 4 Then Pix_B5.BackgroundImage = My.Resources.BoxB Else Pix_B5.BackgroundImage = My.Resources.BoxBlank
        If QuantityB > 5 Then Pix_B6.BackgroundImage = My.Resources.BoxB Else Pix_B6.BackgroundImage = My.Resources.BoxBlank
        If QuantityB > 6 Then Pix_B7.BackgroundImage = My.Resources.BoxB Else Pix_B7.BackgroundImage = My.Resources.BoxBlank
        If QuantityB > 7 Then Pix_B8.BackgroundImage = My.Resources.BoxB Else Pix_B8.BackgroundImage = My.Resources.BoxBlank
        If QuantityB > 8 Then Pix_B9.BackgroundImage = My.Resources.BoxB Else Pix_B9.BackgroundImage = My.Resources.BoxBlank
        If QuantityB > 9 Then Pix_B10.BackgroundImage = My.Resources.BoxB Else Pix_B10.BackgroundImage = My.Resources.BoxBlank


        If MaterialInventoryC(ActualTime) > 0 Then Pix_C1.BackgroundImage = My.Resources.BoxC Else Pix_C1.BackgroundImage = My.Resources.BoxBlank
        If QuantityC > 1 Then Pix_C2.BackgroundImage = My.Resources.BoxC Else Pix_C2.BackgroundImage = My.Resources.BoxBlank
        If QuantityC > 2 Then Pix_C3.BackgroundImage = My.Resources.BoxC Else Pix_C3.BackgroundImage = My.Resources.BoxBlank
        If QuantityC > 3 Then Pix_C4.BackgroundImage = My.Resources.BoxC Else Pix_C4.BackgroundImage = My.Resources.BoxBlank
        If QuantityC > 4 Then Pix_C5.BackgroundImage = My.Resources.BoxC Else Pix_C5.BackgroundImage = My.Resources.BoxBlank
        If QuantityC > 5 Then Pix_C6.BackgroundImage = My.Resources.BoxC Else Pix_C6.BackgroundImage = My.Resources.BoxBlank
        If QuantityC > 6 Then Pix_C7.BackgroundImage = My.Resources.BoxC Else Pix_C7.BackgroundImage = My.Resources.BoxBlank
        If QuantityC > 7 Then Pix_C8.BackgroundImage = My.Resources.BoxC Else Pix_C8.BackgroundImage = My.Resources.BoxBlank
        If QuantityC > 8 Then Pix_C9.BackgroundImage = My.Resources.BoxC Else Pix_C9.BackgroundImage = My.Resources.BoxBlank
        If QuantityC > 9 Then Pix_C10.BackgroundImage = My.Resources.BoxC Else Pix_C10.BackgroundImage = My.Resources.BoxBlank
        ' This repaint shows rows A to C before row D changes. A second Refresh at the end
        ' completes the frame.
        Refresh()

        If MaterialInventoryD(ActualTime) > 0 Then Pix_D1.BackgroundImage = My.Resources.BoxD Else Pix_D1.BackgroundImage = My.Resources.BoxBlank
        If QuantityD > 1 Then Pix_D2.BackgroundImage = My.Resources.BoxD Else Pix_D2.BackgroundImage = My.Resources.BoxBlank
        If QuantityD > 2 Then Pix_D3.BackgroundImage = My.Resources.BoxD Else Pix_D3.BackgroundImage = My.Resources.BoxBlank
        If QuantityD > 3 Then Pix_D4.BackgroundImage = My.Resources.BoxD Else Pix_D4.BackgroundImage = My.Resources.BoxBlank
        If QuantityD > 4 Then Pix_D5.BackgroundImage = My.Resources.BoxD Else Pix_D5.BackgroundImage = My.Resources.BoxBlank
        If QuantityD > 5 Then Pix_D6.BackgroundImage = My.Resources.BoxD Else Pix_D6.BackgroundImage = My.Resources.BoxBlank
        If QuantityD > 6 Then Pix_D7.BackgroundImage = My.Resources.BoxD Else Pix_D7.BackgroundImage = My.Resources.BoxBlank
        If QuantityD > 7 Then Pix_D8.BackgroundImage = My.Resources.BoxD Else Pix_D8.BackgroundImage = My.Resources.BoxBlank
        If QuantityD > 8 Then Pix_D9.BackgroundImage = My.Resources.BoxD Else Pix_D9.BackgroundImage = My.Resources.BoxBlank
        If QuantityD > 9 Then Pix_D10.BackgroundImage = My.Resources.BoxD Else Pix_D10.BackgroundImage = My.Resources.BoxBlank

        ' Later checks win here too. At K = 12 Fork1 ends on ForkWare, and at K = 20 Fork2 ends on
        ' ForkWare.
        If K Mod 3 = 0 Then Pix_Fork1.BackgroundImage = My.Resources.ForkProd
        If K Mod 4 = 0 Then Pix_Fork2.BackgroundImage = My.Resources.ForkProd
        If K Mod 5 = 0 Then Pix_Fork2.BackgroundImage = My.Resources.ForkWare
        If K Mod 6 = 0 Then Pix_Fork1.BackgroundImage = My.Resources.ForkWare

        ' Each product picture is filled only if that product's production is positive on the
        ' animated day.
        If ProductionVA(ActualTime) > 0 Then Pix_P1.BackgroundImage = My.Resources.ProductA Else Pix_P1.BackgroundImage = My.Resources.ProductBlank
        If ProductionVB(ActualTime) > 0 Then Pix_P2.BackgroundImage = My.Resources.ProductB Else Pix_P2.BackgroundImage = My.Resources.ProductBlank
        If ProductionVC(ActualTime) > 0 Then Pix_P3.BackgroundImage = My.Resources.ProductC Else Pix_P3.BackgroundImage = My.Resources.ProductBlank
        Refresh()
    End Sub

    ''' <summary>
    ''' Issues the plain run command. On success it sets SimulationFinished, so later Simulate calls
    ''' keep the existing run files, and it unlocks the optimize and feedback controls.
    ''' </summary>
    Private Sub RunModel()
        Dim Res As Int16
        Dim Cmd As String
        Cmd = "MENU>RUN"
        Res = VensimDLLWrapper.vensim_command(Cmd)
        If Res = 0 Then
            MessageBox.Show("Error Simulating! Aborting.")
        Else
            SimulationFinished = 1
            Btn_Optimize.Enabled = True
            Check_Feedback.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Double buffering with all painting done in WM_PAINT reduces flicker while ShowTheatre swaps
    ''' dozens of background images per frame.
    ''' </summary>
    Private Sub PreVentFlicker()
        With Me
            .SetStyle(ControlStyles.OptimizedDoubleBuffer, True)
            .SetStyle(ControlStyles.UserPaint, True)
            .SetStyle(ControlStyles.AllPaintingInWmPaint, True)
            .UpdateStyles()
        End With
    End Sub

    ''' <summary>
    ''' Answering Yes runs End, which terminates the whole application at once rather than just
    ''' closing this form.
    ''' </summary>
    Public Sub Form_Closing(sender As Object, e As CancelEventArgs) Handles MyBase.Closing
        Beep()
        Dim Reply As MsgBoxResult = MsgBox("Do you really want to close the simulator?", _
                     MsgBoxStyle.YesNo)
        If Reply = MsgBoxResult.No Then
            e.Cancel = True ' Cancel the event and stay in the application.
        Else
            End ' Terminate the application.
        End If
    End Sub

    Private Sub BTN_Simulate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Simulate.Click
        ' Feedback is read from the box again, so an unchecked box gives the base run.
        GetValues()
        ' Optimize is set to 0 so the animation shows day numbers, and SimulationPassing routes
        ' the results to the unprefixed set.
        Optimize = 0
        Label3.Visible = False
        Label7.Visible = False
        Label8.Visible = False

        SimulationPassing = 1
        Label6.Visible = True
        Simulate()
        SimulationPassing = 0

    End Sub

    ''' <summary>
    ''' Raised on both checking and unchecking, including when Btn_Optimize_Click clears the box in
    ''' code. Only checking starts a run.
    ''' </summary>
    Private Sub Check_Feedback_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check_Feedback.CheckedChanged
        Label3.Visible = False
        Label7.Visible = False
        Label8.Visible = False

        Optimize = 0
        FeedbackSimulationPassing = 1

        Label6.Visible = True

        If Check_Feedback.Checked = True Then
            ' Pix_Feedback is shown only while the box is unchecked.
            Pix_Feedback.Visible = False
            ' Feedback is set here but not cleared when the box is unchecked, so the comparison
            ' table keeps the feedback run after Optimize unchecks the box. It returns to 0 when
            ' GetValues runs from Simulate or a slider or radio change.
            Feedback = 1
            Simulate()
        Else
            Pix_Feedback.Visible = True
        End If
        FeedbackSimulationPassing = 0
    End Sub

    ''' <summary>
    ''' Dragging either trackbar only updates the fields and labels. Nothing is simulated until a
    ''' button or the checkbox is used.
    ''' </summary>
    Private Sub TB_Payables_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB_Payables.Scroll
        GetValues()
    End Sub

    Private Sub TB_Receivables_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB_Receivables.Scroll
        GetValues()
    End Sub

    ''' <summary>
    ''' The optimize button is visible only under minimum ordering.
    ''' </summary>
    Private Sub RB_minimum_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_minimum.CheckedChanged
        Btn_Optimize.Visible = True
        GetValues()
    End Sub

    ''' <summary>
    ''' Switching radio buttons raises both handlers, one for the button that was cleared and one
    ''' for the button that was set.
    ''' </summary>
    Private Sub RB_periodic_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_periodic.CheckedChanged
        Btn_Optimize.Visible = False
        GetValues()
    End Sub

    Private Sub Btn_Optimize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Optimize.Click
        Label3.Visible = False
        Label7.Visible = False
        Label8.Visible = False

        ' Setting Checked here raises Check_Feedback_CheckedChanged. Its unchecked branch starts
        ' no run but sets Optimize to 0, so Optimize is set after it.
        If Check_Feedback.Checked = True Then Check_Feedback.Checked = False
        Optimize = 1
        ' OptimizationPassing is raised only for the length of the optimization call.
        OptimizationPassing = 1
        Label6.Visible = False
        Optimization()
        OptimizationPassing = 0
        ' Btn_next is enabled once Optimization returns, whatever its outcome.
        Btn_next.Enabled = True
    End Sub

    ''' <summary>
    ''' Hides this form, runs Logistics3's public setup routine on its default instance, then shows
    ''' it.
    ''' </summary>
    Private Sub Btn_next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_next.Click
        Me.Hide()
        Logistics3.Logistics3_Load1()
        Logistics3.Show()
    End Sub

    ''' <summary>
    ''' Goes back to model selection the same way: its setup routine runs before Show.
    ''' </summary>
    Private Sub Btn_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Exit.Click
        Me.Hide()
        ModelSelection.ModelSelection_Load1()
        ModelSelection.Show()
    End Sub

    ''' <summary>
    ''' The Load event does nothing. Setup lives in the public parameterless Logistics2_Load.
    ''' </summary>
    Private Sub Logistics2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Process.Start passes the web address to the system's default handler.
    ''' </summary>
    Private Sub Hyperlink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Hyperlink.Click
        System.Diagnostics.Process.Start("http://www.zenmetia.net")
    End Sub

End Class
