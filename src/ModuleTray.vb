''' <summary>
''' module for different trays implementation
''' </summary>
''' <remarks></remarks>
Module ModuleTray
    ''' <summary>
    ''' Each tray array has 31 slots (indices 0 to 30), one per instrument check box in the order
    ''' SetTray and compareTray use, where 1 means the instrument belongs on that tray and 0 means
    ''' it does not; until a setup routine runs every slot holds the Integer default 0.
    ''' </summary>
    Public AmalgamTray(30) As Integer
    Public ExamTray(30) As Integer
    Public CompositeTray(30) As Integer
    Public EndodonticTray(30) As Integer

    ''' <summary>
    ''' Subroutine for set up Amalgam tray
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub AmalgamTraySetup()
        Dim i As Integer
        ' Starts with every instrument on the tray, then removes seven, so 31 - 7 = 24 slots end
        ' as 1; by SetTray's mapping the removed ones are Plastic, Packing, Spreader,
        ' EndoExplorer, PeriodontalProbe, EndoRuler and Glick.
        For i = 0 To 30 Step 1
            AmalgamTray(i) = 1
        Next
        AmalgamTray(7) = 0
        AmalgamTray(9) = 0
        AmalgamTray(11) = 0
        AmalgamTray(12) = 0
        AmalgamTray(13) = 0
        AmalgamTray(23) = 0
        AmalgamTray(24) = 0
    End Sub

    ''' <summary>
    ''' Subroutine for set up Exam tray
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub ExamTraySetup()
        Dim i As Integer
        ' Clears all 31 slots first so only the six set below are 1: Mirror, Explorer,
        ' PeriodontalProbe, Bib, AirWater and Gauze; the order of those six assignments does not
        ' matter.
        For i = 0 To 30 Step 1
            ExamTray(i) = 0
        Next
        ExamTray(4) = 1
        ExamTray(5) = 1
        ExamTray(13) = 1
        ExamTray(15) = 1
        ExamTray(29) = 1
        ExamTray(27) = 1
    End Sub

    ''' <summary>
    ''' Subroutine for set up Composite tray
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub CompositeTraySetup()
        Dim i As Integer
        For i = 0 To 9 Step 1
            CompositeTray(i) = 1
        Next
        ' Zeroing 10 to 30 must come before the 25 to 30 loop, which overwrites part of that range
        ' back to 1; swapping the two loops would leave 25 to 30 at 0.
        For i = 10 To 30 Step 1
            CompositeTray(i) = 0
        Next
        For i = 25 To 30 Step 1
            CompositeTray(i) = 1
        Next
        ' The result is 10 + 6 + 2 = 18 instruments: slots 0 to 9, slots 25 to 30, and Scissors
        ' and Bib.
        CompositeTray(14) = 1
        CompositeTray(15) = 1
    End Sub

    ''' <summary>
    ''' Subroutine for set up Endodontic tray
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub EndodonticTraySetup()
        Dim i As Integer
        ' Same clear-then-set pattern; overlapping ranges below are harmless because every write
        ' after the clear sets 1.
        For i = 0 To 30 Step 1
            EndodonticTray(i) = 0
        Next
        For i = 0 To 6 Step 1
            EndodonticTray(i) = 1
        Next
        For i = 25 To 30 Step 1
            EndodonticTray(i) = 1
        Next
        ' Totals 7 + 6 + 5 = 18 slots set to 1, with Spreader, EndoExplorer, PeriodontalProbe, Bib
        ' and EndoRuler added singly.
        EndodonticTray(23) = 1
        EndodonticTray(15) = 1
        EndodonticTray(13) = 1
        EndodonticTray(12) = 1
        EndodonticTray(11) = 1
    End Sub

    ''' <summary>
    ''' function to set tray
    ''' </summary>
    ''' <param name="myTray">the tray to be filled with image</param>
    ''' <param name="TypeofTray">the array which has the right style of the tray</param>
    ''' <remarks></remarks>
    Public Sub SetTray(ByVal myTray As Trays, ByVal TypeofTray As Array)
        ' Each element, read late-bound from the untyped Array, becomes a CheckState value, so 1
        ' shows as Checked and 0 as Unchecked; this index-to-control order must stay identical to
        ' compareTray's or the answer check compares the wrong boxes.
        myTray.HVE.CheckState = TypeofTray(0)
        myTray.Saliva.CheckState = TypeofTray(1)
        myTray.CottonPliers.CheckState = TypeofTray(2)
        myTray.CottonTip.CheckState = TypeofTray(3)
        myTray.Mirror.CheckState = TypeofTray(4)
        myTray.Explorer.CheckState = TypeofTray(5)
        myTray.SpoonExcavator.CheckState = TypeofTray(6)
        myTray.Plastic.CheckState = TypeofTray(7)
        myTray.Hollenbach.CheckState = TypeofTray(8)
        myTray.Packing.CheckState = TypeofTray(9)
        myTray.Condenser.CheckState = TypeofTray(10)
        myTray.Spreader.CheckState = TypeofTray(11)
        myTray.EndoExplorer.CheckState = TypeofTray(12)
        myTray.PeriodontalProbe.CheckState = TypeofTray(13)
        myTray.Scissors.CheckState = TypeofTray(14)
        myTray.Bib.CheckState = TypeofTray(15)
        myTray.IPC.CheckState = TypeofTray(16)
        myTray.Burnisher.CheckState = TypeofTray(17)
        myTray.WallCarver.CheckState = TypeofTray(18)
        myTray.Cleoid.CheckState = TypeofTray(19)
        myTray.AmalgamWell.CheckState = TypeofTray(20)
        myTray.AmalgamCarrier.CheckState = TypeofTray(21)
        myTray.Matrix.CheckState = TypeofTray(22)
        myTray.EndoRuler.CheckState = TypeofTray(23)
        myTray.Glick.CheckState = TypeofTray(24)
        myTray.Spatula.CheckState = TypeofTray(25)
        myTray.Articulating.CheckState = TypeofTray(26)
        myTray.AirWater.CheckState = TypeofTray(27)
        myTray.NeedleProtector.CheckState = TypeofTray(28)
        myTray.Gauze.CheckState = TypeofTray(29)
        myTray.Dycal.CheckState = TypeofTray(30)
    End Sub

    ''' <summary>
    ''' function to compare user's input of tray with correct tray
    ''' </summary>
    ''' <param name="myTray">the tray added with image</param>
    ''' <param name="TypeofTray">the array which has the right style of the tray</param>
    ''' <remarks></remarks>
    Public Sub compareTray(ByVal myTray As Trays, ByVal TypeofTray As Array)
        Dim compare_Tray(30) As Integer
        Dim difference As Integer = 0
        Dim i As Integer
        ' Converts each box back to an Integer (Unchecked 0, Checked 1, Indeterminate 2), giving
        ' the user's tray in the same index order SetTray writes.
        compare_Tray(0) = myTray.HVE.CheckState
        compare_Tray(1) = myTray.Saliva.CheckState
        compare_Tray(2) = myTray.CottonPliers.CheckState
        compare_Tray(3) = myTray.CottonTip.CheckState
        compare_Tray(4) = myTray.Mirror.CheckState
        compare_Tray(5) = myTray.Explorer.CheckState
        compare_Tray(6) = myTray.SpoonExcavator.CheckState
        compare_Tray(7) = myTray.Plastic.CheckState
        compare_Tray(8) = myTray.Hollenbach.CheckState
        compare_Tray(9) = myTray.Packing.CheckState
        compare_Tray(10) = myTray.Condenser.CheckState
        compare_Tray(11) = myTray.Spreader.CheckState
        compare_Tray(12) = myTray.EndoExplorer.CheckState
        compare_Tray(13) = myTray.PeriodontalProbe.CheckState
        compare_Tray(14) = myTray.Scissors.CheckState
        compare_Tray(15) = myTray.Bib.CheckState
        compare_Tray(16) = myTray.IPC.CheckState
        compare_Tray(17) = myTray.Burnisher.CheckState
        compare_Tray(18) = myTray.WallCarver.CheckState
        compare_Tray(19) = myTray.Cleoid.CheckState
        compare_Tray(20) = myTray.AmalgamWell.CheckState
        compare_Tray(21) = myTray.AmalgamCarrier.CheckState
        compare_Tray(22) = myTray.Matrix.CheckState
        compare_Tray(23) = myTray.EndoRuler.CheckState
        compare_Tray(24) = myTray.Glick.CheckState
        compare_Tray(25) = myTray.Spatula.CheckState
        compare_Tray(26) = myTray.Articulating.CheckState
        compare_Tray(27) = myTray.AirWater.CheckState
        compare_Tray(28) = myTray.NeedleProtector.CheckState
        compare_Tray(29) = myTray.Gauze.CheckState
        compare_Tray(30) = myTray.Dycal.CheckState

        ' Counts positions where the user's state differs from the expected array; for ExamTray,
        ' checking all 31 boxes gives 31 - 6 = 25 mismatches.
        For i = 0 To 30 Step 1
            If compare_Tray(i) <> TypeofTray(i) Then
                difference = difference + 1
            End If
        Next

        ' A zero count means every box matched; otherwise the message reports how many differ, not
        ' which ones.
        If difference = 0 Then
            MsgBox("Congratulations!!! You got everything correct.")
        Else
            MsgBox("You got " & difference & " item(s) incorrect.  Please try again.")
        End If
    End Sub
End Module
