''' <summary>
''' Tests the instrument checklist, its picture dialogs and the flashcard deck by driving the
''' program's forms through Ui.Run and Ui.Watch. Each test opens the main menu, clicks a menu
''' button, and lets Watch hand each newly opened window to the next step lambda, closing windows
''' that have no step. The window names Watch returns and the forms gathered in Ui.Opened are what
''' the assertions compare.
''' </summary>
Public Class InstrumentsTests

    ''' <summary>The picture dialog of each check box whose name is not the box's name and "Img".</summary>
    Private Shared ReadOnly Renamed As New Dictionary(Of String, String) From {
        {"SpoonExcavator", "SpoonImg"}, {"Articulating", "ArticulatingPaper"},
        {"PeriodontalProbe", "PerioProbeImg"}, {"NeedleProtector", "NeedlePImg"}}

    ''' <summary>Each tick opens that instrument's own dialog, an untick none; Close closes the checklist.</summary>
    <Fact>
    Public Sub TickingEachInstrumentOpensItsOwnPicture()
        Ui.Run(Sub()
                   Dim menu = Ui.Menu()
                   Ui.Watch(AddressOf menu.Button2.PerformClick,
                            Sub(f)
                                ' Ticks only open pictures while ImgShow is true; the next test
                                ' shows that Trays clears it and the checklist sets it again.
                                Assert.True(menu.ImgShow)
                                Dim boxes = f.Controls.OfType(Of CheckBox)().ToList()
                                Assert.Equal(31, boxes.Count)
                                For Each box In boxes
                                    ' Opened holds every window Watch has seen, so an unchanged
                                    ' count after unticking means no dialog appeared.
                                    Dim count = Ui.Opened.Count
                                    box.Checked = False
                                    Assert.Equal(count, Ui.Opened.Count)
                                    ' Ticking opens the box's picture, which Watch records and
                                    ' closes at once because no step is left for it.
                                    box.Checked = True
                                    ' Example: the Mirror box expects MirrorImg, while
                                    ' SpoonExcavator is looked up in Renamed and expects SpoonImg.
                                    Dim expected = If(Renamed.ContainsKey(box.Name), Renamed(box.Name), box.Name & "Img")
                                    Assert.Equal(expected, Ui.Describe(Ui.Opened.Last()))
                                    ' Unticking again leaves every box clear, which the later
                                    ' Condenser check depends on.
                                    box.Checked = False
                                Next
                                ' A Space typed on the focused Mirror box (WM_CHAR, as the message loop passes it on) is no mnemonic that ticks Condenser.
                                Dim checklist = DirectCast(f, DentalHelper.InstrumentsImg)
                                checklist.Mirror.Focus()
                                checklist.Mirror.PreProcessMessage(Message.Create(checklist.Mirror.Handle, &H102, New IntPtr(AscW(" "c)), IntPtr.Zero))
                                Assert.False(checklist.Condenser.Checked)
                                ' Because the assertion runs inside the step, Watch's timer cannot
                                ' have closed the checklist yet, so a set flag proves bClose
                                ' closed it.
                                Dim closed = False
                                AddHandler f.FormClosing, Sub() closed = True
                                checklist.bClose.PerformClick()
                                Assert.True(closed)
                            End Sub)
                   ' 32 is the checklist itself plus one picture for each of the 31 boxes.
                   Assert.Equal(32, Ui.Opened.Count)
               End Sub)
    End Sub

    <Fact>
    Public Sub InstrumentsShowPicturesAgainAfterTrays()
        Ui.Run(Sub()
                   Dim menu = Ui.Menu()
                   ' Trays gets no step, so Watch closes it at once; opening it is enough to clear
                   ' ImgShow.
                   Ui.Watch(AddressOf menu.Button4.PerformClick)
                   Assert.False(menu.ImgShow)
                   Dim seen = Ui.Watch(AddressOf menu.Button2.PerformClick,
                                       Sub(f)
                                           Dim checklist = DirectCast(f, DentalHelper.InstrumentsImg)
                                           ' Unchecking first makes the next assignment a real
                                           ' change, since setting Checked to its current value
                                           ' raises no CheckedChanged.
                                           checklist.Mirror.Checked = False
                                           checklist.Mirror.Checked = True
                                       End Sub)
                   Assert.True(menu.ImgShow)
                   ' Exactly two windows, the checklist and the Mirror picture, show the tick was
                   ' not suppressed after Trays.
                   Assert.Equal({"InstrumentsImg", "MirrorImg"}, seen)
               End Sub)
    End Sub

    ''' <summary>Function tells the instrument's use; OK and Cancel close with their result.</summary>
    <Theory>
    <InlineData("AmalgamWellImg", "Amalgam Well")>
    <InlineData("ArticulatingPaper", "Articulating Paper Forceps")>
    <InlineData("BibImg", "Bib")>
    <InlineData("PerioProbeImg", "Periodontal Probe")>
    <InlineData("PlasticImg", "Plastic Instrument")>
    <InlineData("WallCarverImg", "Wall Carver")>
    Public Sub PictureDialogTellsItsUseAndCloses(dialog As String, instrument As String)
        Ui.Run(Sub()
                   ' CallByName reads the property of Program.Forms named by the theory data,
                   ' giving that dialog's default instance.
                   Dim picture As Form = CallByName(Program.Forms, dialog, CallType.Get)
                   For Each result In {DialogResult.OK, DialogResult.Cancel}
                       ' The same instance is shown twice, ending once with OK and once with
                       ' Cancel.
                       Dim seen = Ui.Watch(Sub() picture.ShowDialog(),
                                           Sub(f)
                                               ' Button1's message box opens as a second window,
                                               ' and Watch closes it because no step remains, so
                                               ' PerformClick returns.
                                               DirectCast(f.Controls("Button1"), Button).PerformClick()
                                               DirectCast(f.Controls.Find(If(result = DialogResult.OK, "OK_Button", "Cancel_Button"), True).Single(), Button).PerformClick()
                                               Assert.Equal(result, f.DialogResult)
                                           End Sub)
                       ' seen(0) is the dialog's type name and seen(1) is the message text; for
                       ' example "Bib: To protect..." starts with "Bib: To ".
                       Assert.Equal(2, seen.Count)
                       Assert.StartsWith(instrument & ": To ", seen(1))
                   Next
               End Sub)
    End Sub

    ''' <summary>Test Me draws from the whole deck of 34 filled slots, the last card too.</summary>
    <Fact>
    Public Sub TestMeDrawsEveryCardOfTheDeck()
        Ui.Run(Sub()
                   Dim menu = Ui.Menu()
                   ' Button3 opens the Flashcard form; each Button1 click draws a card, and Watch
                   ' records each distinct form once and closes it.
                   Ui.Watch(AddressOf menu.Button3.PerformClick,
                            Sub(f)
                                Dim card = DirectCast(f, DentalHelper.Flashcard).Button1
                                ' The 600 draws only bound the loop; 35 opened windows means the
                                ' flashcard form plus all 34 distinct cards, so drawing stops
                                ' early.
                                For draw = 1 To 600
                                    card.PerformClick()
                                    If Ui.Opened.Count = 35 Then Exit For
                                Next
                            End Sub)
                   Dim deck = DentalHelper.ModuleFlashcard.myFlashcard
                   Assert.Equal(34, deck.Length)
                   ' Dropping the flashcard form and sorting the cards by deck index must rebuild
                   ' the deck exactly, so every slot, the last included, was drawn and nothing
                   ' else opened.
                   Assert.Equal(deck.Cast(Of Form)(), Ui.Opened.Skip(1).OrderBy(Function(c) Array.IndexOf(deck, c)))
               End Sub)
    End Sub
End Class
