''' <summary>
''' Form of named check boxes plus a list box naming one of four trays. TestTray and ShowTray use
''' the same dispatch on the list box text. Each runs that tray's setup routine first. It then
''' passes this form together with the tray to compareTray or SetTray. bReset unticks the check
''' boxes so the form starts from empty before another attempt.
''' </summary>
Public Class Trays

    Private Sub Trays_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Form1's default instance is reached directly, so each time this form loads it clears
        ' ImgShow on that shared instance.
        Form1.ImgShow = False

    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    ''' <summary>
    ''' Every tray check box is set to Unchecked, including ones already clear, so any mix of ticks
    ''' returns to empty. WinForms raises CheckedChanged only for boxes whose state actually
    ''' changes.
    ''' </summary>
    Private Sub bReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bReset.Click
        EndoExplorer.CheckState = CheckState.Unchecked
        Mirror.CheckState = CheckState.Unchecked
        Gauze.CheckState = CheckState.Unchecked
        Explorer.CheckState = CheckState.Unchecked
        AirWater.CheckState = CheckState.Unchecked
        PeriodontalProbe.CheckState = CheckState.Unchecked
        HVE.CheckState = CheckState.Unchecked
        CottonPliers.CheckState = CheckState.Unchecked
        CottonTip.CheckState = CheckState.Unchecked
        NeedleProtector.CheckState = CheckState.Unchecked
        Cleoid.CheckState = CheckState.Unchecked
        Condenser.CheckState = CheckState.Unchecked
        Spreader.CheckState = CheckState.Unchecked
        Spatula.CheckState = CheckState.Unchecked
        Condenser.CheckState = CheckState.Unchecked
        Spreader.CheckState = CheckState.Unchecked
        Saliva.CheckState = CheckState.Unchecked
        SpoonExcavator.CheckState = CheckState.Unchecked
        AmalgamCarrier.CheckState = CheckState.Unchecked
        AmalgamWell.CheckState = CheckState.Unchecked
        Articulating.CheckState = CheckState.Unchecked
        Hollenbach.CheckState = CheckState.Unchecked
        Plastic.CheckState = CheckState.Unchecked
        Packing.CheckState = CheckState.Unchecked
        Dycal.CheckState = CheckState.Unchecked
        Scissors.CheckState = CheckState.Unchecked
        Bib.CheckState = CheckState.Unchecked
        IPC.CheckState = CheckState.Unchecked
        Burnisher.CheckState = CheckState.Unchecked
        WallCarver.CheckState = CheckState.Unchecked
        Matrix.CheckState = CheckState.Unchecked
        EndoRuler.CheckState = CheckState.Unchecked
        Glick.CheckState = CheckState.Unchecked

        EndoRuler.CheckState = CheckState.Unchecked
    End Sub

    Private Sub TestTray_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TestTray.Click


        ' Exact text of the selected list entry picks the tray. If it matches none of the four
        ' names, or nothing is selected, no setup runs and compareTray is not called. In each
        ' branch the setup call comes before the call that receives the tray.
        If (ListBoxTray.Text = "Exam") Then
            ExamTraySetup()
            compareTray(Me, ExamTray)
        ElseIf (ListBoxTray.Text = "Composite") Then
            CompositeTraySetup()
            compareTray(Me, CompositeTray)
        ElseIf (ListBoxTray.Text = "Amalgam") Then
            AmalgamTraySetup()
            compareTray(Me, AmalgamTray)
        ElseIf (ListBoxTray.Text = "Endodontic") Then
            EndodonticTraySetup()
            compareTray(Me, EndodonticTray)
        End If

    End Sub

    Private Sub ShowTray_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowTray.Click


        ' Same four-way choice as TestTray, but the prepared tray goes to SetTray. Unmatched text
        ' again does nothing.
        If (ListBoxTray.Text = "Exam") Then
            ExamTraySetup()
            SetTray(Me, ExamTray)
        ElseIf (ListBoxTray.Text = "Composite") Then
            CompositeTraySetup()
            SetTray(Me, CompositeTray)
        ElseIf (ListBoxTray.Text = "Amalgam") Then
            AmalgamTraySetup()
            SetTray(Me, AmalgamTray)
        ElseIf (ListBoxTray.Text = "Endodontic") Then
            EndodonticTraySetup()
            SetTray(Me, EndodonticTray)
        End If

    End Sub
End Class
