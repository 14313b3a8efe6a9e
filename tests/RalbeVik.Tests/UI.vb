Imports System.Collections.Concurrent
Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs every form test on one thread, the owner of My.Forms' default instances, and drives the
''' controls as a user does.
''' </summary>
Public Module UI

    Private ReadOnly Work As New BlockingCollection(Of Action)
    Private Owner As Thread

    Public Sub Run(ByVal test As Action)
        If Owner Is Nothing Then
            Owner = New Thread(Sub()
                                   For Each job In Work.GetConsumingEnumerable()
                                       job()
                                   Next
                               End Sub)
            Owner.IsBackground = True
            Owner.SetApartmentState(ApartmentState.STA)
            Owner.Start()
        End If
        Dim failure As Exception = Nothing
        Dim done As New ManualResetEventSlim()
        Work.Add(Sub()
                     Try
                         Environment.CurrentDirectory = IO.Path.GetDirectoryName(GetType(UI).Assembly.Location)
                         test()
                     Catch ex As Exception
                         failure = ex
                     Finally
                         done.Set()
                     End Try
                 End Sub)
        done.Wait()
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>
    ''' Starts the program afresh (every screen made anew), shows Intro and presses its language
    ''' button (1 Czech, 2 Polish, 3 Slovak, 4 English).
    ''' </summary>
    Public Sub Start(ByVal language As Integer)
        For Each screen In GetType(MyProject.MyForms).GetProperties().Where(Function(p) GetType(Form).IsAssignableFrom(p.PropertyType))
            screen.SetValue(MyProject.Forms, Nothing)
        Next
        MyProject.Forms.Intro.Show()
        Dim buttons() As Control = {MyProject.Forms.Intro.Btn_Czech, MyProject.Forms.Intro.Btn_Polish,
                                    MyProject.Forms.Intro.Btn_Slovak, MyProject.Forms.Intro.Btn_English}
        Click(buttons(language - 1))
    End Sub

    Public Sub Click(ByVal control As Control)
        Raise(control, "OnClick", EventArgs.Empty)
    End Sub

    Public Sub Slide(ByVal bar As TrackBar, ByVal value As Integer)
        bar.Value = value
        Raise(bar, "OnScroll", EventArgs.Empty)
    End Sub

    ''' <summary>The placeholder pictures are flat colours, each its own: one pixel tells them apart.</summary>
    Public Function Shows(ByVal picture As Image, ByVal expected As Image) As Boolean
        Return picture IsNot Nothing AndAlso CType(picture, Bitmap).GetPixel(0, 0) = CType(expected, Bitmap).GetPixel(0, 0)
    End Function

    Private Sub Raise(ByVal control As Control, ByVal method As String, ByVal e As EventArgs)
        control.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, {GetType(EventArgs)}, Nothing).Invoke(control, {e})
        Application.DoEvents()
    End Sub

    ''' <summary>Closes the form and answers the close question with the button whose text is given.</summary>
    Public Sub CloseAnswering(ByVal form As Form, ByVal answer As String)
        Dim timer As New Windows.Forms.Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   For Each box As Form In Application.OpenForms.Cast(Of Form).ToList()
                                       For Each b In box.Controls.OfType(Of Button)()
                                           If b.Text.Replace("&", "") = answer Then timer.Stop() : b.PerformClick()
                                       Next
                                   Next
                               End Sub
        timer.Start()
        form.Close()
        timer.Stop()
    End Sub
End Module
