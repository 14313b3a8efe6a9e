''' <summary>
''' Checks that the language button pressed on Intro decides the texts of later screens:
''' ModelSelection's labels, the Logistics2 button, group box and radio button, and the Public1
''' group box and radio button. Each UI.Start remakes every form, so each run begins from freshly
''' built screens.
''' </summary>
Public Class LanguageTests

    <Fact>
    Public Sub ChosenLanguageShowsItsTextsAndEnglishShowsEnglishAgain()
        UI.Run(Sub()
                   UI.Start(1)
                   Dim choice = MyProject.Forms.ModelSelection
                   Assert.Equal("Výroba", choice.Lbl_Production.Text)
                   Assert.Equal("Veřejný sektor", choice.lbl_Government.Text)
                   ' English is pressed without a restart, so the ModelSelection instance already
                   ' shown and held in choice must be rewritten in place.
                   MyProject.Forms.Intro.Show()
                   UI.Click(MyProject.Forms.Intro.Btn_English)
                   Assert.Equal("Production", choice.Lbl_Production.Text)
                   ' UI.Start remakes the default forms, so the new instance is read from
                   ' MyProject.Forms again instead of through choice.
                   UI.Start(2)
                   Assert.Equal("Produkcja", MyProject.Forms.ModelSelection.Lbl_Production.Text)
                   UI.Start(3)
                   Assert.Equal("Verejný sektor", MyProject.Forms.ModelSelection.lbl_Government.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub GroupBoxAndItsControlsAreTranslatedToo()
        UI.Run(Sub()
                   UI.Start(3)
                   UI.Click(MyProject.Forms.ModelSelection.Lnk_Logistics)
                   Dim sim = MyProject.Forms.Logistics2
                   Assert.Equal("Simulovať", sim.BTN_Simulate.Text)
                   Assert.Equal("Objednávky", sim.Groupbox1.Text)
                   Assert.Equal("udržiavať minimum", sim.RB_minimum.Text)
                   ' Exit on Logistics2 leads back to ModelSelection, whose PictureBox2 opens
                   ' Public1.
                   UI.Click(sim.Btn_Exit)
                   UI.Click(MyProject.Forms.ModelSelection.PictureBox2)
                   Assert.Equal("Obyvateľstvo", MyProject.Forms.Public1.GroupBox1.Text)
                   Assert.Equal("Počet obyvateľov klesá", MyProject.Forms.Public1.populationdown.Text)
               End Sub)
    End Sub
End Class
