''' <summary>
''' Checks the Trays quiz: picking a tray and pressing Show ticks exactly that tray's instruments,
''' and Test reports either success or the number of wrong items. Reset clears every box, and Test
''' with no tray chosen opens nothing. Ticked turns the checked boxes into a comparable string.
''' </summary>
Public Class TraysTests

    ''' <summary>
    ''' Joins the names of the checked boxes in ordinal order with commas; for example, Bib and
    ''' Mirror ticked give "Bib,Mirror", and none ticked gives an empty string.
    ''' </summary>
    Private Shared Function Ticked(t As DentalHelper.Trays) As String
        Return String.Join(",", t.Controls.OfType(Of CheckBox)().Where(Function(c) c.Checked).Select(Function(c) c.Name).OrderBy(Function(n) n, StringComparer.Ordinal))
    End Function

    ''' <summary>Show ticks exactly the picked tray's instruments and opens no picture; Test then agrees.</summary>
    <Theory>
    <InlineData("Exam", "AirWater,Bib,Explorer,Gauze,Mirror,PeriodontalProbe")>
    <InlineData("Composite", "AirWater,Articulating,Bib,CottonPliers,CottonTip,Dycal,Explorer,Gauze,HVE,Hollenbach,Mirror,NeedleProtector,Packing,Plastic,Saliva,Scissors,Spatula,SpoonExcavator")>
    <InlineData("Amalgam", "AirWater,AmalgamCarrier,AmalgamWell,Articulating,Bib,Burnisher,Cleoid,Condenser,CottonPliers,CottonTip,Dycal,Explorer,Gauze,HVE,Hollenbach,IPC,Matrix,Mirror,NeedleProtector,Saliva,Scissors,Spatula,SpoonExcavator,WallCarver")>
    <InlineData("Endodontic", "AirWater,Articulating,Bib,CottonPliers,CottonTip,Dycal,EndoExplorer,EndoRuler,Explorer,Gauze,HVE,Mirror,NeedleProtector,PeriodontalProbe,Saliva,Spatula,SpoonExcavator,Spreader")>
    Public Sub ShowTicksThatTraysInstruments(tray As String, instruments As String)
        Ui.Run(Sub()
                   Dim menu = Ui.Menu()
                   Dim seen = Ui.Watch(AddressOf menu.Button4.PerformClick,
                                       Sub(f)
                                           Dim t = DirectCast(f, DentalHelper.Trays)
                                           ' Selecting by item works only if the list holds that
                                           ' exact string.
                                           t.ListBoxTray.SelectedItem = tray
                                           t.ShowTray.PerformClick()
                                           ' The instrument lists in the theory data are already
                                           ' in ordinal order, so they match Ticked directly.
                                           Assert.Equal(instruments, Ticked(t))
                                           ' Test opens a message box that Watch records by its
                                           ' text and closes.
                                           t.TestTray.PerformClick()
                                       End Sub)
                   ' Only Trays and one message appeared, so Show opened no pictures.
                   Assert.Equal({"Trays", "Congratulations!!! You got everything correct."}, seen)
               End Sub)
    End Sub

    ''' <summary>Test counts missing and extra items alike; Reset clears every box; with no tray, Test does nothing.</summary>
    <Fact>
    Public Sub TestCountsMistakesResetClearsAndNoTrayDoesNothing()
        Ui.Run(Sub()
                   Dim menu = Ui.Menu()
                   Dim seen = Ui.Watch(AddressOf menu.Button4.PerformClick,
                                       Sub(f)
                                           Dim t = DirectCast(f, DentalHelper.Trays)
                                           t.ListBoxTray.SelectedItem = "Exam"
                                           t.ShowTray.PerformClick()
                                           ' Against the Exam tray this gives one missing item
                                           ' (Mirror) and one extra (Scissors).
                                           t.Mirror.Checked = False
                                           t.Scissors.Checked = True
                                           t.TestTray.PerformClick()
                                           ' Two windows, Trays and the one message, so Test
                                           ' opened a single report.
                                           Assert.Equal(2, Ui.Opened.Count)
                                           For Each box In t.Controls.OfType(Of CheckBox)()
                                               box.Checked = True
                                           Next
                                           t.bReset.PerformClick()
                                           Assert.Equal("", Ticked(t))
                                           ' SelectedIndex -1 leaves no tray chosen; the final
                                           ' list shows this Test opened no second message.
                                           t.ListBoxTray.SelectedIndex = -1
                                           t.TestTray.PerformClick()
                                       End Sub)
                   ' "2 item(s)" counts the one missing item plus the one extra.
                   Assert.Equal({"Trays", "You got 2 item(s) incorrect.  Please try again."}, seen)
               End Sub)
    End Sub
End Class
