Imports System.ComponentModel

''' <summary>
''' Start screen: each of the four language buttons calls Choose, which fixes the shared language
''' and model paths and then hands over to ModelSelection.
''' </summary>
Public Class Intro

    ''' <summary>
    ''' 1 Czech, 2 Polish, 3 Slovak, 4 English; every screen reads it to pick its culture.
    ''' </summary>
    Public Shared Language As Integer
    ''' <summary>
    ''' Full paths to the four model files, all Nothing until a language button is pressed; every
    ''' call of Choose sets all four again.
    ''' </summary>
    Public Shared Modelpath As String
    Public Shared Model2path As String
    Public Shared Model3path As String
    Public Shared Model4path As String

    ''' <summary>
    ''' The models ship in the Models folder beside the program.
    ''' </summary>
    Private Sub Choose(ByVal lang As Integer)
        ' The folder comes from the assembly's own location, so the paths do not depend on the
        ' working directory.
        Dim models As String = IO.Path.Combine(IO.Path.GetDirectoryName(GetType(Intro).Assembly.Location), "Models")
        Language = lang
        Modelpath = IO.Path.Combine(models, "Queue.mdl")
        Model2path = IO.Path.Combine(models, "Logistics.mdl")
        Model3path = IO.Path.Combine(models, "Production.mdl")
        Model4path = IO.Path.Combine(models, "PublicSector.mdl")
        ' Language and the paths are set before ModelSelection_Load1 is called and before Show, so
        ' the next screen loads against the new choice.
        Me.Hide()
        ModelSelection.ModelSelection_Load1()
        ModelSelection.Show()
    End Sub

    Private Sub Btn_Czech_Click(sender As Object, e As EventArgs) Handles Btn_Czech.Click
        Choose(1)
    End Sub

    Private Sub Btn_Polish_Click(sender As Object, e As EventArgs) Handles Btn_Polish.Click
        Choose(2)
    End Sub

    Private Sub Btn_Slovak_Click(sender As Object, e As EventArgs) Handles Btn_Slovak.Click
        Choose(3)
    End Sub

    Private Sub Btn_English_Click(sender As Object, e As EventArgs) Handles Btn_English.Click
        Choose(4)
    End Sub

    ''' <summary>
    ''' No cancels the close; Yes runs End, which stops the whole program at once, not just this
    ''' form.
    ''' </summary>
    Public Sub Form_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing
        Beep()
        Dim msg As MsgBoxResult
        msg = MsgBox("Do you really want to close the simulator?", MsgBoxStyle.YesNo)
        If msg = MsgBoxResult.No Then
            e.Cancel = True
        Else
            End
        End If
    End Sub
End Class
