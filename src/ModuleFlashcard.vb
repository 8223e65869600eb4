''' <summary>
''' Builds a fixed lookup of 34 flashcard entries, indexed 0 to 33, for other code to pick from by
''' number; setmyFlashcard must run before the array is read, since until then every slot is
''' Nothing.
''' </summary>
Module ModuleFlashcard
    ''' <summary>
    ''' Upper bound 33 gives exactly 34 Object slots, so adding a card means raising this bound
    ''' along with the assignment list.
    ''' </summary>
    Public myFlashcard(33) As Object
    Public Sub setmyFlashcard()
        myFlashcard(0) = AirWaterImg
        myFlashcard(1) = AmalgamCarrierImg
        myFlashcard(2) = AmalgamWellImg
        myFlashcard(3) = ArticulatingPaper
        myFlashcard(4) = BibImg
        myFlashcard(5) = BondingImg
        myFlashcard(6) = BurnisherImg
        myFlashcard(7) = CleoidImg
        myFlashcard(8) = CondenserImg
        myFlashcard(9) = CottonPliersImg
        myFlashcard(10) = CottonTipImg
        myFlashcard(11) = EtchImg
        myFlashcard(12) = ExplorerImg
        myFlashcard(13) = GauzeImg
        myFlashcard(14) = DycalImg
        myFlashcard(15) = EndoExplorerImg
        myFlashcard(16) = EndoRulerImg
        myFlashcard(17) = GlickImg
        myFlashcard(18) = MatrixImg
        ' A bare form class name such as MirrorImg resolves to that form's default instance, so
        ' repeated calls store the same shared form.
        myFlashcard(19) = MirrorImg
        myFlashcard(20) = IPCImg
        myFlashcard(21) = NeedlePImg
        myFlashcard(22) = PackingImg
        myFlashcard(23) = PerioProbeImg
        myFlashcard(24) = HollenbachImg
        myFlashcard(25) = HVEImg
        myFlashcard(26) = SalivaImg
        myFlashcard(27) = PlasticImg
        myFlashcard(28) = ScissorsImg
        myFlashcard(29) = SpatulaImg
        myFlashcard(30) = SpoonImg
        myFlashcard(31) = SpreaderImg
        myFlashcard(32) = ResinCarrier
        myFlashcard(33) = WallCarverImg
    End Sub
End Module
