''' <summary>
''' Checks that Charting and Procedures open their lessons, that the chart colouring screen shows
''' one diagram at a time, and that every lesson dialog closes with the result of OK or Cancel. Each
''' test drives clicks through Ui.Watch and compares the window names it returns, in order of
''' opening.
''' </summary>
Public Class LessonTests

    <Fact>
    Public Sub ChartTerminologyOpensToothChart()
        Ui.Run(Sub()
                   Dim menu = Ui.Menu()
                   ' Button5 opens ToothCharting, and its Button1 opens ToothChart, which Watch
                   ' closes because only one step was given.
                   Dim seen = Ui.Watch(AddressOf menu.Button5.PerformClick,
                                       Sub(f) DirectCast(f, DentalHelper.ToothCharting).Button1.PerformClick())
                   Assert.Equal({"ToothCharting", "ToothChart"}, seen)
               End Sub)
    End Sub

    ''' <summary>Charting opens on the plain diagram; each button shows only its own; Reset goes back.</summary>
    <Fact>
    Public Sub ChartColoringShowsOneDiagramPerButton()
        Ui.Run(Sub()
                   Dim menu = Ui.Menu()
                   ' The first step goes to ToothCharting and the second to the ChartColoring form
                   ' that its Button2 opens.
                   Dim seen = Ui.Watch(AddressOf menu.Button5.PerformClick,
                                       Sub(f) DirectCast(f, DentalHelper.ToothCharting).Button2.PerformClick(),
                                       Sub(f)
                                           ' Single throws unless exactly one PictureBox is
                                           ' visible, so this also checks that no two diagrams
                                           ' show together.
                                           Dim shown = Function() f.Controls.OfType(Of PictureBox)().Single(Function(p) p.Visible).Name
                                           Assert.Equal("PictureOrig", shown())
                                           Dim buttons = f.Controls.OfType(Of Button)().ToList()
                                           ' Nine buttons: eight diagram buttons plus Reset.
                                           Assert.Equal(9, buttons.Count)
                                           For Each b In buttons.Where(Function(x) x.Text <> "Reset")
                                               b.PerformClick()
                                               ' A button's Text selects its picture: Text X
                                               ' requires PictureX to be the only visible one.
                                               Assert.Equal("Picture" & b.Text, shown())
                                           Next
                                           buttons.Single(Function(x) x.Text = "Reset").PerformClick()
                                           Assert.Equal("PictureOrig", shown())
                                       End Sub)
                   Assert.Equal({"ToothCharting", "ChartColoring"}, seen)
               End Sub)
    End Sub

    <Fact>
    Public Sub ProceduresOpenTheirOwnLessons()
        Ui.Run(Sub()
                   Dim menu = Ui.Menu()
                   Dim seen = Ui.Watch(AddressOf menu.Button7.PerformClick,
                                       Sub(f)
                                           Dim p = DirectCast(f, DentalHelper.Procedures)
                                           p.Button1.PerformClick()
                                           p.Button2.PerformClick()
                                           ' Watch closes each dialog before the next click runs,
                                           ' so the three lessons appear in click order.
                                           p.Button3.PerformClick()
                                       End Sub)
                   Assert.Equal({"Procedures", "Syringe", "AmalgamProcedure", "CompositeProcedure"}, seen)
               End Sub)
    End Sub

    <Theory>
    <InlineData("OK_Button", DialogResult.OK)>
    <InlineData("Cancel_Button", DialogResult.Cancel)>
    Public Sub LessonsCloseWithOkAndCancel(button As String, result As DialogResult)
        Ui.Run(Sub()
                   ' Both theory cases use this loop: every lesson is shown modally and closed by
                   ' the given button.
                   For Each name In {"ToothChart", "ToothAnatomy", "DentalBurs", "Syringe", "AmalgamProcedure", "CompositeProcedure"}
                       Dim lesson As Form = CallByName(Program.Forms, name, CallType.Get)
                       Dim shown As DialogResult
                       Ui.Watch(Sub() shown = lesson.ShowDialog(),
                                Sub(f)
                                    DirectCast(f.Controls.Find(button, True).Single(), Button).PerformClick()
                                    Assert.Equal(result, f.DialogResult)
                                End Sub)
                       ' ShowDialog must return the same result the button set on the form.
                       Assert.Equal(result, shown)
                   Next
               End Sub)
    End Sub
End Class
