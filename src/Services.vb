' Drives a service-queue simulation form through VensimDLLWrapper and draws the resulting queue.
' Services_Load1 sets the language, the default inputs and the first run. After that, each
' checkbox or slider change writes one input field and calls Simulate. Simulate loads the model,
' sets the run name and constants, runs it and calls OutputData, which reads three result series
' and passes the final values to ShowQueue. The private Integer fields are shared across this
' chain: some are inputs sent to the model and the rest are outputs read back from it.
Imports System.ComponentModel
Imports System.Windows.Forms.Application

Public Class Services
    
    ''' <summary>
    ''' Copied from Intro.Modelpath on load, but LoadModel reads Intro.Modelpath directly rather
    ''' than this field.
    ''' </summary>
    Public Shared ModelPath As String
    ''' <summary>
    ''' The run file OutputData reads results from; its base name matches the RUNNAME that Simulate
    ''' sets.
    ''' </summary>
    Public Shared RunName As String
    ''' <summary>
    ''' Period, SDResolve and SwitchIncomingSource are inputs sent by Simulate; InQueue, AvgWaiting
    ''' and ResolvedTotal are filled by OutputData from the last time step.
    ''' </summary>
    Private Period As Integer
    Private SDResolve As Integer
    Private InQueue As Integer
    Private SwitchIncomingSource As Integer
    Private IncomingTotal As Integer
    Private AvgWaiting As Integer
    Private ResolvedTotal As Integer

    Public Sub Services_Load1()


        PreVentFlicker()

        ' Language values 1 to 4 select the Czech, Polish, Slovak and English cultures; any other
        ' value keeps the resources the designer applied.
        If Intro.Language = 1 Then ChangeLanguage1("cs-CZ")
        If Intro.Language = 2 Then ChangeLanguage1("pl-PL")
        If Intro.Language = 3 Then ChangeLanguage1("sk-SK")
        If Intro.Language = 4 Then ChangeLanguage1("en-US")

        ModelPath = Intro.Modelpath
        RunName = "Logistics1.vdf"
        SDResolve = 0
        ' The trackbars are not read here, so these hard-coded defaults drive the first run
        ' whatever the slider positions are.
        Period = 10
        Lbl_minutes.Text = Period.ToString
        Lbl_SD.Text = SDResolve.ToString
        ' The Period slider stays hidden until the switch checkbox is ticked, which is when Period
        ' matters to the user.
        TB_Period.Visible = False
        Simulate()


    End Sub
    ''' <summary>
    ''' Reapplies localized resources, keyed by control name, to each direct child of the form;
    ''' controls nested inside containers are not reached by this loop.
    ''' </summary>
    Private Sub ChangeLanguage1(ByVal lang1 As String)
        For Each ctl As Control In Me.Controls
            Dim resources As New ComponentModel.ComponentResourceManager(GetType(Services))
            resources.ApplyResources(ctl, ctl.Name, New System.Globalization.CultureInfo(lang1))
        Next
    End Sub
    ''' <summary>
    ''' Reads all three inputs from the controls in one step, whereas the event handlers below each
    ''' update a single field.
    ''' </summary>
    Private Sub GetValues()
        Period = TB_Period.Value
        If Chk_SwitchIncoming.Checked = True Then SwitchIncomingSource = 1 Else SwitchIncomingSource = 0
        SDResolve = TB_StandardDeviation.Value
    End Sub


    ''' <summary>
    ''' Fills the picture slots cumulatively, so slot n shows a person when InQueue exceeds n-1. For
    ''' example, InQueue 5 fills U1 and C1 to C5 and blanks C6 to C10. Slots C9 and C10 reuse the P1
    ''' and P2 images.
    ''' </summary>
    Private Sub ShowQueue()
        Lbl_AvgWaiting.Text = AvgWaiting.ToString
        Lbl_InQueue.Text = InQueue.ToString
        Lbl_TotalResolved.Text = ResolvedTotal.ToString

        If InQueue > 0 Then Pct_U1.BackgroundImage = My.Resources.U1 Else Pct_U1.BackgroundImage = My.Resources.Blank
        If InQueue > 0 Then Pct_C1.BackgroundImage = My.Resources.P1 Else Pct_C1.BackgroundImage = My.Resources.Blank
        If InQueue > 1 Then Pct_C2.BackgroundImage = My.Resources.P2 Else Pct_C2.BackgroundImage = My.Resources.Blank
        If InQueue > 2 Then
            Pct_C3.BackgroundImage = My.Resources.P3
        Else
            Pct_C3.BackgroundImage = My.Resources.Blank
            ' Sound stops only at InQueue 2 or less. At exactly 3 neither branch plays nor stops,
            ' so whatever sound the previous call started keeps playing.
            My.Computer.Audio.Stop()
        End If

        If InQueue > 3 Then
            Pct_C4.BackgroundImage = My.Resources.P4
            My.Computer.Audio.Play(My.Resources.crowd_talking_4, AudioPlayMode.Background)
        Else
            Pct_C4.BackgroundImage = My.Resources.Blank
        End If

        If InQueue > 4 Then Pct_C5.BackgroundImage = My.Resources.P5 Else Pct_C5.BackgroundImage = My.Resources.Blank
        If InQueue > 5 Then Pct_C6.BackgroundImage = My.Resources.P6 Else Pct_C6.BackgroundImage = My.Resources.Blank
        If InQueue > 6 Then
            Pct_C7.BackgroundImage = My.Resources.P7
            My.Computer.Audio.Play(My.Resources.crowd_talking_2, AudioPlayMode.Background)
        Else
            Pct_C7.BackgroundImage = My.Resources.Blank
        End If

        If InQueue > 7 Then Pct_C8.BackgroundImage = My.Resources.P8 Else Pct_C8.BackgroundImage = My.Resources.Blank

        ' My.Computer.Audio plays one sound at a time, so the last matching Play wins. For
        ' example, InQueue 9 triggers the three crowd clips in turn and ends on crowd_talking_1.
        If InQueue > 8 Then
            My.Computer.Audio.Play(My.Resources.crowd_talking_1, AudioPlayMode.Background)
            Pct_C9.BackgroundImage = My.Resources.P1
        Else
            Pct_C9.BackgroundImage = My.Resources.Blank
        End If

        If InQueue > 9 Then Pct_C10.BackgroundImage = My.Resources.P2 Else Pct_C10.BackgroundImage = My.Resources.Blank

    End Sub

    ''' <summary>
    ''' Enables double buffering and skips background erasing so that swapping many BackgroundImages
    ''' does not flicker. UpdateStyles makes the new styles take effect.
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
    ''' Answering No cancels the close. Yes runs End, which terminates the whole application,
    ''' including any hidden forms, not only this window.
    ''' </summary>
    Public Sub Form_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing


        Beep()
        Dim result As MsgBoxResult = MsgBox("Do you really want to close the simulator?", MsgBoxStyle.YesNo)
        If result = MsgBoxResult.No Then
            e.Cancel = True
        Else
            End
        End If
    End Sub

    Private Sub Simulate()
        Dim msg As String
        Dim status As Short

        LoadModel()

        status = VensimDLLWrapper.vensim_be_quiet(2)

        ' The run name decides where results are written; OutputData reads them back through
        ' RunName.
        msg = "SIMULATE>RUNNAME|Logistics1"
        status = VensimDLLWrapper.vensim_command(msg)
        If status = 0 Then
            MsgBox("Failed to set runname")
        Else
            ' Each SETVAL assigns a model constant by name before the run, using the current field
            ' value as text.
            msg = "SIMULATE>SETVAL|Period = " + Period.ToString
            status = VensimDLLWrapper.vensim_command(msg)

            msg = "SIMULATE>SETVAL|StandardDeviationResolve = " + SDResolve.ToString
            status = VensimDLLWrapper.vensim_command(msg)

            msg = "SIMULATE>SETVAL|SwitchIncomingSource = " + SwitchIncomingSource.ToString
            status = VensimDLLWrapper.vensim_command(msg)

            msg = "SIMULATE>SETVAL|Period = " + Period.ToString
            status = VensimDLLWrapper.vensim_command(msg)

            ' A zero status reports failure and skips the run; otherwise RunModel and then
            ' OutputData refresh the display.
            If status = 0 Then
                MsgBox("Failed to set parameters")
            ElseIf (status = 0) Then
                MsgBox("Failed to display graph")
            Else
                RunModel()
                OutputData()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Attaches the simulation engine to a parent window, loads the model file, enumerates its
    ''' variable names and shows the model sketch. Each failure shows a message and stops the
    ''' remaining steps.
    ''' </summary>
    Private Sub LoadModel()
        Dim parent As IntPtr
        Dim parentStatus As Long
        Dim returnValue As Long
        Dim parent_x As Int32
        Dim parent_y As Int32
        Dim status As Short


        parent_x = 987316
        parent_y = 897545

        parentStatus = VensimDLLWrapper.vensim_set_parent_window(0, parent_x, parent_y)

        If parentStatus = 0 Then
            MessageBox.Show("Error setting up parent window! Aborting.")
        Else
            Dim filepath As String
            filepath = Intro.Modelpath
            Dim msg As String
            msg = "SPECIAL>LOADMODEL|" & filepath
            status = VensimDLLWrapper.vensim_command(msg)

            If status = 0 Then
                MessageBox.Show("Error loading model! Aborting.")
            Else
                Dim filter As String
                Dim buf As String
                filter = "*"
                Dim VarType As VensimDLLWrapper.VensimVarNames
                VarType = VensimDLLWrapper.VensimVarNames.VARTYPE_ALL

                ' The first call, given a zero-length buffer, returns the size needed, and buf is
                ' then allocated with 10 spare characters for the second call.
                returnValue = VensimDLLWrapper.vensim_get_varnames(filter, VarType, 0, 0)
                buf = New String(" "c, returnValue + 10)
                status = VensimDLLWrapper.vensim_get_varnames(filter, VarType, buf, returnValue)

                Dim at_end As Boolean = False
                Dim pos As Long = 0
                ' Walks the name list by advancing pos by each returned substring length until the
                ' call returns zero. The trimmed names are not stored anywhere.
                While (at_end = False)
                    Dim substring As String
                    substring = New String(" "c, 100)
                    status = VensimDLLWrapper.vensim_get_substring(buf, pos, substring, 100)
                    If (status <> 0) Then
                        substring = substring.Trim()
                        pos += status
                    Else
                        at_end = True
                    End If
                End While
                VensimDLLWrapper.vensim_show_sketch(1, 1, 100, parent)
            End If
        End If
    End Sub
    Public Sub OutputData()
        Dim varname As String
        Dim status As Short
        ' The arrays hold 101 elements (0 to 100) and are reused for all three reads; 100 values
        ' are requested per variable.
        Dim data As Single() = New Single(100) {}
        Dim ftime As Single() = New Single(100) {}

        varname = "ResolvedTotal"
        status = VensimDLLWrapper.vensim_get_data(RunName, varname, "time", data, ftime, 100)
        ' Element 99 is the 100th and last requested value. The Single is converted through text
        ' to Integer with rounding, so 3.6 becomes 4.
        ResolvedTotal = data(99).ToString

        varname = "AvgWaiting"
        status = VensimDLLWrapper.vensim_get_data(RunName, varname, "time", data, ftime, 100)
        AvgWaiting = data(99).ToString

        varname = "InQueue"
        status = VensimDLLWrapper.vensim_get_data(RunName, varname, "time", data, ftime, 100)
        InQueue = data(99).ToString
        ' ShowQueue must run after all three fields are read, because it displays every one of
        ' them.
        ShowQueue()

    End Sub

    Private Sub RunModel()
        ' Run the model
        Dim msg As String
        Dim status As Short

        ' Runs the model with the constants Simulate just set; a zero status means the run failed.
        msg = "MENU>RUN"
        status = VensimDLLWrapper.vensim_command(msg)
        If (status = 0) Then
            MessageBox.Show("Error Simulating! Aborting.")
        Else

        End If
    End Sub

    ''' <summary>
    ''' Sets the switch flag and shows the Period controls only while the switch is on, then reruns
    ''' the model with the new setting.
    ''' </summary>
    Private Sub Chk_SwitchIncoming_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chk_SwitchIncoming.CheckedChanged
        If Chk_SwitchIncoming.Checked = True Then
            SwitchIncomingSource = 1
            TB_Period.Visible = True
            lbl_everyclient.Visible = True
            Lbl_minutes.Visible = True
            lbl_units2.Visible = True
        Else
            SwitchIncomingSource = 0
            TB_Period.Visible = False
            lbl_everyclient.Visible = False
            Lbl_minutes.Visible = False
            lbl_units2.Visible = False
        End If
        Simulate()
    End Sub

    ''' <summary>
    ''' Scroll fires repeatedly while the thumb moves, so the model reruns at every step of the
    ''' slider.
    ''' </summary>
    Private Sub TB_Period_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB_Period.Scroll
        Period = TB_Period.Value
        Lbl_minutes.Text = Period.ToString
        Simulate()
    End Sub

    Private Sub TB_StandardDeviation_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB_StandardDeviation.Scroll
        SDResolve = TB_StandardDeviation.Value
        Lbl_SD.Text = SDResolve.ToString
        Simulate()
    End Sub

    ''' <summary>
    ''' Stops any crowd sound before hiding the form, because background playback would otherwise
    ''' continue on the next screen.
    ''' </summary>
    Private Sub Btn_next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_next.Click
        My.Computer.Audio.Stop()
        Me.Hide()
        ModelSelection.ModelSelection_Load1()
        ModelSelection.Show()
    End Sub

    ''' <summary>
    ''' Empty; all setup happens in Services_Load1, which the form's caller invokes.
    ''' </summary>
    Private Sub Services_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Hyperlink_Click(sender As System.Object, e As System.EventArgs) Handles Hyperlink.Click

        ' Opens the link in the system's default browser through the shell.
        Process.Start("http://www.simvendor.example")

    End Sub
End Class
