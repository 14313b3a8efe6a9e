' A guided tour form: each press of Btn_Story raises a counter and runs the matching step, which
' rewrites the explanatory text, enables one new control and disables the previous one. A timer
' reads the same counter to blink the story button before the first press and then to flash the
' arrow next to the control the current step has just enabled. Logistika1_Load1 resets the counter
' and hides all seven arrows; it has no Handles clause, so it runs only when called. Closing asks
' for confirmation, and Btn_Sim hands over to Logistics2.
Imports system.componentmodel 'aby byl pripojen Cancel(v zaviracim okne) 
Imports System.Threading 'Pro Thread.sleep(xxx) z toho hodnoty v ms

Public Class Logistika1
    ''' <summary>
    ''' number of story button presses; 0 means the tour has not started, 1 to 8 select a step, and
    ''' higher values run no step but keep counting
    ''' </summary>
    Dim clicked As Integer 'promenna clicked
    ''' <summary>
    ''' single flag shared by the button blink and every arrow blink, flipped once per timer tick
    ''' </summary>
    Dim blink As Boolean 'bliknuti

    Public Sub Logistika1_Load1()
        clicked = 0 'nastaveni pocitadla
        Arrow1.Visible = False
        Arrow2.Visible = False
        Arrow3.Visible = False
        Arrow4.Visible = False
        Arrow5.Visible = False
        Arrow6.Visible = False
        Arrow7.Visible = False

    End Sub

    ''' <summary>
    ''' No cancels the close; Yes runs End, which stops the whole application, so hidden forms such
    ''' as Logistics2 end too
    ''' </summary>
    Public Sub Form_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Beep() 'pipnuti
        Dim answer As MsgBoxResult 'okno dotazu
        answer = MsgBox("Do you really want to close the simulator?", MsgBoxStyle.YesNo) 'dotaz
        If (answer = MsgBoxResult.No) Then 'ne vokynko zavirat
            e.Cancel = True
        Else 'ano zavirat program 
            End
        End If

    End Sub

    Private Sub Event1()
        TB_Text.Text = "Simulátor odpovídá na otázku jak se vyvíjí kumulativní zisk firmy."
        ' Sleep blocks the UI thread for 500 ms, so no input or timer ticks are handled during the
        ' pause
        Thread.Sleep(500) 'nastaveni cekani
    End Sub

    Private Sub Event2()
        TB_Text.Text = "Simulátor poskytuje odpověď i na další otázky:"
        ' blank line separating the heading from the list of questions
        TB_Text.AppendText(" " + Environment.NewLine)
        TB_Text.AppendText("Jak se projeví změna doby splatnosti závazků a pohledávek?" + Environment.NewLine)
        TB_Text.AppendText("Funguje lépe udržování minimální zásoby nebo periodické objednávání?" + Environment.NewLine)
        TB_Text.AppendText("Jaký vliv bude mít uplatnění vlivu zákaznické spokojenosti na budoucí objednávky?" + Environment.NewLine)
        Thread.Sleep(500) 'nastaveni cekani
    End Sub

    Private Sub Event3()
        Lbl_regulartext.Text = "Simulace - simuluje vývoj kumulativního zisku firmy při respektování stanovených pravidel pro výši a doplňování zásoby polotovarů."
        ' step 3 makes simulate usable; while clicked is 3 the timer flashes Arrow1 beside it
        BTN_Simulate.Enabled = True
    End Sub


    Private Sub Event4()
        ' the timer stops toggling Arrow1 once clicked leaves 3, so it is hidden here or it could
        ' stay visible
        Arrow1.Visible = False
        Lbl_regulartext.Visible = False

        Lbl_feedbacktext.Visible = True
        Lbl_feedbacktext.Text = "Zpětná vazba - v počtu objednávek výrobků zohlední vliv chyb v dodávkách výrobků. Nespokojený zákazník přejde ke konkurenci."
        ' each step turns off the previous step's control and turns on the one the next arrow
        ' points at, so only one is usable at a time
        BTN_Simulate.Enabled = False
        Check_Feedback.Enabled = True
        Pix_Feedback.Visible = False


    End Sub

    Private Sub Event5()
        Lbl_feedbacktext.Visible = False
        Arrow4.Visible = False
        Lbl_regulartext.Visible = True
        Pix_Feedback.Visible = True

        Lbl_regulartext.Text = "Optimalizace - hledá optimální nastavení výše skladových zásob tak, aby byl maximalizován kumulativní zisk."
        Check_Feedback.Enabled = False
        Btn_Optimize.Enabled = True
    End Sub

    Private Sub Event6()
        Arrow2.Visible = False
        Lbl_regulartext.Text = "Podrobnosti - zobrazí v přehledné tabulce některé údaje, které umožní porovnání scénářů. Tlačítko je přístupné pouze po provedení simulace a optimalizace."
        Btn_Optimize.Enabled = False
        Btn_next.Enabled = True
    End Sub

    Private Sub Event7()
        Arrow3.Visible = False
        Lbl_regulartext.Text = "Objednávky - umožňuje přepínat režimy doplňování zásob."
        Btn_next.Enabled = False
        GB_policy.Enabled = True
    End Sub

    Private Sub Event8()
        Arrow5.Visible = False
        Lbl_regulartext.Text = "Doba splatnosti - táhly lze nastavit dobu splatnosti pohledávek a závazků ve dnech."
        ' with the sliders enabled and the story button hidden, no further presses can happen and
        ' the tour ends at step 8
        GB_policy.Enabled = True
        TB_Payables.Enabled = True
        TB_Receivables.Enabled = True
        Btn_Story.Visible = False

    End Sub


    Private Sub Btn_Story_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Story.Click
        ' the counter is never reset here; for example the third press gives clicked = 3 and only
        ' Event3 runs
        clicked = clicked + 1 'pri kliknuti na tlacitko se inkremetuje promenna


        If (clicked = 1) Then 'prvni cast
            Event1()
        End If

        If (clicked = 2) Then 'druha cast
            Event2()
        End If

        If (clicked = 3) Then 'treti cast
            Event3()
        End If

        If (clicked = 4) Then 'ctvrta cast
            Event4()
        End If

        If (clicked = 5) Then 'pata cast
            Event5()
        End If

        If (clicked = 6) Then 'sesta cast
            Event6()
        End If

        If (clicked = 7) Then
            Event7()
        End If

        If (clicked = 8) Then
            Event8()
        End If

    End Sub


    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' once the tour starts the button stays red; before that it swaps between red and
        ' Gainsboro each tick
        If (clicked > 0) Then
            Btn_Story.BackColor = Color.Red
        Else

            If (blink = True) Then
                Me.Btn_Story.BackColor = Color.Red
                blink = False
                Application.DoEvents()
            Else
                Me.Btn_Story.BackColor = Color.Gainsboro
                blink = True
                Application.DoEvents()
            End If
        End If


        ' the button branch leaves blink alone when clicked > 0, so each arrow block flips it once
        ' per tick and the arrow shows on every other tick
        If (clicked = 3) Then
            If (blink = True) Then
                Arrow1.Visible = True 'sipka na tlacitku simulate
                blink = False
                Application.DoEvents()
            Else 'sypi sipka k tlacitku simulace
                Arrow1.Visible = False
                blink = True
                Application.DoEvents()
            End If
        End If

        If (clicked = 4) Then
            If (blink = True) Then
                Arrow4.Visible = True 'sipka na feedback
                blink = False
                Application.DoEvents()
            Else 'sypi sipka k feedbacku
                Arrow4.Visible = False
                blink = True
                Application.DoEvents()
            End If
        End If

        If (clicked = 5) Then
            If (blink = True) Then
                Arrow2.Visible = True 'sipka na optimize
                blink = False
                Application.DoEvents()
            Else 'sypi sipka k optimize
                Arrow2.Visible = False
                blink = True
                Application.DoEvents()
            End If
        End If

        If (clicked = 6) Then
            If (blink = True) Then
                Arrow3.Visible = True 'sipka na Button Next
                blink = False
                Application.DoEvents()
            Else 'sypi sipka k Button Next
                Arrow3.Visible = False
                blink = True
                Application.DoEvents()
            End If
        End If

        If (clicked = 7) Then
            If (blink = True) Then
                Arrow5.Visible = True 'sipka na Groupbox
                blink = False
                Application.DoEvents()
            Else 'sypi sipka k Groupbox
                Arrow5.Visible = False
                blink = True
                Application.DoEvents()
            End If
        End If

        ' step 8 flashes both slider arrows together; for clicked above 8 no block matches and
        ' nothing blinks
        If (clicked = 8) Then
            If (blink = True) Then
                Arrow6.Visible = True 'sipky od posuvniku
                Arrow7.Visible = True
                blink = False
                Application.DoEvents()
            Else
                Arrow6.Visible = False
                Arrow7.Visible = False
                blink = True
                Application.DoEvents()
            End If
        End If

    End Sub

    ''' <summary>
    ''' hiding instead of closing avoids the Closing prompt; Logistics2_Load is called explicitly
    ''' before Show because it does not run by itself
    ''' </summary>
    Private Sub Btn_Sim_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Sim.Click
        Me.Hide()
        My.Forms.Logistics2.Logistics2_Load()
        My.Forms.Logistics2.Show()
    End Sub



End Class
