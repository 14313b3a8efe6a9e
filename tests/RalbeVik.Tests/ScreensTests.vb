Imports Pictures = RalbeVik.My.Resources.Resources

''' <summary>
''' Tests the production screen Production1 and its diagram screen ProductionCLD, restarting the
''' program through UI.Start each time.
''' </summary>
Public Class ProductionTests

    Private Shared Function Production() As Production1
        UI.Start(4)
        UI.Click(MyProject.Forms.ModelSelection.Lnk_Production)
        Return MyProject.Forms.Production1
    End Function

    <Fact>
    Public Sub OpensFilledAndStaffAndFeedbackChangeTheFigures()
        UI.Run(Sub()
                   Dim screen = Production()
                   Assert.True(screen.Visible)
                   ' Profit is kept as text so it can be compared after workers are set to 60.
                   ' Unticking feedback must bring the order change to 0%.
                   Dim profit = screen.Real_Profit.Text
                   Assert.StartsWith("$", profit)
                   Assert.NotEqual("0%", screen.Change_Orders.Text)
                   UI.Slide(screen.TB_workers, 60)
                   Assert.Equal("60", screen.lbl_workers.Text)
                   Assert.NotEqual(profit, screen.Real_Profit.Text)
                   screen.Chk_Feedback.Checked = False
                   Assert.Equal("0%", screen.Change_Orders.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub GraphLinksShowTheirCaptions()
        UI.Run(Sub()
                   Dim screen = Production()
                   ' lnk_workers shows lbl_people captioned Workers, and clicking lbl_revenue sets
                   ' lbl_numbers to Revenues.
                   UI.Click(screen.lnk_workers)
                   Assert.True(screen.lbl_people.Visible)
                   Assert.Equal("Workers", screen.lbl_people.Text)
                   UI.Click(screen.lbl_revenue)
                   Assert.Equal("Revenues", screen.lbl_numbers.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub RealFigureOpensItsDiagramAndBackReturns()
        UI.Run(Sub()
                   Dim screen = Production()
                   ' Real_Expenses must lead ProductionCLD to CLDExpEN in English. UI.Shows tells
                   ' the flat pictures apart by their top-left pixel.
                   UI.Click(screen.Real_Expenses)
                   Dim diagram = MyProject.Forms.ProductionCLD
                   Assert.True(diagram.Visible)
                   Assert.True(UI.Shows(diagram.BackgroundImage, Pictures.CLDExpEN))
                   UI.Click(diagram.Btn_Back)
                   Assert.True(screen.Visible)
                   ' Back only hid the diagram, so the same instance reopens, and its picture must
                   ' switch to the orders diagram.
                   UI.Click(screen.Real_Orders)
                   Assert.True(UI.Shows(diagram.BackgroundImage, Pictures.CLDDemandEN))
               End Sub)
    End Sub

    <Fact>
    Public Sub DiagramFollowsTheLanguage()
        UI.Run(Sub()
                   ' In Slovak, Pick returns the SK picture. In Czech (1) it falls through to the
                   ' plain one, such as CLD for profit, and Back reads Zpět.
                   UI.Start(3)
                   UI.Click(MyProject.Forms.ModelSelection.Lnk_Production)
                   UI.Click(MyProject.Forms.Production1.Real_CF)
                   Assert.True(UI.Shows(MyProject.Forms.ProductionCLD.BackgroundImage, Pictures.CLDCFSK))
                   UI.Start(1)
                   UI.Click(MyProject.Forms.ModelSelection.Lnk_Production)
                   UI.Click(MyProject.Forms.Production1.Real_Profit)
                   Assert.True(UI.Shows(MyProject.Forms.ProductionCLD.BackgroundImage, Pictures.CLD))
                   Assert.Equal("Zpět", MyProject.Forms.ProductionCLD.Btn_Back.Text)
               End Sub)
    End Sub
End Class

''' <summary>
''' Tests the Services queue screen, which is opened from ModelSelection's PictureBox1.
''' </summary>
Public Class ServicesTests

    <Fact>
    Public Sub OpensFilledAndTheInputsChangeTheQueue()
        UI.Run(Sub()
                   UI.Start(4)
                   UI.Click(MyProject.Forms.ModelSelection.PictureBox1)
                   Dim queue = MyProject.Forms.Services
                   Assert.True(queue.Visible)
                   Assert.False(queue.TB_Period.Visible)
                   ' The three results are joined into one string so that a change in any of them
                   ' is caught once Chk_SwitchIncoming is ticked, and that tick also shows
                   ' TB_Period.
                   Dim random = queue.Lbl_InQueue.Text & "/" & queue.Lbl_AvgWaiting.Text & "/" & queue.Lbl_TotalResolved.Text
                   queue.Chk_SwitchIncoming.Checked = True
                   Assert.True(queue.TB_Period.Visible)
                   Assert.NotEqual(random, queue.Lbl_InQueue.Text & "/" & queue.Lbl_AvgWaiting.Text & "/" & queue.Lbl_TotalResolved.Text)
                   ' A period of 1 must push the queue above 10 clients and put picture P2 in
                   ' Pct_C10.
                   UI.Slide(queue.TB_Period, 1)
                   Assert.Equal("1", queue.Lbl_minutes.Text)
                   Dim crowded = CInt(queue.Lbl_InQueue.Text)
                   Assert.True(crowded > 10)
                   Assert.True(UI.Shows(queue.Pct_C10.BackgroundImage, Pictures.P2))
                   UI.Slide(queue.TB_Period, 15)
                   Dim waiting = queue.Lbl_AvgWaiting.Text
                   ' With the period at 15, a standard deviation of 9 must change the average
                   ' wait.
                   UI.Slide(queue.TB_StandardDeviation, 9)
                   Assert.Equal("9", queue.Lbl_SD.Text)
                   Assert.NotEqual(waiting, queue.Lbl_AvgWaiting.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub ClientPicturesFollowTheQueue()
        UI.Run(Sub()
                   UI.Start(4)
                   UI.Click(MyProject.Forms.ModelSelection.PictureBox1)
                   Dim queue = MyProject.Forms.Services
                   ' At start the queue holds 1 to 8 clients. Slot i shows Blank exactly when i
                   ' exceeds that count; with 3 waiting, for example, Pct_C4 to Pct_C8 are blank.
                   Dim waiting = CInt(queue.Lbl_InQueue.Text)
                   Assert.InRange(waiting, 1, 8)
                   Dim slots() As PictureBox = {queue.Pct_C1, queue.Pct_C2, queue.Pct_C3, queue.Pct_C4, queue.Pct_C5, queue.Pct_C6, queue.Pct_C7, queue.Pct_C8}
                   For i = 1 To 8
                       Assert.Equal(i > waiting, UI.Shows(slots(i - 1).BackgroundImage, Pictures.Blank))
                   Next
                   Assert.True(UI.Shows(queue.Pct_U1.BackgroundImage, Pictures.U1))
               End Sub)
    End Sub
End Class

''' <summary>
''' Tests the public sector screen Public1, which is opened from ModelSelection's PictureBox2.
''' </summary>
Public Class PublicSectorTests

    Private Shared Function City() As Public1
        UI.Start(4)
        UI.Click(MyProject.Forms.ModelSelection.PictureBox2)
        Return MyProject.Forms.Public1
    End Function

    <Fact>
    Public Sub OpensFilledFor2014AndAPolicyChangesTheIndicators()
        UI.Run(Sub()
                   Dim screen = City()
                   Assert.Equal("2014", screen.lbl_rok.Text)
                   Assert.NotEqual("", screen.nr_money.Text)
                   ' At slider position 19, ticking limitcars must change the air figure.
                   UI.Slide(screen.tb_time, 19)
                   Dim air = screen.nr_air.Text
                   screen.limitcars.Checked = True
                   Assert.NotEqual(air, screen.nr_air.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub YearSliderShowsTheYearWithItsColoursAndBand()
        UI.Run(Sub()
                   Dim screen = City()
                   ' The screen starts with PublicSector2 and dark grey figures. Position 12 shows
                   ' the year 2026 with PublicSector1 and blue figures, and position 15 shows
                   ' PublicSector with an olive drab slider.
                   Assert.True(UI.Shows(screen.BackgroundImage, Pictures.PublicSector2))
                   Assert.Equal(Color.DarkGray, screen.nr_people.ForeColor)
                   UI.Slide(screen.tb_time, 12)
                   Assert.Equal("2026", screen.lbl_rok.Text)
                   Assert.True(UI.Shows(screen.BackgroundImage, Pictures.PublicSector1))
                   Assert.Equal(Color.Blue, screen.nr_people.ForeColor)
                   UI.Slide(screen.tb_time, 15)
                   Assert.True(UI.Shows(screen.BackgroundImage, Pictures.PublicSector))
                   Assert.Equal(Color.OliveDrab, screen.tb_time.BackColor)
               End Sub)
    End Sub

    <Fact>
    Public Sub PopulationPolicyMovesThePopulation()
        UI.Run(Sub()
                   Dim screen = City()
                   UI.Slide(screen.tb_time, 19)
                   ' people is a function, so each call reads the figure after the latest radio
                   ' choice. Falling, same and growing must come out in rising order, with the
                   ' label red for falling and green for growing.
                   Dim people = Function() CDbl(screen.nr_people.Text)
                   screen.populationdown.Checked = True
                   Dim falling = people()
                   Assert.Equal(Color.Red, screen.lbl_people.BackColor)
                   screen.populationsame.Checked = True
                   Dim same = people()
                   screen.populatioingrowing.Checked = True
                   Assert.True(falling < same AndAlso same < people())
                   Assert.Equal(Color.Green, screen.lbl_people.BackColor)
               End Sub)
    End Sub

    <Fact>
    Public Sub PictureOpensTheDiagramAndBackReturns()
        UI.Run(Sub()
                   Dim screen = City()
                   ' PictureBox1 opens Public2 with the English diagram, and its Button1 hides it
                   ' and shows Public1 again.
                   UI.Click(screen.PictureBox1)
                   Assert.True(MyProject.Forms.Public2.Visible)
                   Assert.True(UI.Shows(MyProject.Forms.Public2.BackgroundImage, Pictures.PublicSectorCLDEN))
                   UI.Click(MyProject.Forms.Public2.Button1)
                   Assert.True(screen.Visible)
                   Assert.False(MyProject.Forms.Public2.Visible)
               End Sub)
    End Sub
End Class

''' <summary>
''' Checks in a single run that the return buttons of Production1, Services and Public1 each lead
''' back to ModelSelection.
''' </summary>
Public Class BackButtonTests

    <Fact>
    Public Sub EachScreensBackButtonReturnsToTheModelChoice()
        UI.Run(Sub()
                   UI.Start(4)
                   Dim choice = MyProject.Forms.ModelSelection
                   UI.Click(choice.Lnk_Production)
                   UI.Click(MyProject.Forms.Production1.Button1)
                   Assert.True(choice.Visible)
                   UI.Click(choice.PictureBox1)
                   ' On Services, the button that returns is Btn_next.
                   UI.Click(MyProject.Forms.Services.Btn_next)
                   Assert.True(choice.Visible)
                   UI.Click(choice.PictureBox2)
                   UI.Click(MyProject.Forms.Public1.Button1)
                   Assert.True(choice.Visible)
                   Assert.False(MyProject.Forms.Public1.Visible)
               End Sub)
    End Sub
End Class
