Imports System.ComponentModel

Public Class ProductionCLD

    ''' <summary>
    ''' Shows the causal loop diagram of the figure clicked on Production1: 1 revenue, 2 profit,
    ''' 3 expenses, 4 orders; in English for language 4, in Slovak for 3, else the plain one.
    ''' The back button reads as Production1's does in the chosen language.
    ''' </summary>
    Public Sub ProductionCLD_Load1()
        If Intro.Language = 1 Then Btn_Back.Text = "Zpět"
        If Intro.Language = 2 Then Btn_Back.Text = "Powrót"
        If Intro.Language = 3 Then Btn_Back.Text = "Späť"
        If Intro.Language = 4 Then Btn_Back.Text = "Back"
        Select Case Production1.Task_Nr
            Case 1
                Me.BackgroundImage = Pick(My.Resources.CLDCF, My.Resources.CLDCFEN, My.Resources.CLDCFSK)
            Case 2
                Me.BackgroundImage = Pick(My.Resources.CLD, My.Resources.CLDEN, My.Resources.CLDSK)
            Case 3
                Me.BackgroundImage = Pick(My.Resources.CLDExp, My.Resources.CLDExpEN, My.Resources.CLDExpSK)
            Case 4
                Me.BackgroundImage = Pick(My.Resources.CLDDemand, My.Resources.CLDDemandEN, My.Resources.CLDDemandSK)
        End Select
    End Sub

    Private Function Pick(ByVal plain As Image, ByVal english As Image, ByVal slovak As Image) As Image
        If Intro.Language = 4 Then Return english
        If Intro.Language = 3 Then Return slovak
        Return plain
    End Function

    Private Sub Btn_Back_Click(sender As Object, e As EventArgs) Handles Btn_Back.Click
        Me.Hide()
        Production1.Show()
    End Sub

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
