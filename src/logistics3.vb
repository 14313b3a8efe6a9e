' Displays the results of one simulation run, taken from values held on Logistics2, in three
' columns per metric: a base value, an F-prefixed value and an O-prefixed value. The F column is
' filled only when Logistics2.Feedback is 1, and shows "-" otherwise. Logistics3_Load1 must be
' called to translate the controls and fill the labels, because the Load event handler does
' nothing. The exit button hides this form and shows Logistics2 again, while closing the window
' asks whether to end the whole program.
Option Explicit On

Imports System.Globalization
Imports System.ComponentModel
Imports System.Windows.Forms

Public Class Logistics3

    ''' <summary>
    ''' Any Intro.Language value other than 1 to 4 leaves the control texts as designed, but the
    ''' data is still shown.
    ''' </summary>
    Public Sub Logistics3_Load1()

        If Intro.Language = 1 Then ChangeLanguage("cs-CZ")
        If Intro.Language = 2 Then ChangeLanguage("pl-PL")
        If Intro.Language = 3 Then ChangeLanguage("sk-SK")
        If Intro.Language = 4 Then ChangeLanguage("en-US")
        ShowData()

    End Sub

    ' Language settings
    Private Sub ChangeLanguage(ByVal lang As String)
        ' Only the form's direct child controls are visited, so text on controls nested inside
        ' containers is not re-localized here.
        Dim con As Control
        Dim res As ComponentResourceManager
        For Each con In Controls
            res = New System.ComponentModel.ComponentResourceManager(GetType(Logistics3))
            ' Resources are looked up by each control's Name, so a control renamed in the designer
            ' without matching resource entries keeps its current text.
            res.ApplyResources(con, con.Name, New CultureInfo(lang))
        Next con

    End Sub

    'Data After One Run
    Private Sub ShowData()
        ' Int converts the string back to a number and rounds it down, so 12.7 shows as 12 and
        ' -3.2 shows as -4.
        ABmin.Text = Int(Logistics2.MinimalInventoryA.ToString)
        ' The same Feedback test is repeated for every metric, so each F label shows "-" whenever
        ' Feedback is not 1.
        If Logistics2.Feedback = 1 Then
            AFmin.Text = Int(Logistics2.FMinimalInventoryA.ToString)
        Else
            AFmin.Text = "-"
        End If
        AOmin.Text = Int(Logistics2.OMinimalInventoryA.ToString)

        BBmin.Text = Int(Logistics2.MinimalInventoryB.ToString)
        If Logistics2.Feedback = 1 Then
            BFmin.Text = Int(Logistics2.FMinimalInventoryB.ToString)
        Else
            BFmin.Text = "-"
        End If
        BOmin.Text = Int(Logistics2.OMinimalInventoryB.ToString)

        CBmin.Text = Int(Logistics2.MinimalInventoryC.ToString)
        If Logistics2.Feedback = 1 Then
            CFmin.Text = Int(Logistics2.FMinimalInventoryC.ToString)
        Else
            CFmin.Text = "-"
        End If
        COmin.Text = Int(Logistics2.OMinimalInventoryC.ToString)

        DBmin.Text = Int(Logistics2.MinimalInventoryD.ToString)
        If Logistics2.Feedback = 1 Then
            DFmin.Text = Int(Logistics2.FMinimalInventoryD.ToString)
        Else
            DFmin.Text = "-"
        End If
        DOmin.Text = Int(Logistics2.OMinimalInventoryD.ToString)

        ABmax.Text = Int(Logistics2.MaximalInventoryA.ToString)
        If Logistics2.Feedback = 1 Then
            AFmax.Text = Int(Logistics2.FMaximalInventoryA.ToString)
        Else
            AFmax.Text = "-"
        End If
        AOmax.Text = Int(Logistics2.OMaximalInventoryA.ToString)

        BBmax.Text = Int(Logistics2.MaximalInventoryB.ToString)
        If Logistics2.Feedback = 1 Then
            BFmax.Text = Int(Logistics2.FMaximalInventoryB.ToString)
        Else
            BFmax.Text = "-"
        End If
        BOmax.Text = Int(Logistics2.OMaximalInventoryB.ToString)

        CBmax.Text = Int(Logistics2.MaximalInventoryC.ToString)
        If Logistics2.Feedback = 1 Then
            CFmax.Text = Int(Logistics2.FMaximalInventoryC.ToString)
        Else
            CFmax.Text = "-"
        End If
        COmax.Text = Int(Logistics2.OMaximalInventoryC.ToString)

        DBmax.Text = Int(Logistics2.MaximalInventoryD.ToString)
        If Logistics2.Feedback = 1 Then
            DFmax.Text = Int(Logistics2.FMaximalInventoryD.ToString)
        Else
            DFmax.Text = "-"
        End If
        DOmax.Text = Int(Logistics2.OMaximalInventoryD.ToString)

        VAB.Text = Int(Logistics2.TotalExpeditionVA.ToString)
        If Logistics2.Feedback = 1 Then
            VAF.Text = Int(Logistics2.FTotalExpeditionVA.ToString)
        Else
            VAF.Text = "-"
        End If
        VAO.Text = Int(Logistics2.OTotalExpeditionVA.ToString)

        VBB.Text = Int(Logistics2.TotalExpeditionVB.ToString)
        If Logistics2.Feedback = 1 Then
            VBF.Text = Int(Logistics2.FTotalExpeditionVB.ToString)
        Else
            VBF.Text = "-"
        End If
        VBO.Text = Int(Logistics2.OTotalExpeditionVB.ToString)

        VCB.Text = Int(Logistics2.TotalExpeditionVC.ToString)
        If Logistics2.Feedback = 1 Then
            VCF.Text = Int(Logistics2.FTotalExpeditionVC.ToString)
        Else
            VCF.Text = "-"
        End If
        VCO.Text = Int(Logistics2.OTotalExpeditionVC.ToString)

        ' The custom format puts a literal dollar sign before a grouped whole number, so 1234567.8
        ' becomes 1234567 and then "$1,234,567".
        KZB.Text = String.Format("{0:$#,##0}", Int(Logistics2.CumulativeProfit))
        If Logistics2.Feedback = 1 Then
            KZF.Text = String.Format("{0:$#,##0}", Int(Logistics2.FCumulativeProfit.ToString))
        Else
            KZF.Text = "-"
        End If
        KZO.Text = String.Format("{0:$#,##0}", Int(Logistics2.OCumulativeProfit.ToString))

        DOZB.Text = Int(Logistics2.InventoryTurnoverRatio.ToString)
        If Logistics2.Feedback = 1 Then
            DOZF.Text = Int(Logistics2.FInventoryTurnoverRatio.ToString)
        Else
            DOZF.Text = "-"
        End If
        DOZO.Text = Int(Logistics2.OInventoryTurnoverRatio.ToString)

        ' The built format is "0.0000000", which rounds to seven decimals instead of truncating,
        ' so 0.5 shows as "0.5000000".
        OZB.Text = Logistics2.InventoryTurnover.ToString("0." & New String("0", 7))
        If Logistics2.Feedback = 1 Then
            OZF.Text = Logistics2.FInventoryTurnover.ToString("0." & New String("0", 7))
        Else
            OZF.Text = "-"
        End If
        OZO.Text = Logistics2.OInventoryTurnover.ToString("0." & New String("0", 7))
    End Sub

    Private Sub Btn_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Exit.Click
        ' Hiding instead of closing keeps this form alive and avoids triggering the Closing prompt
        ' below.
        Me.Hide()
        Logistics2.Show()
    End Sub

    Public Sub Form_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) _
      Handles MyBase.Closing

        Dim Answer As MsgBoxResult
        Beep()
        Answer = MsgBox("Do you really want to close the simulator?", MsgBoxStyle.YesNo)

        ' Answering No cancels the close, while Yes runs End, which stops the whole application at
        ' once rather than returning to another form.
        If Answer = MsgBoxResult.No Then
            e.Cancel = True
        Else
            End

        End If

    End Sub

    ''' <summary>
    ''' This handler is empty, so the labels stay unfilled until Logistics3_Load1 runs.
    ''' </summary>
    Private Sub Logistics3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Hyperlink_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Hyperlink.Click
        ' Opens the address with the system's default handler for web links.
        System.Diagnostics.Process.Start("http://www.simulator-vendor.example")
    End Sub

  
End Class
