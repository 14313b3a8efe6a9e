' A menu form that sends the user to one of several other forms and can switch the language of its
' controls. Setup runs through ModelSelection_Load1 and not the Load event, which is empty: it
' enables double buffering and applies a culture chosen by Intro.Language. Each click handler
' hides this form, runs the target form's setup method, then shows that form. Closing asks for
' confirmation.
Imports System.ComponentModel
Imports System.Globalization
Imports System.Resources

Public Class ModelSelection

    ''' <summary>
    ''' Must be called before the form is shown; Intro.Language values outside 1 to 4 keep the
    ''' designer's default text.
    ''' </summary>
    Public Sub ModelSelection_Load1()

        PreVentFlicker()

        If Intro.Language = 1 Then
            ChangeLanguage("cs-CZ")
        End If

        If Intro.Language = 2 Then
            ChangeLanguage("pl-PL")
        End If

        If Intro.Language = 3 Then
            ChangeLanguage("sk-SK")
        End If

        If Intro.Language = 4 Then
            ChangeLanguage("en-US")
        End If

    End Sub

    Private Sub PreVentFlicker()
        With Me
            .SetStyle(ControlStyles.OptimizedDoubleBuffer, True)
            .SetStyle(ControlStyles.UserPaint, True)
            .SetStyle(ControlStyles.AllPaintingInWmPaint, True)
            ' The styles set above only take effect after UpdateStyles.
            .UpdateStyles()
        End With
    End Sub

    ''' <summary>
    ''' Only the form's direct child controls are iterated, and resources are matched to each
    ''' control by its Name.
    ''' </summary>
    Private Sub ChangeLanguage(ByVal lang As String)
        For Each c As Control In Me.Controls
            ' A new manager is built for each control, and each one reads the resources of the
            ' ModelSelection type.
            Dim resources As ComponentResourceManager = New ComponentResourceManager(GetType(ModelSelection))
            resources.ApplyResources(c, c.Name, New CultureInfo(lang))
        Next
    End Sub

    Private Sub Lnk_Logistics_Click(sender As Object, e As EventArgs) Handles Lnk_Logistics.Click
        Me.Hide()
        Logistics2.Logistics2_Load()
        Logistics2.Show()
    End Sub

    Private Sub Lbl_Logistics_Click(sender As Object, e As EventArgs) Handles Lbl_Logistics.Click
        Me.Hide()
        Logistika0.Logistika0_Load1()
        Logistika0.Show()
    End Sub

    Private Sub Lnk_Production_Click(sender As Object, e As EventArgs) Handles Lnk_Production.Click
        Me.Hide()
        Production1.Production1_Load1()
        Production1.Show()
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Me.Hide()
        Services.Services_Load1()
        Services.Show()
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        Me.Hide()
        Public1.Public1_Load1()
        Public1.Show()
    End Sub

    Private Sub ModelSelection_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
    Public Sub Form_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing
        Beep()
        Dim msg As MsgBoxResult
        msg = MsgBox("Do you really want to close the simulator?", MsgBoxStyle.YesNo)
        If msg = MsgBoxResult.No Then
            ' Answering No cancels the close, so the form stays open.
            e.Cancel = True
        Else
            End
        End If
    End Sub

    Private Sub Hyperlink_Click(sender As Object, e As EventArgs) Handles Hyperlink.Click
        ' Opens the web address with the system's default handler.
        System.Diagnostics.Process.Start("http://www.simulator-vendor.example")
    End Sub
End Class
