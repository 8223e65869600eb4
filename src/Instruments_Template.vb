''' <summary>
''' Lets the user tick instruments in a list of check boxes and, when picture display is on, pops up
''' a picture form for each item as it is ticked. Every handler reads the same flag, ImgShow on
''' Form1, so one setting kept elsewhere decides whether any picture appears; nothing in this class
''' changes that flag. Each handler pairs one check box with its own picture form and opens it
''' modally with ShowDialog, so the user must close the picture before going on with the list.
''' Unticking a box never opens or closes anything.
''' </summary>
Public Class Instruments_Template

    ''' <summary>
    ''' CheckedChanged fires on ticking and on unticking, and also when code sets the box checked,
    ''' which would open the picture too if ImgShow is True. The CheckState test is what keeps a
    ''' cleared box from opening its picture.
    ''' </summary>
    Private Sub HVE_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HVE.CheckedChanged
        ' VB's And evaluates both sides, unlike AndAlso, but both are plain property reads so the
        ' result is the same. The dialog opens only when ImgShow is True and the box is fully
        ' Checked, so an Indeterminate box shows nothing. ShowDialog blocks this handler until the
        ' picture form is closed.
        If Form1.ImgShow = True And HVE.CheckState = CheckState.Checked Then HVEImg.ShowDialog()
    End Sub

    Private Sub Mirror_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Mirror.CheckedChanged
        If Form1.ImgShow = True And Mirror.CheckState = CheckState.Checked Then MirrorImg.ShowDialog()
    End Sub

    Private Sub Explorer_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Explorer.CheckedChanged
        If Form1.ImgShow = True And Explorer.CheckState = CheckState.Checked Then ExplorerImg.ShowDialog()
    End Sub

    Private Sub Condenser_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Condenser.CheckedChanged
        If Form1.ImgShow = True And Condenser.CheckState = CheckState.Checked Then CondenserImg.ShowDialog()
    End Sub

    ''' <summary>
    ''' Closes only this form. Any picture form opened by a handler is modal, so it is already
    ''' closed by the time this button can be clicked.
    ''' </summary>
    Private Sub bClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Every instrument follows this same shape. To add one, add a check box, a picture form and a
    ''' handler like this wired with Handles. A box with no handler still ticks but never shows a
    ''' picture.
    ''' </summary>
    Private Sub CottonPliers_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CottonPliers.CheckedChanged
        If Form1.ImgShow = True And CottonPliers.CheckState = CheckState.Checked Then CottonPliersImg.ShowDialog()
    End Sub

    Private Sub SpoonExcavator_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpoonExcavator.CheckedChanged
        ' The picture form's name need not match the box's name. SpoonExcavator opens SpoonImg, so
        ' check the pairing when editing.
        If Form1.ImgShow = True And SpoonExcavator.CheckState = CheckState.Checked Then SpoonImg.ShowDialog()
    End Sub

    Private Sub Plastic_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Plastic.CheckedChanged
        If Form1.ImgShow = True And Plastic.CheckState = CheckState.Checked Then PlasticImg.ShowDialog()
    End Sub

    Private Sub Hollenbach_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Hollenbach.CheckedChanged
        If Form1.ImgShow = True And Hollenbach.CheckState = CheckState.Checked Then HollenbachImg.ShowDialog()
    End Sub

    Private Sub Scissors_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Scissors.CheckedChanged
        If Form1.ImgShow = True And Scissors.CheckState = CheckState.Checked Then ScissorsImg.ShowDialog()
    End Sub

    Private Sub Bib_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bib.CheckedChanged
        If Form1.ImgShow = True And Bib.CheckState = CheckState.Checked Then BibImg.ShowDialog()
    End Sub

    Private Sub Burnisher_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Burnisher.CheckedChanged
        If Form1.ImgShow = True And Burnisher.CheckState = CheckState.Checked Then BurnisherImg.ShowDialog()
    End Sub

    Private Sub Cleoid_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cleoid.CheckedChanged
        If Form1.ImgShow = True And Cleoid.CheckState = CheckState.Checked Then CleoidImg.ShowDialog()
    End Sub

    Private Sub AmalgamWell_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AmalgamWell.CheckedChanged
        If Form1.ImgShow = True And AmalgamWell.CheckState = CheckState.Checked Then AmalgamWellImg.ShowDialog()
    End Sub

    Private Sub AmalgamCarrier_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AmalgamCarrier.CheckedChanged
        If Form1.ImgShow = True And AmalgamCarrier.CheckState = CheckState.Checked Then AmalgamCarrierImg.ShowDialog()
    End Sub

    Private Sub Matrix_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Matrix.CheckedChanged
        If Form1.ImgShow = True And Matrix.CheckState = CheckState.Checked Then MatrixImg.ShowDialog()
    End Sub

    Private Sub Spatula_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Spatula.CheckedChanged
        If Form1.ImgShow = True And Spatula.CheckState = CheckState.Checked Then SpatulaImg.ShowDialog()
    End Sub

    Private Sub Articulating_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Articulating.CheckedChanged
        ' Here the paired form is ArticulatingPaper, which lacks the Img suffix the other forms
        ' use.
        If Form1.ImgShow = True And Articulating.CheckState = CheckState.Checked Then ArticulatingPaper.ShowDialog()
    End Sub

    Private Sub AirWater_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AirWater.CheckedChanged
        If Form1.ImgShow = True And AirWater.CheckState = CheckState.Checked Then AirWaterImg.ShowDialog()
    End Sub

    Private Sub Gauze_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Gauze.CheckedChanged
        ' Worked case with ImgShow True: ticking Gauze makes CheckState Checked, so GauzeImg
        ' opens. Unticking makes it Unchecked, so nothing happens. Ticking again opens GauzeImg
        ' once more. With ImgShow False, no tick ever opens it.
        If Form1.ImgShow = True And Gauze.CheckState = CheckState.Checked Then GauzeImg.ShowDialog()
    End Sub

    Private Sub Dycal_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Dycal.CheckedChanged
        If Form1.ImgShow = True And Dycal.CheckState = CheckState.Checked Then DycalImg.ShowDialog()
    End Sub

    Private Sub ShowImage_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Instruments_Template_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
    End Sub

    ''' <summary>
    ''' The same gate as the handlers above: the flag must be True and the box must be fully Checked
    ''' before SalivaImg is shown.
    ''' </summary>
    Private Sub Saliva_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Saliva.CheckedChanged
        If Form1.ImgShow = True And Saliva.CheckState = CheckState.Checked Then SalivaImg.ShowDialog()
    End Sub

    Private Sub CottonTip_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CottonTip.CheckedChanged
        If Form1.ImgShow = True And CottonTip.CheckState = CheckState.Checked Then CottonTipImg.ShowDialog()
    End Sub

    Private Sub Packing_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Packing.CheckedChanged
        If Form1.ImgShow = True And Packing.CheckState = CheckState.Checked Then PackingImg.ShowDialog()
    End Sub

    Private Sub Spreader_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Spreader.CheckedChanged
        If Form1.ImgShow = True And Spreader.CheckState = CheckState.Checked Then SpreaderImg.ShowDialog()
    End Sub

    Private Sub EndoExplorer_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EndoExplorer.CheckedChanged
        If Form1.ImgShow = True And EndoExplorer.CheckState = CheckState.Checked Then EndoExplorerImg.ShowDialog()
    End Sub

    Private Sub PeriodontalProbe_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PeriodontalProbe.CheckedChanged
        ' The box name and the form name differ here: PeriodontalProbe opens PerioProbeImg.
        If Form1.ImgShow = True And PeriodontalProbe.CheckState = CheckState.Checked Then PerioProbeImg.ShowDialog()
    End Sub

    Private Sub IPC_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IPC.CheckedChanged
        If Form1.ImgShow = True And IPC.CheckState = CheckState.Checked Then IPCImg.ShowDialog()
    End Sub

    Private Sub WallCarver_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WallCarver.CheckedChanged
        If Form1.ImgShow = True And WallCarver.CheckState = CheckState.Checked Then WallCarverImg.ShowDialog()
    End Sub

    Private Sub EndoRuler_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EndoRuler.CheckedChanged
        If Form1.ImgShow = True And EndoRuler.CheckState = CheckState.Checked Then EndoRulerImg.ShowDialog()
    End Sub

    Private Sub Glick_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Glick.CheckedChanged
        If Form1.ImgShow = True And Glick.CheckState = CheckState.Checked Then GlickImg.ShowDialog()
    End Sub

    Private Sub NeedleProtector_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NeedleProtector.CheckedChanged
        ' NeedleProtector opens NeedlePImg. Each picture form is named by exactly one handler in
        ' this class, so changing one pairing affects only that box.
        If Form1.ImgShow = True And NeedleProtector.CheckState = CheckState.Checked Then NeedlePImg.ShowDialog()
    End Sub

End Class
