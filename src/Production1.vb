' Runs a staffing scenario through the Vensim DLL and replays the results on this form. The slider
' and checkbox handlers refresh the staffing fields and call Simulate. Simulate loads the model,
' sends each head count and the feedback flag as SETVAL commands, runs the model and hands off to
' OutputData. OutputData copies every output series into the 61-slot form arrays, then steps
' ActualTime through ten points, refreshing the labels and calling ShowTheatre for the pictures at
' each one. Click handlers draw custom graphs into the two graph panels, or record a task number
' in the shared Task_Nr before opening ProductionCLD.
Imports System.IO

Public Class Production1

    ''' <summary>
    ''' Public Shared, so it can be read without a reference to this form. The value labels set it
    ''' before opening ProductionCLD: 1 from the real revenue label, 2 from profit, 3 from expenses
    ''' and 4 from orders.
    ''' </summary>
    Public Shared Task_Nr As Integer

    ''' <summary>
    ''' Head count copied from its trackbar by GetValues and sent to the model as an
    ''' EmployeesRequired value. The other _people fields below follow the same path, each with its
    ''' own subscript.
    ''' </summary>
    Dim IT_People As Integer

    Dim Workers_people As Integer

    Dim Setters_people As Integer

    ''' <summary>
    ''' 1 when Chk_Feedback is checked and 0 otherwise, sent to the model as FeedbackInfluence.
    ''' </summary>
    Dim Feedback As Integer

    Dim Clerks_people As Integer

    Dim Warehousers_people As Integer

    ''' <summary>
    ''' Index into the series arrays for the frame being shown. OutputData sets it and ShowTheatre
    ''' reads it, so ShowTheatre must only be called after OutputData has set both the arrays and
    ''' this index.
    ''' </summary>
    Private ActualTime As Integer

    ' VENSIM 

    Dim ModelPath As String
    ''' <summary>
    ''' Run file read back by vensim_get_data. Simulate sets it to Base1.vdf, the same name it
    ''' passes to the RUNNAME command, so the reads find the run just made.
    ''' </summary>
    Dim Runname As String
    ''' <summary>
    ''' Stays 0 until RunModel first succeeds, then stays 1. While it is 0, Simulate deletes any
    ''' Base1.vdf left in the working directory before naming the run.
    ''' </summary>
    Dim SimulationFinished As Integer
    ''' <summary>
    ''' Upper bound 60 gives 61 slots, indexes 0 to 60, one per time point returned by the model.
    ''' The two demand arrays are Integer, so their values are converted to whole numbers when
    ''' OutputData stores them.
    ''' </summary>
    Dim SUMRealDemand(60) As Integer
    Dim SUMPossibleDemand(60) As Integer
    ''' <summary>
    ''' Single series filled by OutputData. CUMPossibleRevenue is stored in PossibleRevenue and
    ''' CUMRevenue in Revenue; the other names match their model variables.
    ''' </summary>
    Dim PctOrdersChange(60) As Single
    Dim PossibleRevenue(60) As Single
    Dim Revenue(60) As Single
    Dim NetPossibleProfit(60) As Single
    Dim NetProfit(60) As Single
    Dim PctDifferenceProfit(60) As Single
    Dim PossibleExpenses(60) As Single
    Dim Expenses(60) As Single
    Dim PctDifferenceExpenses(60) As Single
    Dim CUMPossibleExpenses(60) As Single
    Dim CUMExpenses(60) As Single
    Dim SUMMaterial(60) As Single
    Dim SUMProducts(60) As Single
    Dim SUMMoulding(60) As Single
    ''' <summary>
    ''' Cumulative production series: ProductsA takes CUMProduction[VA], ProductsB takes [VB] and
    ''' ProductsC takes [VC].
    ''' </summary>
    Dim ProductsC(60) As Single
    Dim ProductsB(60) As Single
    Dim ProductsA(60) As Single
    Dim SumPackaging(60) As Single
    Dim PctDifferenceRevenue(60) As Single
    Dim SelectedPeople As Integer

    ''' <summary>
    ''' Public setup routine. It applies the culture chosen in Intro.Language, reads the sliders,
    ''' runs one simulation and hides the two graph captions. Language values outside 1 to 4 leave
    ''' the designer resources as they are.
    ''' </summary>
    Public Sub Production1_Load1()
        PreVentFlicker()
        If Intro.Language = 1 Then ChangeLanguage1("cs-CZ")
        If Intro.Language = 2 Then ChangeLanguage1("pl-PL")
        If Intro.Language = 3 Then ChangeLanguage1("sk-SK")
        If Intro.Language = 4 Then ChangeLanguage1("en-US")
        ' Must come before Simulate, because Simulate sends the field values, not the slider
        ' positions.
        GetValues()
        Simulate()

        lbl_numbers.Visible = False
        lbl_people.Visible = False

    End Sub

    Private Sub PreVentFlicker()
        With Me ' This sub doesn't prevent label flicker, but at least by turning double buffering on, the form redraw is much smoother.
            ' UserPaint and AllPaintingInWmPaint go with OptimizedDoubleBuffer so that all
            ' painting is buffered. UpdateStyles applies the new style bits to the window that
            ' already exists.
            .SetStyle(ControlStyles.OptimizedDoubleBuffer, True)
            .SetStyle(ControlStyles.UserPaint, True)
            .SetStyle(ControlStyles.AllPaintingInWmPaint, True)
            .UpdateStyles()
        End With
    End Sub

    Private Sub ChangeLanguage1(ByVal lang1 As String)
        ' This sub applies changes in the selected language to the form's controls
        Dim ctl As Control
        ' Only the form's direct children are visited. Controls nested inside a container keep
        ' their current resources.
        For Each ctl In Me.Controls
            Dim resources As New System.ComponentModel.ComponentResourceManager(GetType(Production1))
            ' Reloads each property stored for the control's name from the resources of the given
            ' culture, for example "cs-CZ".
            resources.ApplyResources(ctl, ctl.Name, New System.Globalization.CultureInfo(lang1))
        Next
    End Sub

    Private Sub GetValues()
        IT_People = TB_IT.Value
        Clerks_people = TB_clerks.Value
        Workers_people = TB_workers.Value
        Warehousers_people = TB_warehousers.Value
        Setters_people = TB_setters.Value
        ' Same mapping as Chk_Feedback_CheckedChanged: checked gives 1, unchecked gives 0.
        If Chk_Feedback.Checked = True Then
            Feedback = 1
        Else
            Feedback = 0
        End If
        ' Echoes the new counts at once, before the simulation finishes.
        Lbl_IT.Text = IT_People.ToString
        lbl_clerks.Text = Clerks_people.ToString
        lbl_workers.Text = Workers_people.ToString
        lbl_warehousers.Text = Warehousers_people.ToString
        lbl_setters.Text = Setters_people.ToString

    End Sub

    ''' <summary>
    ''' Chooses pictures for the time point in ActualTime. Bag pictures stack by threshold: a
    ''' SUMMaterial value of 3500 passes 0, 500 and 3000, so Pix_Bag1 to Pix_Bag3 show and Pix_Bag4
    ''' and Pix_Bag5 are hidden and blanked.
    ''' </summary>
    Private Sub ShowTheatre()
        'KDYZ je prace na skladu neprazdna, zobraz pytel

        If SUMMaterial(ActualTime) > 0 Then
            Pix_Bag1.Visible = True
            Pix_Bag1.BackgroundImage = My.Resources.Pytel
        Else
            Pix_Bag1.Visible = False
        End If
        If SUMMaterial(ActualTime) > 500 Then
            Pix_Bag2.Visible = True
            Pix_Bag2.BackgroundImage = My.Resources.Pytel
        Else
            Pix_Bag2.Visible = False
            Pix_Bag2.BackgroundImage = My.Resources.BoxBlank
        End If
        If SUMMaterial(ActualTime) > 3000 Then
            Pix_Bag3.Visible = True
            Pix_Bag3.BackgroundImage = My.Resources.Pytel
        Else
            Pix_Bag3.Visible = False
            Pix_Bag3.BackgroundImage = My.Resources.BoxBlank
        End If
        If SUMMaterial(ActualTime) > 4000 Then
            Pix_Bag4.Visible = True
            Pix_Bag4.BackgroundImage = My.Resources.Pytel
        Else
            Pix_Bag4.Visible = False
            Pix_Bag4.BackgroundImage = My.Resources.BoxBlank
        End If
        If SUMMaterial(ActualTime) > 5000 Then
            Pix_Bag5.Visible = True
            Pix_Bag5.BackgroundImage = My.Resources.Pytel
        Else
            Pix_Bag5.Visible = False
            Pix_Bag5.BackgroundImage = My.Resources.BoxBlank
        End If

        'KDYŽ je kapacita aktivní pracovníci jsou v pravem, pokud ne je tam auto

        If ActualTime < 30 Then
            ' The frames use times 5, 11, 17, 23, 29, 35, 41, 47, 53 and 59. Times 35 to 47 match
            ' neither test, so Pix_Man2 keeps Worker2 from time 29 until Setter2 at 53.
            Pix_Man2.BackgroundImage = My.Resources.Worker2
        End If
        If ActualTime > 50 Then
            Pix_Man2.BackgroundImage = My.Resources.Setter2
        End If

        ' Tested after the time checks, so a zero setter count always shows CarBlank whatever the
        ' time.
        If Setters_people = 0 Then
            Pix_Man2.BackgroundImage = My.Resources.CarBlank
        End If

        ' Setter for times 5 to 17. Times 23 to 47 keep it, and Worker takes over at 53. A zero
        ' worker count below overrides both.
        If ActualTime < 20 Then
            Pix_Man1.BackgroundImage = My.Resources.Setter
        End If
        If ActualTime > 50 Then
            Pix_Man1.BackgroundImage = My.Resources.Worker
        End If

        If Workers_people = 0 Then
            Pix_Man1.BackgroundImage = My.Resources.CarBlank
        End If

        ' Each box shows once its cumulative series is positive: Pix_Box1 follows ProductsB,
        ' Pix_Box2 follows ProductsC and Pix_Box3 follows ProductsA.
        If ProductsB(ActualTime) > 0 Then
            Pix_Box1.BackgroundImage = My.Resources.BoxA
        Else
            Pix_Box1.BackgroundImage = My.Resources.BoxBlank
        End If
        If ProductsC(ActualTime) > 0 Then
            Pix_Box2.BackgroundImage = My.Resources.BoxB
        Else
            Pix_Box2.BackgroundImage = My.Resources.BoxBlank
        End If

        If ProductsA(ActualTime) > 0 Then
            Pix_Box3.BackgroundImage = My.Resources.BoxC
        Else
            Pix_Box3.BackgroundImage = My.Resources.BoxBlank
        End If

    End Sub
    ''' <summary>
    ''' Called before the replay loop. Application.DoEvents in that loop dispatches input, so
    ''' disabled sliders and checkbox cannot start another Simulate halfway through. It also hides
    ''' the graph captions, and only a graph click shows them again.
    ''' </summary>
    Private Sub DisableEverything()
        TB_clerks.Enabled = False
        TB_IT.Enabled = False
        TB_setters.Enabled = False
        TB_warehousers.Enabled = False
        TB_workers.Enabled = False
        Chk_Feedback.Enabled = False
        lbl_numbers.Visible = False
        lbl_people.Visible = False
        Label1.Visible = False
        Label2.Visible = False
    End Sub
    ''' <summary>
    ''' Re-enables the inputs after the replay but leaves the captions hidden.
    ''' </summary>
    Private Sub EnableEverything()
        TB_clerks.Enabled = True
        TB_IT.Enabled = True
        TB_setters.Enabled = True
        TB_warehousers.Enabled = True
        TB_workers.Enabled = True
        Chk_Feedback.Enabled = True
    End Sub

    ''' <summary>
    ''' Sends commands in a fixed order: load the model, load custom graphs, name the run, set
    ''' parameters, run, read the results. Every failure branch shows a message and exits before
    ''' RunModel, so the arrays and labels keep the previous run's values.
    ''' </summary>
    Private Sub Simulate()

        Dim Err As Short
        Dim Cmd As String

        ModelPath = Intro.Model3path
        Runname = "Base1.vdf"


        Loadmodel()

        Err = VensimDLLWrapper.vensim_be_quiet(2)

        ' Loads the custom graph definitions from Graphs3.vgf in the working directory. The
        ' CUSTOM> commands in the click handlers use these graphs by name.
        Cmd = "SPECIAL>READCUSTOM|Graphs3.vgf"
        Err = VensimDLLWrapper.vensim_command(Cmd)
        ' vensim_command returns 0 on failure, and every check in this method treats 0 that way.
        If Err = 0 Then
            MsgBox("Failed to load custom graphs")
            Exit Sub
        End If

        If SimulationFinished = 0 Then 'Run hasn't been done yet
            ' A relative path, so the file is looked up in the current working directory.
            If File.Exists("Base1.vdf") Then
                File.Delete("Base1.vdf")
            End If
        End If

        ' Must come before MENU>RUN so the results are written to Base1.vdf, the file OutputData
        ' reads through Runname.
        Cmd = "SIMULATE>RUNNAME|Base1.vdf"
        Err = VensimDLLWrapper.vensim_command(Cmd)
        If Err = 0 Then
            MsgBox("Failed to delete runname")
            Exit Sub
        End If

        ' For example, 12 workers gives "SIMULATE>SETVAL|EmployeesRequired[Workers] = 12". The
        ' value applies to the next run started by RunModel.
        Cmd = "SIMULATE>SETVAL|EmployeesRequired[Workers] = " & Workers_people.ToString
        Err = VensimDLLWrapper.vensim_command(Cmd)

        Cmd = "SIMULATE>SETVAL|EmployeesRequired[Warehousers] = " & Warehousers_people.ToString
        Err = VensimDLLWrapper.vensim_command(Cmd)

        Cmd = "SIMULATE>SETVAL|EmployeesRequired[Clerks] = " & Clerks_people.ToString
        Err = VensimDLLWrapper.vensim_command(Cmd)

        Cmd = "SIMULATE>SETVAL|EmployeesRequired[IT] = " & IT_People.ToString
        Err = VensimDLLWrapper.vensim_command(Cmd)

        Cmd = "SIMULATE>SETVAL|EmployeesRequired[Setters] = " & Setters_people.ToString
        Err = VensimDLLWrapper.vensim_command(Cmd)

        Cmd = "SIMULATE>SETVAL|FeedbackInfluence = " & Feedback.ToString
        Err = VensimDLLWrapper.vensim_command(Cmd)

        ' Err holds only the result of the last SETVAL, the FeedbackInfluence one.
        If Err = 0 Then
            MsgBox("Failed to set parameters")
            Exit Sub
        End If

        If Err = 0 Then
            MsgBox("Failed to set parameters")
            Exit Sub
        End If

        If Err = 0 Then
            MsgBox("Failed to display graph")
            Exit Sub
        End If

        RunModel()
        OutputData()

    End Sub
    ''' <summary>
    ''' Sets the parent window for Vensim dialogs, loads the model file at Intro.Model3path, clears
    ''' stored runs and walks the list of variable names. The local ModelPath hides the field of the
    ''' same name.
    ''' </summary>
    Private Sub Loadmodel()
        Dim ModelPath As String
        Dim count As Long
        Dim err As Long
        Dim strVars As String
        Dim i As Long
        Dim done As Boolean
        Dim strB As String
        Dim hwnd As Integer
        Dim HDLGLIST_CLIENT As Integer
        Dim varnamelist As String
        Dim Cmd As String
        Dim retval As Short
        Dim lngRet As Long

        ' Make Vensim list any dialogs so we can parent them to this window
        hwnd = 987316
        HDLGLIST_CLIENT = 897545
        lngRet = VensimDLLWrapper.vensim_set_parent_window(0, hwnd, HDLGLIST_CLIENT)
        ' A zero return stops the method before the model is loaded.
        If lngRet = 0 Then
            MessageBox.Show("Error setting up parent window! Aborting.")
            Exit Sub
        End If
        ModelPath = Intro.Model3path

        Cmd = "SPECIAL>LOADMODEL|" & ModelPath
        retval = VensimDLLWrapper.vensim_command(Cmd)
        Cmd = "SPECIAL>CLEARRUNS|"
        ' Sent before retval is tested, so it goes out even when the load fails. Its own result is
        ' ignored.
        VensimDLLWrapper.vensim_command(Cmd)
        If retval = 0 Then
            MessageBox.Show("Error loading model! Aborting.")
            Exit Sub
        End If

        varnamelist = "*" ' List all variables
        ' With a zero-length buffer the call returns the size the name list needs, which is then
        ' used to allocate strVars.
        count = VensimDLLWrapper.vensim_get_varnames(varnamelist, VensimDLLWrapper.VensimVarNames.VARTYPE_ALL, 0, 0)

        ' Ten spare characters beyond the reported size.
        strVars = Space(count + 10)
        retval = VensimDLLWrapper.vensim_get_varnames(varnamelist, VensimDLLWrapper.VensimVarNames.VARTYPE_ALL, strVars, count)

        done = False
        i = 0
        While Not done
            strB = Space(100)
            ' Copies the name starting at offset i into strB. A nonzero return is the distance to
            ' the next name, and zero ends the loop.
            err = VensimDLLWrapper.vensim_get_substring(strVars, i, strB, 100)
            If err Then
                strB = strB.Trim ' Remove padding spaces
                i = i + err ' step over null
            Else
                done = True
            End If
        End While
    End Sub

    ''' <summary>
    ''' MENU&gt;RUN uses the run name and parameter values already sent by Simulate. Success sets
    ''' SimulationFinished, so later calls to Simulate no longer delete Base1.vdf.
    ''' </summary>
    Private Sub RunModel()
        Dim Err As Short
        Dim Cmd As String
        Cmd = "MENU>RUN"
        Err = VensimDLLWrapper.vensim_command(Cmd)
        If Err = 0 Then
            MessageBox.Show("Error Simulating! Aborting.")
        Else

            SimulationFinished = 1
        End If

    End Sub


    ''' <summary>
    ''' For each model variable, vensim_get_data fills yval against time from the run file, up to 60
    ''' points, and returns a count. The loop then copies entries 0 through that count into the
    ''' matching form array through a string conversion. All variables share the same yval and xval
    ''' buffers.
    ''' </summary>
    Private Sub OutputData()
        Dim err As Short
        Dim l As Long
        Dim i As Integer
        Dim yval(60) As Single
        Dim strOut As String
        Dim xval(60) As Single

        strOut = "PctOrdersChange"
        err = VensimDLLWrapper.vensim_get_data(Runname, strOut, "time", yval, xval, 60)

        For l = 0 To err
            PctOrdersChange(l) = yval(l).ToString
        Next l

        strOut = "PctDifferenceProfit"
        err = VensimDLLWrapper.vensim_get_data(Runname, strOut, "time", yval, xval, 60)
        For l = 0 To err
            PctDifferenceProfit(l) = yval(l).ToString
        Next l

        strOut = "PctDifferenceExpenses"
        err = VensimDLLWrapper.vensim_get_data(Runname, strOut, "time", yval, xval, 60)
        For l = 0 To err
            PctDifferenceExpenses(l) = yval(l).ToString
        Next l

        strOut = "PctDifferenceRevenue"
        err = VensimDLLWrapper.vensim_get_data(Runname, strOut, "time", yval, xval, 60)
        For l = 0 To err
            PctDifferenceRevenue(l) = yval(l).ToString
        Next l

        strOut = "CUMPossibleRevenue"
        err = VensimDLLWrapper.vensim_get_data(Runname, strOut, "time", yval, xval, 60)
        For l = 0 To err
            PossibleRevenue(l) = yval(l).ToString
        Next l

        strOut = "CUMRevenue"
        err = VensimDLLWrapper.vensim_get_data(Runname, strOut, "time", yval, xval, 60)
        For l = 0 To err
            Revenue(l) = yval(l).ToString
        Next l

        strOut = "NetPossibleProfit"
        err = VensimDLLWrapper.vensim_get_data(Runname, strOut, "time", yval, xval, 60)
        For l = 0 To err
            NetPossibleProfit(l) = yval(l).ToString
        Next l

        strOut = "NetProfit"
        err = VensimDLLWrapper.vensim_get_data(Runname, strOut, "time", yval, xval, 60)
        For l = 0 To err
            NetProfit(l) = yval(l).ToString
        Next l

        strOut = "CUMPossibleExpenses"
        err = VensimDLLWrapper.vensim_get_data(Runname, strOut, "time", yval, xval, 60)
        For l = 0 To err
            CUMPossibleExpenses(l) = yval(l).ToString
        Next l

        strOut = "CUMExpenses"
        err = VensimDLLWrapper.vensim_get_data(Runname, strOut, "time", yval, xval, 60)
        For l = 0 To err
            CUMExpenses(l) = yval(l).ToString
        Next l

        strOut = "SUMPossibleDemand"
        err = VensimDLLWrapper.vensim_get_data(Runname, strOut, "time", yval, xval, 60)
        For l = 0 To err
            SUMPossibleDemand(l) = yval(l).ToString
        Next l

        strOut = "SUMRealDemand"
        err = VensimDLLWrapper.vensim_get_data(Runname, strOut, "time", yval, xval, 60)
        For l = 0 To err
            SUMRealDemand(l) = yval(l).ToString
        Next l

        strOut = "SUMMaterial"
        err = VensimDLLWrapper.vensim_get_data(Runname, strOut, "time", yval, xval, 60)
        For l = 0 To err
            SUMMaterial(l) = yval(l).ToString
        Next l

        strOut = "SUMMoulding"
        err = VensimDLLWrapper.vensim_get_data(Runname, strOut, "time", yval, xval, 60)
        For l = 0 To err
            SUMMoulding(l) = yval(l).ToString
        Next l

        strOut = "SUMPackaging"
        err = VensimDLLWrapper.vensim_get_data(Runname, strOut, "time", yval, xval, 60)
        For l = 0 To err
            SumPackaging(l) = yval(l).ToString
        Next l

        ' The subscripts VA, VB and VC go to ProductsA, ProductsB and ProductsC.
        strOut = "CUMProduction[VA]"
        err = VensimDLLWrapper.vensim_get_data(Runname, strOut, "time", yval, xval, 60)
        For l = 0 To err
            ProductsA(l) = yval(l).ToString
        Next l

        strOut = "CUMProduction[VB]"
        err = VensimDLLWrapper.vensim_get_data(Runname, strOut, "time", yval, xval, 60)
        For l = 0 To err
            ProductsB(l) = yval(l).ToString
        Next l

        strOut = "CUMProduction[VC]"
        err = VensimDLLWrapper.vensim_get_data(Runname, strOut, "time", yval, xval, 60)
        For l = 0 To err
            ProductsC(l) = yval(l).ToString
        Next l

        ' Locks the inputs before the replay loop, which yields to the message loop on each frame.
        DisableEverything()


        ' i from 1 to 10 gives ActualTime = i * 6 - 1, that is 5, 11 and so on up to 59. For
        ' example, i = 4 shows index 23.
        For i = 1 To 10
            ActualTime = i * 6 - 1
            ' Int drops the fraction before formatting, so 12345.7 is shown as "$12,345".
            Excel_CF.Text = String.Format("{0:$#,##0}", Int(PossibleRevenue(ActualTime)))
            Real_CF.Text = String.Format("{0:$#,##0}", Int(Revenue(ActualTime)))
            Excel_Expenses.Text = String.Format("{0:$#,##0}", Int(CUMPossibleExpenses(ActualTime)))
            Real_Expenses.Text = String.Format("{0:$#,##0}", Int(CUMExpenses(ActualTime)))
            Change_Expenses.Text = String.Format("{0:#,##0}%", Int(PctDifferenceExpenses(ActualTime)))
            ' This value skips Int, so the format rounds it instead: 12.7 shows as "13%", where
            ' Int would give "12%". The % sign sits outside the format item, so it is literal text
            ' and does not multiply the value by 100.
            Change_Profit.Text = String.Format("{0:#,##0}%", PctDifferenceProfit(ActualTime))
            Excel_Profit.Text = String.Format("{0:$#,##0}", Int(NetPossibleProfit(ActualTime)))
            Real_Profit.Text = String.Format("{0:$#,##0}", Int(NetProfit(ActualTime)))
            Excel_orders.Text = String.Format("{0:#,##0}", Int(SUMPossibleDemand(ActualTime)))
            Real_Orders.Text = String.Format("{0:#,##0}", Int(SUMRealDemand(ActualTime)))
            Change_Orders.Text = String.Format("{0:#,##0}%", PctOrdersChange(ActualTime))
            lbl_material.Text = String.Format("{0:#,##0}", Int(SUMMaterial(ActualTime)))
            lbl_moulding.Text = String.Format("{0:#,##0}", Int(SUMMoulding(ActualTime)))
            lbl_packaging.Text = String.Format("{0:#,##0}", Int(SumPackaging(ActualTime)))
            lbl_productA.Text = String.Format("{0:#,##0}", Int(ProductsA(ActualTime)))
            Lbl_ProductB.Text = String.Format("{0:#,##0}", Int(ProductsB(ActualTime)))
            Lbl_productC.Text = String.Format("{0:#,##0}", Int(ProductsC(ActualTime)))
            Change_revenue.Text = String.Format("{0:#,##0}%", Int(PctDifferenceRevenue(ActualTime)))
            ' Uses the same ActualTime as the labels, so the pictures and numbers always show the
            ' same time point.
            ShowTheatre()
            ' Lets the form repaint, so each time point appears on screen before the next one is
            ' drawn.
            Application.DoEvents()
        Next
        ' Each frame is drawn before the next, with no wait between them, so when the loop ends
        ' the controls hold the values for index 59.
        EnableEverything()

    End Sub

    Private Sub Label17_Click(sender As Object, e As EventArgs) Handles Label17.Click

    End Sub

    ''' <summary>
    ''' Each Scroll event reruns the whole model, so dragging the slider starts one full simulation
    ''' and replay for every tick it passes. The other slider handlers below work the same way.
    ''' </summary>
    Private Sub TB_IT_Scroll(sender As Object, e As EventArgs) Handles TB_IT.Scroll
        GetValues()
        Simulate()
    End Sub
    Private Sub TB_workers_Scroll(sender As Object, e As EventArgs) Handles TB_workers.Scroll
        GetValues()
        Simulate()
    End Sub

    Private Sub TB_setters_Scroll(sender As Object, e As EventArgs) Handles TB_setters.Scroll
        GetValues()
        Simulate()
    End Sub
    Private Sub TB_clerks_Scroll(sender As Object, e As EventArgs) Handles TB_clerks.Scroll
        GetValues()
        Simulate()
    End Sub
    Private Sub TB_warehousers_Scroll(sender As Object, e As EventArgs) Handles TB_warehousers.Scroll
        GetValues()
        Simulate()
    End Sub

    ''' <summary>
    ''' Sets Feedback directly without calling GetValues, so the staffing fields keep the values
    ''' last read from the sliders.
    ''' </summary>
    Private Sub Chk_Feedback_CheckedChanged(sender As Object, e As EventArgs) Handles Chk_Feedback.CheckedChanged
        If Chk_Feedback.Checked = True Then
            Feedback = 1
        Else
            Feedback = 0
        End If
        Simulate()
    End Sub

    Private Sub Real_CF_Click(sender As Object, e As EventArgs) Handles Real_CF.Click
        ' Set before ProductionCLD_Load1 is called, so it already holds 1 whenever ProductionCLD
        ' runs.
        Task_Nr = 1
        Me.Hide()

        ProductionCLD.ProductionCLD_Load1()
        ProductionCLD.Show()

    End Sub

    ''' <summary>
    ''' Returns to model selection. This form is only hidden, so its fields and arrays keep their
    ''' values.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Hide()
        ModelSelection.ModelSelection_Load1()
        ModelSelection.Show()
    End Sub

    Private Sub Real_Profit_Click(sender As Object, e As EventArgs) Handles Real_Profit.Click
        Task_Nr = 2
        Me.Hide()

        ProductionCLD.ProductionCLD_Load1()
        ProductionCLD.Show()

    End Sub

    Private Sub Real_Expenses_Click(sender As Object, e As EventArgs) Handles Real_Expenses.Click
        Task_Nr = 3
        Me.Hide()

        ProductionCLD.ProductionCLD_Load1()
        ProductionCLD.Show()
    End Sub

    Private Sub Real_Orders_Click(sender As Object, e As EventArgs) Handles Real_Orders.Click
        Task_Nr = 4
        Me.Hide()

        ProductionCLD.ProductionCLD_Load1()
        ProductionCLD.Show()
    End Sub

    Private Sub Production1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Public Sub Form_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Asks the user if they really want to close the app
        ' Prevents premature closures from keystrokes and other accidents.

        Beep()
        ' Answering No cancels the close. Answering Yes runs End, which ends the whole process at
        ' once rather than just closing this form.
        Dim Msg As MsgBoxResult = MsgBox("Do you really want to close the simulator?", MsgBoxStyle.YesNo)
        If Msg = MsgBoxResult.No Then
            e.Cancel = True         'Aborts the closing procedure
        Else

            End      'Completes the exit process

        End If
    End Sub

    ''' <summary>
    ''' vensim_tool_command draws the named custom graph into the window whose handle is passed,
    ''' here Graph_people. The caption is set only when it returns nonzero. The other graph handlers
    ''' follow this pattern.
    ''' </summary>
    Private Sub lnk_IT_Click(sender As Object, e As EventArgs) Handles lnk_IT.Click
        Dim HDLG As IntPtr
        Dim retval As Short
        Dim Cmd As String
        HDLG = Graph_people.Handle ' Save the client window handle.
        Cmd = "CUSTOM>IT"
        retval = VensimDLLWrapper.vensim_tool_command(Cmd, HDLG, 0)
        If retval = 0 Then
            MsgBox("Failed to display graph")
        Else
            lbl_people.Visible = True
            lbl_people.Text = "IT"
        End If

    End Sub

    Private Sub lnk_clerks_Click(sender As Object, e As EventArgs) Handles lnk_clerks.Click
        Dim HDLG As IntPtr
        Dim retval As Short
        Dim Cmd As String

        HDLG = Graph_people.Handle ' Save the client window handle.

        Cmd = "CUSTOM>Clerks"
        retval = VensimDLLWrapper.vensim_tool_command(Cmd, HDLG, 0)

        If retval = 0 Then
            MsgBox("Failed to display graph")
        Else
            lbl_people.Visible = True
            ' Only languages 1, 3 and 4 have a caption text. Any other value leaves the previous
            ' caption in place.
            If Intro.Language = 1 Then lbl_people.Text = "Úředníci"
            If Intro.Language = 3 Then lbl_people.Text = "Úradníci"
            If Intro.Language = 4 Then lbl_people.Text = "Clerks"
        End If
    End Sub

    Private Sub lnk_workers_Click(sender As Object, e As EventArgs) Handles lnk_workers.Click
        Dim HDLG As IntPtr
        Dim retval As Short
        Dim Cmd As String
        HDLG = Graph_people.Handle ' Save the client window handle.

        Cmd = "CUSTOM>Workers"
        retval = VensimDLLWrapper.vensim_tool_command(Cmd, HDLG, 0)
        If retval = 0 Then
            MsgBox("Failed to display graph")
        Else
            lbl_people.Visible = True
            If Intro.Language = 1 Then lbl_people.Text = "Dělníci"
            If Intro.Language = 3 Then lbl_people.Text = "Robotníci"
            If Intro.Language = 4 Then lbl_people.Text = "Workers"
        End If
    End Sub

    Private Sub lnk_warehousers_Click(sender As Object, e As EventArgs) Handles lnk_warehousers.Click
        Dim HDLG As IntPtr
        Dim retval As Short
        Dim Cmd As String
        HDLG = Graph_people.Handle ' Save the client window handle.

        Cmd = "CUSTOM>Warehousers"
        retval = VensimDLLWrapper.vensim_tool_command(Cmd, HDLG, 0)
        If retval = 0 Then
            MsgBox("Failed to display graph")
        Else
            lbl_people.Visible = True
            If Intro.Language = 1 Then lbl_people.Text = "Skladníci"
            If Intro.Language = 3 Then lbl_people.Text = "Skladníci"
            If Intro.Language = 4 Then lbl_people.Text = "Warehousers"
        End If

    End Sub

    Private Sub lnk_setters_Click(sender As Object, e As EventArgs) Handles lnk_setters.Click
        Dim HDLG As IntPtr
        Dim retval As Short
        Dim Cmd As String
        HDLG = Graph_people.Handle ' Save the client window handle.

        Cmd = "CUSTOM>Setters"
        retval = VensimDLLWrapper.vensim_tool_command(Cmd, HDLG, 0)
        If retval = 0 Then
            MsgBox("Failed to display graph")
        Else
            lbl_people.Visible = True
            If Intro.Language = 1 Then lbl_people.Text = "Seřizovači"
            If Intro.Language = 3 Then lbl_people.Text = "Nastavovači"
            If Intro.Language = 4 Then lbl_people.Text = "Setters"
        End If
    End Sub

    ''' <summary>
    ''' Draws into Graph_numbers instead, and shows Label1 and Label2 together with the caption. The
    ''' expenses, profit and demand handlers below do the same.
    ''' </summary>
    Private Sub lbl_revenue_Click(sender As Object, e As EventArgs) Handles lbl_revenue.Click
        Dim HDLG As IntPtr
        Dim retval As Short
        Dim Cmd As String
        HDLG = Graph_numbers.Handle ' Save the client window handle.

        Cmd = "CUSTOM>Revenue"
        retval = VensimDLLWrapper.vensim_tool_command(Cmd, HDLG, 0)
        If retval = 0 Then
            MsgBox("Failed to display graph")
        Else
            Label1.Visible = True
            Label2.Visible = True
            lbl_numbers.Visible = True
            If Intro.Language = 1 Then lbl_numbers.Text = "Tržby"
            If Intro.Language = 3 Then lbl_numbers.Text = "Tržby"
            If Intro.Language = 4 Then lbl_numbers.Text = "Revenues"
        End If

    End Sub

    Private Sub Label7_Click(sender As Object, e As EventArgs) Handles Label7.Click
        Dim HDLG As IntPtr
        Dim retval As Short
        Dim Cmd As String
        HDLG = Graph_numbers.Handle ' Save the client window handle.

        ' Graph name from Graphs3.vgf, loaded by Simulate.
        Cmd = "CUSTOM>Expenses"
        retval = VensimDLLWrapper.vensim_tool_command(Cmd, HDLG, 0)
        If retval = 0 Then
            MsgBox("Failed to display graph")
        Else
            Label1.Visible = True
            Label2.Visible = True
            lbl_numbers.Visible = True
            If Intro.Language = 1 Then lbl_numbers.Text = "Náklady"
            If Intro.Language = 3 Then lbl_numbers.Text = "Náklady"
            If Intro.Language = 4 Then lbl_numbers.Text = "Expenses"
        End If
    End Sub

    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click
        Dim HDLG As IntPtr
        Dim retval As Short
        Dim Cmd As String
        HDLG = Graph_numbers.Handle ' Save the client window handle.

        ' Graph name from Graphs3.vgf, loaded by Simulate.
        Cmd = "CUSTOM>Profit"
        retval = VensimDLLWrapper.vensim_tool_command(Cmd, HDLG, 0)
        If retval = 0 Then
            MsgBox("Failed to display graph")
        Else
            Label1.Visible = True
            Label2.Visible = True
            lbl_numbers.Visible = True
            If Intro.Language = 1 Then lbl_numbers.Text = "Zisk"
            If Intro.Language = 3 Then lbl_numbers.Text = "Zisk"
            If Intro.Language = 4 Then lbl_numbers.Text = "Profit"
        End If
    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
        Dim HDLG As IntPtr
        Dim retval As Short
        Dim Cmd As String

        HDLG = Graph_numbers.Handle ' Save the client window handle.

        ' Graph name from Graphs3.vgf, loaded by Simulate.
        Cmd = "CUSTOM>Demand"
        retval = VensimDLLWrapper.vensim_tool_command(Cmd, HDLG, 0)
        If retval = 0 Then
            MsgBox("Failed to display graph")
        Else
            Label1.Visible = True
            Label2.Visible = True
            lbl_numbers.Visible = True

            If Intro.Language = 1 Then lbl_numbers.Text = "Objednávky"
            If Intro.Language = 3 Then lbl_numbers.Text = "Objednávky"
            If Intro.Language = 4 Then lbl_numbers.Text = "Orders"
        End If
    End Sub

    Private Sub Hyperlink_Click(sender As Object, e As EventArgs) Handles Hyperlink.Click

        ' Passes the link text to Process.Start.
        Process.Start("http://www.model-lab.example")

    End Sub
End Class
