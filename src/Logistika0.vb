' Runs a four-step introduction driven by Btn_Story, where the counter clicked picks the step on
' each press. Steps one to three write text into Lbl_text and reveal parts of the diagram with
' short pauses. Step four hides this form and passes control to Logistika1. Btn_Sim skips the
' story and opens Logistics2 instead. Timer1 blinks Btn_Story until the first press, and
' Logistika0_Load1 must be called to reset the form, since the Load handler is empty.
Imports System.ComponentModel
Public Class Logistika0

    ''' <summary>
    ''' Counts Btn_Story presses since the last reset: values 1 to 4 select a step, and any higher
    ''' value does nothing.
    ''' </summary>
    Dim clicked As Integer
    ''' <summary>
    ''' Flips on each Timer1 tick while clicked is 0, so the button colour alternates.
    ''' </summary>
    Dim blink As Boolean

    ''' <summary>
    ''' Double buffering with all painting done in WM_PAINT reduces flicker as the cover boxes and
    ''' labels change visibility, and UpdateStyles applies the new styles.
    ''' </summary>
    Private Sub PreVentFlicker()
        With Me
            .SetStyle(ControlStyles.OptimizedDoubleBuffer, True)
            .SetStyle(ControlStyles.UserPaint, True)
            .SetStyle(ControlStyles.AllPaintingInWmPaint, True)
            .UpdateStyles()
        End With
    End Sub

    Sub Form_Closing(ByVal sender As System.Object, Byval e As _
    System.ComponentModel.CancelEventArgs) Handles Me.Closing

        Beep()
        Dim result As MsgBoxResult = MsgBox("Do you really want to close the simulator?", _
           MsgBoxStyle.YesNo)
        ' Answering No keeps the form open. Yes runs End, which stops the whole program at once,
        ' including hidden forms such as Logistika1 and Logistics2.
        If result = MsgBoxResult.No Then
            e.Cancel = True
        Else
            End
        End If
    End Sub

    ''' <summary>
    ''' Restores the starting state: the white boxes cover the diagram, the part labels are
    ''' hidden and clicked is back at 0.
    ''' </summary>
    Sub Logistika0_Load1()

        PreVentFlicker()
        ' Resetting to 0 also restarts the blinking in Timer1_Tick and lets the story run again
        ' from step one.
        clicked = 0

        '' Vychozi hodnoty pro udalost Udalost1 ''
        Lbl_Alpha.Visible = False
        lbl_beta.Visible = False
        lbl_gama.Visible = False
        hideproduct.Visible = True

        hidematerial.Visible = True
        hidenorm.Visible = True


        '' Vychozi hodnoty pro udalost Udalost2 ''
        lbl_A.Visible = False
        lbl_B.Visible = False
        lbl_c.Visible = False
        lbl_d.Visible = False


    End Sub


    ''Vytvoreni udalosti Udalost1 pri zmacknuti tlacitka Btn_Story_Click''' 
    Private Sub Event1()

        Lbl_text.Text = "Firma vyrábí výrobky ALFA, BETA a GAMA, na základě závazných objednávek svých klientů. Doba výroby činí 3 dny."

        ' DoEvents repaints the new text before Sleep blocks the UI thread for half a second.
        ' Without it, all the changes would appear together when the handler returns.
        Application.DoEvents()
        System.Threading.Thread.Sleep(500)
        ''Milisekundy 500 = 0,5 sekundy''
        hideproduct.Visible = False

        Application.DoEvents()
        System.Threading.Thread.Sleep(500)
        ''Milisekundy 500 = 0,5 sekundy''
        Lbl_Alpha.Visible = True
        lbl_beta.Visible = True
        lbl_gama.Visible = True

    End Sub

    '''''Vytvoreni udalosti Udalost2 pri zmacknuti tlacitka Btn_Story_Click''' 

    Private Sub Event2()

        Lbl_text.Text = "Výrobky jsou vyrobeny z polotovarů A, B, C, D."
        Lbl_text.AppendText(" " & Environment.NewLine)

        Lbl_text.AppendText("Vnitřní předpis firmy připouští dvojí způsob doplňování zásob:" & Environment.NewLine)
        Lbl_text.AppendText("1. maximální výše zásob je 100 kusů za každý polotovar a na tuto výši se doplňuje vždy při poklesu zásoby na 20 kusů (udržovat minimum)" & Environment.NewLine)
        Lbl_text.AppendText("2. jednou měsíčně se doplní zásoby ve skladu podle průměrné spotřeby za předcházející období (periodické). Firma ale nemá cizí zdroje, proto může nakoupit pouze do výše zůstatku svých finančních zdrojů." & Environment.NewLine)

        Application.DoEvents()
        System.Threading.Thread.Sleep(500)
        ''Milisekundy 500 = 0,5 sekundy''

        hidematerial.Visible = False
        Application.DoEvents()
        System.Threading.Thread.Sleep(500)
        ''Milisekundy 500 = 0,5 sekundy''

        lbl_A.Visible = True
        lbl_B.Visible = True
        lbl_c.Visible = True
        lbl_d.Visible = True

    End Sub

    '''''Vytvoreni udalosti Udalost3 pri zmacknuti tlacitka Btn_Story_Click''' 
    Private Sub Event3()

        Lbl_text.Text = "Výrobky jsou z polotovarů vyráběny podle pevného předpisu, neexistuje výrobní odpad."

        Application.DoEvents()
        System.Threading.Thread.Sleep(500)
        ''Milisekundy 500 = 0,5 sekundy''

        hidenorm.Visible = False


    End Sub

    '''''Vytvoreni udalosti Udalost4 pri zmacknuti tlacitka Btn_Story_Click''' 
    Private Sub Event4()
        ' Hide keeps this form alive for a later return. Logistika1_Load1 runs before Show.
        Me.Hide()
        Logistika1.Logistika1_Load1()
        Logistika1.Show()
    End Sub

    Private Sub Btn_Story_Click(sender As Object, e As EventArgs) Handles Btn_Story.Click

        ' For example, the third press makes clicked 3 and runs Event3, while a fifth press gives
        ' 5, which matches no step.
        clicked = clicked + 1
        If clicked = 1 Then Event1()
        If clicked = 2 Then Event2()
        If clicked = 3 Then Event3()
        If clicked = 4 Then Event4()

    End Sub

    Private Sub Logistika0_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        ' After the first press the button stays red. Before that it alternates between red and
        ' Gainsboro on each tick.
        If clicked > 0 Then
            Btn_Story.BackColor = Color.Red
            Exit Sub
        End If

        If blink = True Then
            Btn_Story.BackColor = Color.Red
            blink = False
            Application.DoEvents()

        Else
            Btn_Story.BackColor = Color.Gainsboro
            blink = True
            Application.DoEvents()

        End If

    End Sub

    Private Sub Btn_Sim_Click(sender As Object, e As EventArgs) Handles Btn_Sim.Click

        ' clicked is left unchanged, so returning to this form continues the story where it
        ' stopped.
        Me.Hide()
        Logistics2.Logistics2_Load()
        Logistics2.Show()

    End Sub
End Class
