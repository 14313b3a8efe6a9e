' Runs a city policy simulation from a Windows form and shows its results. The check boxes and
' radio buttons become integer policy codes, which are sent to an external simulation engine as
' parameter values before the model is loaded and run. After each run, eleven output series are
' copied into module arrays of 21 slots. The trackbar position then picks which slot ShowOutput
' formats, colours green or red against fixed thresholds, and turns into a year. Every policy
' control's change handler repeats the full read, simulate and show cycle, so the arrays always
' hold the most recent run. Public1_Load1 is not wired to the Load event, so whoever opens the
' form has to call it to get the first results.
Imports System.ComponentModel
Imports System.Globalization

Public Class Public1
    ''' <summary>
    ''' Index into the output arrays, taken from tb_time's value. ShowOutput also adds 2014 to it
    ''' for the year label and uses it to pick the background, with boundaries at 10 and 15.
    ''' </summary>
    Dim ActualTime As Integer
    Dim ModelPath As String
    Dim Runname As String
    ''' <summary>
    ''' Stays 0 until RunModel succeeds and is then set to 1; nothing here sets it back. While it is
    ''' 0, Simulate deletes Base2.vdf before naming the run.
    ''' </summary>
    Dim SimulationFinished As Integer
    ''' <summary>
    ''' PopulationPolicy is 1, 2 or 3, taken from the three radio buttons, and each of the others is
    ''' 0 or 1, taken from a check box. Each code is sent to the engine unchanged in a SETVAL
    ''' command.
    ''' </summary>
    Dim PopulationPolicy, ReconstructPolicy, LimitCarsPolicy, PreventCrimePolicy, BuildGreenPolicy, BuildParkingPolicy As Integer
    ''' <summary>
    ''' Each array holds indices 0 to 20. OutputData fills it up to the count the engine returns,
    ''' and ShowOutput reads it at ActualTime.
    ''' </summary>
    Dim People(20), Money(20), Safety(20), Air(20), Culture(20), Sports(20), Unemployment(20), Kinder(20), Housing(20), Green(20), Parking(20) As Single


    ''' <summary>
    ''' The order matters: paint styles are set first, then the language, then GetValues, which runs
    ''' the simulation, so that ShowOutput reads filled arrays. Language codes 1 to 4 each select a
    ''' culture; any other value leaves the designer texts as they are.
    ''' </summary>
    Public Sub Public1_Load1()


        PreVentFlicker()


        If Intro.Language = 1 Then ChangeLanguage("cs-CZ")
        If Intro.Language = 2 Then ChangeLanguage("pl-PL")
        If Intro.Language = 3 Then ChangeLanguage("sk-SK")
        If Intro.Language = 4 Then ChangeLanguage("en-US")

        GetValues()
        ShowOutput()

    End Sub

    ''' <summary>
    ''' The resource manager applies the resources stored for each control under its control name in
    ''' the given culture. A GroupBox has each of its direct children localised by their own names,
    ''' but the box itself always takes the "GroupBox1" key whatever it is called. Only the form's
    ''' direct children and one level inside group boxes are reached.
    ''' </summary>
    Private Sub ChangeLanguage(ByVal lang As String)

        'The code to change the language for the entire UI.

        For Each ctl As Control In Me.Controls

            Dim ctlType = ctl.GetType()
            Dim typeName As String = ctlType.Name

            Dim resources = New ComponentResourceManager(GetType(Public1))

            If typeName = "GroupBox" Then

                For Each cntrl As Control In ctl.Controls
                    resources.ApplyResources(cntrl, cntrl.Name, New CultureInfo(lang))
                Next
                resources.ApplyResources(ctl, "GroupBox1", New CultureInfo(lang))
            Else
                resources.ApplyResources(ctl, ctl.Name, New CultureInfo(lang))
            End If

        Next

    End Sub

    ''' <summary>
    ''' On No, the close is cancelled and the form stays open. On Yes, End stops the whole
    ''' application at once, not just this form, so every hidden form goes with it.
    ''' </summary>
    Public Sub Form_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing

        Beep()
        Dim result As MsgBoxResult = MsgBox("Do you really want to close the simulator?", MsgBoxStyle.YesNo)
        If (result = MsgBoxResult.No) Then

            'Cancel the Closing event from closing the form.
            e.Cancel = True

        Else

            'Close the form.
            End

        End If

    End Sub

    ''' <summary>
    ''' Double buffering, with all painting done in WM_PAINT, lets ShowOutput swap the background
    ''' image and colours without visible flicker. UpdateStyles makes the new styles take effect.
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
    ''' The radio tests run in the order 3, 2, 1, so if several were checked the last match,
    ''' populationdown giving 1, would win. If none is checked, PopulationPolicy keeps its previous
    ''' value, which starts at 0. Because this ends by calling Simulate, every caller of GetValues
    ''' re-runs the model.
    ''' </summary>
    Private Sub GetValues()

        If populatioingrowing.Checked Then PopulationPolicy = 3
        If populationsame.Checked Then PopulationPolicy = 2
        If populationdown.Checked Then PopulationPolicy = 1

        If reconstruct.Checked Then ReconstructPolicy = 1 Else ReconstructPolicy = 0
        If limitcars.Checked Then LimitCarsPolicy = 1 Else LimitCarsPolicy = 0
        If preventcrime.Checked Then PreventCrimePolicy = 1 Else PreventCrimePolicy = 0
        If buildgreen.Checked Then BuildGreenPolicy = 1 Else BuildGreenPolicy = 0
        If buildparking.Checked Then BuildParkingPolicy = 1 Else BuildParkingPolicy = 0

        Simulate()

    End Sub


    ''' <summary>
    ''' The sequence is: load the model (which also clears earlier runs), set quiet mode, load the
    ''' custom graphs, delete the old file if needed, name the run, send six SETVALs, run, and read
    ''' the outputs. A failed graph, run-name or final SETVAL command shows a message and returns
    ''' before RunModel. In that case the arrays keep the previous run's values.
    ''' </summary>
    Private Sub Simulate()

        Dim status As Short
        Dim command As String


        ' OutputData uses Runname to read series from the same run file that is named to the
        ' engine below.
        ModelPath = Intro.Model4path
        Runname = "Base2.vdf"

        Loadmodel()

        status = vensim_be_quiet(2)

        'Loading custom graph definitions
        command = "SPECIAL>READCUSTOM|Graphs4.vgf"
        status = vensim_command(command)
        If status = 0 Then
            MsgBox("Failed to load custom graphs")
            Exit Sub
        End If

        ' An existing Base2.vdf in the working folder is removed only before the first successful
        ' run. After that, later runs reuse the same run name.
        If SimulationFinished = 0 Then
            If IO.File.Exists("Base2.vdf") Then IO.File.Delete("Base2.vdf")
        End If

        command = "SIMULATE>RUNNAME|Base2.vdf"
        status = vensim_command(command)
        If status = 0 Then
            MsgBox("Failed to delete runname")
            Exit Sub
        End If

        ' Each command is built by concatenating the integer code. For example, with
        ' populationsame checked, PopulationPolicy 2 gives "SIMULATE>SETVAL|PopulationPolicy = 2",
        ' and a checked reconstruct gives "SIMULATE>SETVAL|ReconstructPolicy = 1".
        command = "SIMULATE>SETVAL|PopulationPolicy = " & PopulationPolicy.ToString
        status = vensim_command(command)
        command = "SIMULATE>SETVAL|ReconstructPolicy = " & ReconstructPolicy.ToString
        status = vensim_command(command)
        command = "SIMULATE>SETVAL|LimitCarsPolicy = " & LimitCarsPolicy.ToString
        status = vensim_command(command)
        command = "SIMULATE>SETVAL|PreventCrimePolicy = " & PreventCrimePolicy.ToString
        status = vensim_command(command)
        command = "SIMULATE>SETVAL|BuildGreenPolicy = " & BuildGreenPolicy.ToString
        status = vensim_command(command)
        command = "SIMULATE>SETVAL|BuildParkingPolicy = " & BuildParkingPolicy.ToString
        status = vensim_command(command)

        ' The status holds only the result of the last SETVAL, so this test reflects
        ' BuildParkingPolicy alone.
        If status = 0 Then
            MsgBox("Failed to set parameters")
            Exit Sub
        End If


        If status = 0 Then
            MsgBox("Failed to display graph")
            Exit Sub
        End If

        RunModel()

        OutputData()


    End Sub


    ''' <summary>
    ''' Sets the engine's parent window, loads the model named by Intro.Model4path, clears stored
    ''' runs, and then lists the model's variable names. If the parent window or the load fails, it
    ''' shows a message and returns early.
    ''' </summary>
    Private Sub Loadmodel()

        ' Set a parent window for question dialogs and the like
        Dim macProcessNumber As Integer = 987316
        Dim winProcessNumber As Integer = 897545
        Dim parentStatus As Long
        parentStatus = vensim_set_parent_window(0, macProcessNumber, winProcessNumber)
        If parentStatus = 0 Then
            MessageBox.Show("Error setting up parent window! Aborting.")
            Exit Sub
        End If

        ' Load Model
        Dim modelFile As String
        Dim command As String
        Dim status As Short
        modelFile = Intro.Model4path
        command = "SPECIAL>LOADMODEL|" & modelFile
        status = vensim_command(command)
        ' CLEARRUNS is sent whatever the load's outcome, and its result is not kept. The status
        ' tested just below is therefore still the LOADMODEL result.
        command = "SPECIAL>CLEARRUNS|"
        vensim_command(command)
        If status = 0 Then
            MessageBox.Show("Error loading model! Aborting.")
            Exit Sub
        End If

        ' Get identifiers of all model variables that we later will get time series values for
        Dim Length As Long, varnames As String, errorno As Short

        Dim I As Long, substr As String
        Dim GroupName As String
        GroupName = "*"

        Dim VarType As VensimVarNames
        VarType = VensimVarNames.VARTYPE_ALL

        ' Two calls are used. The first, with a zero buffer, returns the length needed; the buffer
        ' is then sized to that length plus 10 spaces and filled by the second call.
        Length = vensim_get_varnames(GroupName, VarType, 0, 0)

        varnames = New String(" ", Length + 10)
        errorno = vensim_get_varnames(GroupName, VarType, varnames, Length)

        Dim done As Boolean
        done = False
        I = 0
        Do Until done
            substr = New String(" ", 100)
            errorno = vensim_get_substring(varnames, I, substr, 100)
            If errorno Then
                substr = substr.Trim()
                I = I + errorno
            Else
                done = True
            End If
        Loop
    End Sub

    ''' <summary>
    ''' Success sets SimulationFinished to 1, which stops Simulate from deleting Base2.vdf on later
    ''' runs. On failure the flag keeps its value and a message is shown.
    ''' </summary>
    Private Sub RunModel()

        Dim simResult As Short
        Dim command As String

        ' Simulate model and get time series from the results
        command = "MENU>RUN" 'Spustí simulaci
        simResult = vensim_command(command)
        If simResult = 0 Then
            MessageBox.Show("Error Simulating! Aborting.")
            Exit Sub
        Else
            SimulationFinished = 1
        End If
    End Sub

    ''' <summary>
    ''' Reads eleven named series from the run file given by Runname. For each one, vensim_get_data
    ''' fills Value, with times in TimeValue, up to 20 points and returns a count. The same Value
    ''' buffer is reused for every variable. Value(I).ToString is turned back into a Single by
    ''' implicit conversion when it is assigned.
    ''' </summary>
    Private Sub OutputData()


        Dim ErrorNumber As Short
        Dim Value(20) As Single
        Dim TimeValue(20) As Single
        Dim I As Long
        Dim varName, seriesName As String

        'Generation of model outputs
        varName = "Pocet obyvatel"
        seriesName = "time"
        ErrorNumber = vensim_get_data(Runname, varName, seriesName, Value, TimeValue, 20)
        ' The upper bound is inclusive, so a return of 20 copies slots 0 through 20 and a return
        ' of 0 copies only slot 0.
        For I = 0 To ErrorNumber
            People(I) = Value(I).ToString
        Next


        varName = "Disponibilni zdroje"
        seriesName = "time"
        ErrorNumber = vensim_get_data(Runname, varName, seriesName, Value, TimeValue, 20)
        For I = 0 To ErrorNumber
            Money(I) = Value(I).ToString
        Next

        varName = "Bezpeci ve meste"
        seriesName = "time"
        ErrorNumber = vensim_get_data(Runname, varName, seriesName, Value, TimeValue, 20)
        For I = 0 To ErrorNumber
            Safety(I) = Value(I).ToString
        Next

        varName = "Kvalita ovzdusi"
        seriesName = "time"
        ErrorNumber = vensim_get_data(Runname, varName, seriesName, Value, TimeValue, 20)
        For I = 0 To ErrorNumber
            Air(I) = Value(I).ToString
        Next

        varName = "PCTPoptavka po KZ"
        seriesName = "time"
        ErrorNumber = vensim_get_data(Runname, varName, seriesName, Value, TimeValue, 20)
        For I = 0 To ErrorNumber
            Culture(I) = Value(I).ToString
        Next

        varName = "PCTPoptavka po SO"
        seriesName = "time"
        ErrorNumber = vensim_get_data(Runname, varName, seriesName, Value, TimeValue, 20)
        For I = 0 To ErrorNumber
            Sports(I) = Value(I).ToString
        Next

        varName = "Mira nezamestnanosti"
        seriesName = "time"
        ErrorNumber = vensim_get_data(Runname, varName, seriesName, Value, TimeValue, 20)
        For I = 0 To ErrorNumber
            Unemployment(I) = Value(I).ToString
        Next

        varName = "Uspokojeni poptavky po MS"
        seriesName = "time"
        ErrorNumber = vensim_get_data(Runname, varName, seriesName, Value, TimeValue, 20)
        For I = 0 To ErrorNumber
            Kinder(I) = Value(I).ToString
        Next

        varName = "PCTByty k asanaci"
        seriesName = "time"
        ErrorNumber = vensim_get_data(Runname, varName, seriesName, Value, TimeValue, 20)
        For I = 0 To ErrorNumber
            Housing(I) = Value(I).ToString
        Next

        varName = "Podil kvalitnich ploch ve meste"
        seriesName = "time"
        ErrorNumber = vensim_get_data(Runname, varName, seriesName, Value, TimeValue, 20)
        For I = 0 To ErrorNumber
            Green(I) = Value(I).ToString
        Next

        varName = "Pomer poctu parkovacich mist"
        seriesName = "time"
        ErrorNumber = vensim_get_data(Runname, varName, seriesName, Value, TimeValue, 20)
        For I = 0 To ErrorNumber
            Parking(I) = Value(I).ToString
        Next

    End Sub


    ''' <summary>
    ''' Int rounds down before formatting, and #,##0 groups thousands with the current culture's
    ''' separator. The "%" sits outside the braces, so it is plain text after the number and does
    ''' not scale it. The colour tests use the unrounded value: People at 31999.7 shows "31,999" and
    ''' turns red, because the pass mark is strictly above 32000.
    ''' </summary>
    Private Sub ShowOutput()
        nr_people.Text = String.Format("{0:#,##0}", Int(People(ActualTime)))
        nr_money.Text = String.Format("{0:$#,##0}", Int(Money(ActualTime)))
        nr_safety.Text = String.Format("{0:#,##0}", Int(Safety(ActualTime)))
        nr_air.Text = String.Format("{0:#,##0}", Int(Air(ActualTime)))
        nr_culture.Text = String.Format("{0:#,##0}%", Int(Culture(ActualTime)))
        nr_sports.Text = String.Format("{0:#,##0}%", Int(Sports(ActualTime)))
        nr_unemployment.Text = String.Format("{0:#,##0}%", Int(Unemployment(ActualTime)))
        nr_kinder.Text = String.Format("{0:#,##0}", Int(Kinder(ActualTime)))
        nr_housing.Text = String.Format("{0:#,##0}%", Int(Housing(ActualTime)))
        nr_green.Text = String.Format("{0:#,##0}%", Int(Green(ActualTime)))
        nr_parking.Text = String.Format("{0:#,##0}", Int(Parking(ActualTime)))

        If People(ActualTime) > 32000 Then lbl_people.BackColor = System.Drawing.Color.Green Else lbl_people.BackColor = System.Drawing.Color.Red
        If Money(ActualTime) > 0 Then lbl_money.BackColor = System.Drawing.Color.Green Else lbl_money.BackColor = System.Drawing.Color.Red
        If Safety(ActualTime) > 90 Then lbl_safety.BackColor = System.Drawing.Color.Green Else lbl_safety.BackColor = System.Drawing.Color.Red
        If Air(ActualTime) > 65 Then lbl_air.BackColor = System.Drawing.Color.Green Else lbl_air.BackColor = System.Drawing.Color.Red
        If Culture(ActualTime) > 34 Then lbl_culture.BackColor = System.Drawing.Color.Green Else lbl_culture.BackColor = System.Drawing.Color.Red
        If Sports(ActualTime) > 28 Then lbl_sports.BackColor = System.Drawing.Color.Green Else lbl_sports.BackColor = System.Drawing.Color.Red
        ' For Unemployment, and for Housing below, a low value is the good outcome, so the label
        ' is green only below the limit. Every other field is green only strictly above its limit.
        If Unemployment(ActualTime) < 6 Then lbl_unemployment.BackColor = System.Drawing.Color.Green Else lbl_unemployment.BackColor = System.Drawing.Color.Red
        If Kinder(ActualTime) > 90 Then lbl_kinder.BackColor = System.Drawing.Color.Green Else lbl_kinder.BackColor = System.Drawing.Color.Red
        If Housing(ActualTime) < 13 Then lbl_housing.BackColor = System.Drawing.Color.Green Else lbl_housing.BackColor = System.Drawing.Color.Red
        If Green(ActualTime) > 6 Then lbl_green.BackColor = System.Drawing.Color.Green Else lbl_green.BackColor = System.Drawing.Color.Red
        If Parking(ActualTime) > 45 Then lbl_parking.BackColor = System.Drawing.Color.Green Else lbl_parking.BackColor = System.Drawing.Color.Red


        ' The three tests split the range with no overlap: below 10, 10 to 14, and 15 or more. For
        ' example, ActualTime 12 shows PublicSector1 with an OliveDrab trackbar.
        If ActualTime < 10 Then
            Me.BackgroundImage = My.Resources.PublicSector2
            tb_time.BackColor = System.Drawing.Color.DarkGray
        End If

        If ActualTime > 9 And ActualTime < 15 Then
            Me.BackgroundImage = My.Resources.PublicSector1
            tb_time.BackColor = System.Drawing.Color.OliveDrab
        End If

        If ActualTime > 14 Then
            Me.BackgroundImage = My.Resources.PublicSector
            tb_time.BackColor = System.Drawing.Color.OliveDrab
        End If


        ' This block and the next cover complementary ranges, below 10 and 10 or more, so exactly
        ' one colour is applied on each call.
        If ActualTime < 10 Then
            Label1.ForeColor = Color.DarkGray
            Label4.ForeColor = Color.DarkGray
            Label10.ForeColor = Color.DarkGray
            Label12.ForeColor = Color.DarkGray
            Label14.ForeColor = Color.DarkGray
            Label16.ForeColor = Color.DarkGray
            Label18.ForeColor = Color.DarkGray
            Label20.ForeColor = Color.DarkGray
            Label22.ForeColor = Color.DarkGray
            Label6.ForeColor = Color.DarkGray
            Label8.ForeColor = Color.DarkGray
            Label2.ForeColor = Color.DarkGray
            lbl_rok.ForeColor = Color.DarkGray
            nr_people.ForeColor = Color.DarkGray
            nr_money.ForeColor = Color.DarkGray
            nr_safety.ForeColor = Color.DarkGray
            nr_air.ForeColor = Color.DarkGray
            nr_culture.ForeColor = Color.DarkGray
            nr_sports.ForeColor = Color.DarkGray
            nr_unemployment.ForeColor = Color.DarkGray
            nr_kinder.ForeColor = Color.DarkGray
            nr_housing.ForeColor = Color.DarkGray
            nr_green.ForeColor = Color.DarkGray
            nr_parking.ForeColor = Color.DarkGray
        End If

        If ActualTime > 9 Then
            Label1.ForeColor = Color.Blue
            Label4.ForeColor = Color.Blue
            Label10.ForeColor = Color.Blue
            Label12.ForeColor = Color.Blue
            Label14.ForeColor = Color.Blue
            Label16.ForeColor = Color.Blue
            Label18.ForeColor = Color.Blue
            Label20.ForeColor = Color.Blue
            Label22.ForeColor = Color.Blue
            Label6.ForeColor = Color.Blue
            Label8.ForeColor = Color.Blue
            Label2.ForeColor = Color.Blue
            lbl_rok.ForeColor = Color.Blue
            nr_people.ForeColor = Color.Blue
            nr_money.ForeColor = Color.Blue
            nr_safety.ForeColor = Color.Blue
            nr_air.ForeColor = Color.Blue
            nr_culture.ForeColor = Color.Blue
            nr_sports.ForeColor = Color.Blue
            nr_unemployment.ForeColor = Color.Blue
            nr_kinder.ForeColor = Color.Blue
            nr_housing.ForeColor = Color.Blue
            nr_green.ForeColor = Color.Blue
            nr_parking.ForeColor = Color.Blue
        End If

        ' The year is the slot index offset by 2014; trackbar value 5 shows "2019".
        lbl_rok.Text = CStr(ActualTime + 2014)
    End Sub


    ''' <summary>
    ''' Only redisplays the chosen slot from the last run; no new simulation is started.
    ''' </summary>
    Private Sub tb_time_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_time.Scroll
        ActualTime = tb_time.Value
        ShowOutput()
    End Sub

    ''' <summary>
    ''' CheckedChanged fires both for the radio button being cleared and for the one being set, so
    ''' switching the population choice runs the full cycle twice.
    ''' </summary>
    Private Sub populationdown_CheckedChanged(sender As Object, e As EventArgs) Handles populationdown.CheckedChanged
        GetValues()
        ShowOutput()
    End Sub

    Private Sub populationsame_CheckedChanged(sender As Object, e As EventArgs) Handles populationsame.CheckedChanged
        GetValues()
        ShowOutput()
    End Sub

    Private Sub populatioingrowing_CheckedChanged(sender As Object, e As EventArgs) Handles populatioingrowing.CheckedChanged
        GetValues()
        ShowOutput()
    End Sub


    Private Sub reconstruct_CheckedChanged(sender As Object, e As EventArgs) Handles reconstruct.CheckedChanged
        GetValues()
        ShowOutput()
    End Sub
    Private Sub limitcars_CheckedChanged(sender As Object, e As EventArgs) Handles limitcars.CheckedChanged
        GetValues()
        ShowOutput()
    End Sub
  
    Private Sub preventcrime_CheckedChanged(sender As Object, e As EventArgs) Handles preventcrime.CheckedChanged
        GetValues()
        ShowOutput()
    End Sub
 
    Private Sub buildgreen_CheckedChanged(sender As Object, e As EventArgs) Handles buildgreen.CheckedChanged
        GetValues()
        ShowOutput()
    End Sub
  
    Private Sub buildparking_CheckedChanged(sender As Object, e As EventArgs) Handles buildparking.CheckedChanged
        GetValues()
        ShowOutput()
    End Sub

    ''' <summary>
    ''' When focus enters the group, only PopulationPolicy is recomputed before simulating. The
    ''' check-box policies keep the codes stored by the last GetValues call.
    ''' </summary>
    Private Sub GroupBox1_Enter(sender As Object, e As EventArgs) Handles GroupBox1.Enter
        If populatioingrowing.Checked Then PopulationPolicy = 3
        If populationsame.Checked Then PopulationPolicy = 2
        If populationdown.Checked Then PopulationPolicy = 1

        Simulate()
        ShowOutput()
    End Sub

    ''' <summary>
    ''' This form is hidden rather than closed, so its arrays and settings stay as they are.
    ''' ModelSelection is set up before it is shown.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Hide()
        ModelSelection.ModelSelection_Load1()
        ModelSelection.Show()

    End Sub


    ''' <summary>
    ''' This form is hidden, with its state kept, while Public2 is shown.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Me.Hide()
        Public2.Show()
    End Sub

    Private Sub Public1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Opens a fixed web address with the system's default handler for it.
    ''' </summary>
    Private Sub Hyperlink_Click(sender As Object, e As EventArgs) Handles Hyperlink.Click
        Process.Start("http://www.simulator-vendor.example")
    End Sub
End Class
