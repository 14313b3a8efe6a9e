''' <summary>
''' Drives the English logistics screens: the four-step story Logistika0, the tour Logistika1, the
''' simulator Logistics2 and the comparison table Logistics3. Lbl_Logistics enters through the
''' story, while Lnk_Logistics, used by Simulator, opens Logistics2 directly. Results are read
''' through Logistics2 after runs, so each test restarts the program with UI.Start first. Optimize
''' stays disabled until a simulation has run, and Btn_next opens the table after Optimize.
''' </summary>
Public Class LogisticsTests

    Private Shared Function Simulator() As Logistics2
        UI.Start(4)
        UI.Click(MyProject.Forms.ModelSelection.Lnk_Logistics)
        Return MyProject.Forms.Logistics2
    End Function

    <Fact>
    Public Sub StoryFourStepsEndOnTheTour()
        UI.Run(Sub()
                   UI.Start(4)
                   UI.Click(MyProject.Forms.ModelSelection.Lbl_Logistics)
                   Dim story = MyProject.Forms.Logistika0
                   Assert.True(story.Visible)
                   Assert.True(story.hideproduct.Visible)
                   Dim textShownUnderTheCover = False
                   ' The queued check runs only when messages are pumped. UI.Click pumps them only
                   ' after the handler returns, when hideproduct is already hidden. So the flag
                   ' can be True only if the Btn_Story handler pumps messages itself while the
                   ' cover is still up and Lbl_text has text.
                   story.BeginInvoke(Sub() textShownUnderTheCover = story.hideproduct.Visible AndAlso story.Lbl_text.Text <> "")
                   UI.Click(story.Btn_Story)
                   Assert.False(story.hideproduct.Visible)
                   Assert.True(textShownUnderTheCover, "the window is drawn between the steps")
                   UI.Click(story.Btn_Story)
                   Assert.False(story.hidematerial.Visible)
                   UI.Click(story.Btn_Story)
                   Assert.False(story.hidenorm.Visible)
                   UI.Click(story.Btn_Story)
                   Assert.False(story.Visible)
                   Assert.True(MyProject.Forms.Logistika1.Visible)
                   UI.Click(MyProject.Forms.Logistika1.Btn_Sim)
                   UI.Click(MyProject.Forms.Logistics2.Btn_Exit)
                   ' No UI.Start runs here, so the story is the same instance; entering it again
                   ' must put the cover back and start over from the first step.
                   UI.Click(MyProject.Forms.ModelSelection.Lbl_Logistics)
                   Assert.True(story.hideproduct.Visible)
                   UI.Click(story.Btn_Story)
                   Assert.False(story.hideproduct.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub TourEnablesEachControlInTurnAndReachesTheSimulator()
        UI.Run(Sub()
                   UI.Start(4)
                   UI.Click(MyProject.Forms.ModelSelection.Lbl_Logistics)
                   For i = 1 To 4
                       UI.Click(MyProject.Forms.Logistika0.Btn_Story)
                   Next
                   Dim tour = MyProject.Forms.Logistika1
                   ' Index i holds the control that must be enabled after click i+1. The first two
                   ' clicks have nothing checked here.
                   Dim steps() As Control = {Nothing, Nothing, tour.BTN_Simulate, tour.Check_Feedback, tour.Btn_Optimize, tour.Btn_next, tour.GB_policy, tour.TB_Payables}
                   For i = 0 To 7
                       UI.Click(tour.Btn_Story)
                       If steps(i) IsNot Nothing Then Assert.True(steps(i).Enabled, "step " & (i + 1))
                       ' For i from 3 to 6 the control of the step before must be disabled again;
                       ' for example, at i=4 Check_Feedback goes off as Btn_Optimize comes on.
                       If i > 2 AndAlso i < 7 Then Assert.False(steps(i - 1).Enabled, "step " & (i + 1))
                   Next
                   Assert.False(tour.Btn_Story.Visible)
                   UI.Click(tour.Btn_Sim)
                   Assert.True(MyProject.Forms.Logistics2.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub SimulateFillsResultsAndEnablesOptimizeAndFeedback()
        UI.Run(Sub()
                   Dim sim = Simulator()
                   Assert.False(sim.Btn_Optimize.Enabled)
                   UI.Click(sim.BTN_Simulate)
                   Assert.True(sim.Btn_Optimize.Enabled)
                   Assert.True(sim.Check_Feedback.Enabled)
                   Assert.True(sim.Lbl_Material.Visible)
                   ' These labels show the last day's stock. The four must sum above zero, and the
                   ' first A picture shows BoxA exactly when A's stock is positive.
                   Dim materials = {sim.Lbl_MaterialA, sim.Lbl_MaterialB, sim.Lbl_MaterialC, sim.Lbl_MaterialD}
                   Assert.True(materials.Sum(Function(l) CDbl(l.Text)) > 0, "the last day shows stock")
                   Assert.Equal(CDbl(sim.Lbl_MaterialA.Text) > 0, UI.Shows(sim.Pix_A1.BackgroundImage, RalbeVik.My.Resources.Resources.BoxA))
                   Assert.Equal(20, Logistics2.MinimalInventoryA)
                   Assert.Equal(100, Logistics2.MaximalInventoryD)
                   Assert.True(Logistics2.TotalExpeditionVA > 0)
               End Sub)
    End Sub

    <Fact>
    Public Sub FeedbackAndOptimumFillTheComparisonTableAndExitReturns()
        UI.Run(Sub()
                   Dim sim = Simulator()
                   UI.Click(sim.BTN_Simulate)
                   Dim baseProfit = Logistics2.CumulativeProfit
                   ' Ticking and unticking feedback with no run between must leave the next plain
                   ' run's profit unchanged.
                   sim.Check_Feedback.Checked = True
                   sim.Check_Feedback.Checked = False
                   UI.Click(sim.BTN_Simulate)
                   Assert.Equal(baseProfit, Logistics2.CumulativeProfit)
                   sim.Check_Feedback.Checked = True
                   UI.Click(sim.Btn_Optimize)
                   Assert.True(sim.Btn_next.Enabled)
                   Assert.True(Logistics2.OCumulativeProfit >= Logistics2.CumulativeProfit)
                   Assert.NotEqual(Logistics2.CumulativeProfit, Logistics2.FCumulativeProfit)
                   UI.Click(sim.Btn_next)
                   Dim table = MyProject.Forms.Logistics3
                   Assert.True(table.Visible)
                   ' Int truncates the profit before the dollar format adds thousands separators,
                   ' so 12345.9 shows as $12,345.
                   Assert.Equal(String.Format("{0:$#,##0}", Int(Logistics2.CumulativeProfit)), table.KZB.Text)
                   Dim cash(61) As Single, days(61) As Single
                   ' The base run's CASHFLOW is read for days 0 to 60, and KZB must equal its
                   ' day-60 value.
                   VensimDLLWrapper.vensim_get_data("Base.vdf", "CASHFLOW", "time", cash, days, 61)
                   Assert.Equal(60.0F, days(60))
                   Assert.Equal(String.Format("{0:$#,##0}", Int(cash(60))), table.KZB.Text)
                   Assert.Equal(String.Format("{0:$#,##0}", Int(Logistics2.FCumulativeProfit)), table.KZF.Text)
                   Assert.Equal(String.Format("{0:$#,##0}", Int(Logistics2.OCumulativeProfit)), table.KZO.Text)
                   Assert.Equal(CStr(Int(Logistics2.OMinimalInventoryA)), table.AOmin.Text)
                   UI.Click(table.Btn_Exit)
                   Assert.True(sim.Visible)
                   UI.Click(sim.Btn_Exit)
                   Assert.True(MyProject.Forms.ModelSelection.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub WithoutFeedbackRunTheFeedbackColumnShowsDash()
        UI.Run(Sub()
                   Dim sim = Simulator()
                   UI.Click(sim.BTN_Simulate)
                   UI.Click(sim.Btn_Optimize)
                   UI.Click(sim.Btn_next)
                   ' With no feedback run, the feedback columns show a dash instead of a figure.
                   Assert.Equal("-", MyProject.Forms.Logistics3.KZF.Text)
                   Assert.Equal("-", MyProject.Forms.Logistics3.AFmin.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub PeriodicPolicyHidesOptimize()
        UI.Run(Sub()
                   Dim sim = Simulator()
                   sim.RB_periodic.Checked = True
                   Assert.False(sim.Btn_Optimize.Visible)
                   sim.RB_minimum.Checked = True
                   Assert.True(sim.Btn_Optimize.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub ReceivablesSliderReachesTheModel()
        UI.Run(Sub()
                   Dim sim = Simulator()
                   UI.Click(sim.BTN_Simulate)
                   Dim atDefault = Logistics2.CumulativeProfit
                   ' Slide sets the value and then raises Scroll. Receivables of 40 must lower the
                   ' profit of the next run.
                   UI.Slide(sim.TB_Receivables, 40)
                   Assert.Equal("40", sim.Lbl_Receivables.Text)
                   UI.Click(sim.BTN_Simulate)
                   Assert.True(Logistics2.CumulativeProfit < atDefault)
               End Sub)
    End Sub
End Class
