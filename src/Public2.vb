Imports System.Globalization
Public Class Public2
    ''' <summary>
    ''' Hides this form and calls Public1_Load1 on Public1 before showing it, so Public1 is set up
    ''' again each time the user returns to it.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Hide()
        Public1.Public1_Load1()
        Public1.Show()
    End Sub

    Public Sub Form_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Beep()
        Dim msg As MsgBoxResult
        ' Answering No cancels the close; Yes runs End, which stops the whole application rather
        ' than only this form.
        msg = MsgBox("Do you really want to close the simulator?", MsgBoxStyle.YesNo)
        If msg = MsgBoxResult.No Then
            e.Cancel = True
        Else
            End
        End If
    End Sub

    Private Sub ChangeLanguage1(ByVal lang1 As String) 'for some nongroupedboxes
        ' Only the form's direct child controls are visited, so controls nested inside containers
        ' keep their current text.
        For Each ctrl As Control In Me.Controls
            Dim res1 As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Public2))
            res1.ApplyResources(ctrl, ctrl.Name, New System.Globalization.CultureInfo(lang1))
        Next
    End Sub

    Private Sub Public2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Language codes 1 to 4 map to Czech, Polish, Slovak and English; Polish keeps the default
        ' background, and any other code leaves the form unchanged.
        If Intro.Language = 1 Then
            ChangeLanguage1("cs-CZ")
            Me.BackgroundImage = My.Resources.PublicSectorCLD
        End If
        If Intro.Language = 2 Then
            ChangeLanguage1("pl-PL")
        End If
        If Intro.Language = 3 Then
            ChangeLanguage1("sk-SK")
            Me.BackgroundImage = My.Resources.PublicSectorCLDSK
        End If
        If Intro.Language = 4 Then
            ChangeLanguage1("en-US")
            Me.BackgroundImage = My.Resources.PublicSectorCLDEN
        End If
    End Sub

    Private Sub Hyperlink_Click(sender As Object, e As EventArgs) Handles Hyperlink.Click
        System.Diagnostics.Process.Start("http://www.simulator-vendor.example")
    End Sub
End Class
