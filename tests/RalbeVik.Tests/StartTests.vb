''' <summary>
''' Checks the English start: Intro hides, ModelSelection shows English labels, Language is 4 and
''' the file at Model2path exists. Answering No to the close question must leave ModelSelection
''' open, with UI.CloseAnswering pressing the message box's No button.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub EnglishButtonShowsTheModelChoice()
        UI.Run(Sub()
                   UI.Start(4)
                   Assert.False(MyProject.Forms.Intro.Visible)
                   Assert.True(MyProject.Forms.ModelSelection.Visible, "shown")
                   Assert.Equal(4, Intro.Language)
                   Assert.True(IO.File.Exists(Intro.Model2path), Intro.Model2path)
                   Assert.Equal("Production", MyProject.Forms.ModelSelection.Lbl_Production.Text)
                   Assert.Equal("Public sector", MyProject.Forms.ModelSelection.lbl_Government.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub AnsweringNoKeepsTheScreen()
        UI.Run(Sub()
                   UI.Start(4)
                   UI.CloseAnswering(MyProject.Forms.ModelSelection, "No")
                   Assert.True(MyProject.Forms.ModelSelection.Visible)
               End Sub)
    End Sub
End Class
