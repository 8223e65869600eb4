''' <summary>
''' A dialog that shows exactly one of nine picture boxes at a time and closes with an OK or Cancel
''' result. Load and Button9 show PictureOrig. Each of Button1 through Button8 shows one other
''' picture. The only shared state is the nine Visible flags. Every handler assigns all nine, so the
''' result depends only on the last button clicked, not on the order of earlier clicks.
''' </summary>
Public Class ChartColoring

    ''' <summary>
    ''' Setting DialogResult before Close lets a caller that opened this form with ShowDialog
    ''' receive OK as the return value.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' A caller using ShowDialog receives Cancel here, the same result it gets from OK except
        ' for the value itself.
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' The form opens with only PictureOrig visible, the same state Button9 restores later, so
    ''' every session starts from the original picture.
    ''' </summary>
    Private Sub ChartColoring_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PictureOrig.Visible = True
        PictureBuccal.Visible = False
        PictureDO.Visible = False
        PictureExtract.Visible = False
        PictureLingual.Visible = False
        PictureMissing.Visible = False
        PictureMO.Visible = False
        PictureMOD.Visible = False
        PictureOcclusal.Visible = False
    End Sub

    ''' <summary>
    ''' Each button handler writes all nine flags instead of only the one being shown, so whatever
    ''' picture was previously visible is hidden without tracking it. Adding a tenth picture means
    ''' adding a line to every handler, Load included, or that picture could stay on screen
    ''' alongside another.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        PictureOrig.Visible = False
        PictureBuccal.Visible = False
        PictureDO.Visible = False
        PictureExtract.Visible = False
        PictureLingual.Visible = False
        ' Button1 leaves PictureMissing as the single visible picture.
        PictureMissing.Visible = True
        PictureMO.Visible = False
        PictureMOD.Visible = False
        PictureOcclusal.Visible = False
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        PictureOrig.Visible = False
        PictureBuccal.Visible = False
        PictureDO.Visible = False
        ' For example, after Button2 shows PictureExtract, a click on Button5 sets PictureExtract
        ' back to False and PictureDO to True, leaving one picture visible.
        PictureExtract.Visible = True
        PictureLingual.Visible = False
        PictureMissing.Visible = False
        PictureMO.Visible = False
        PictureMOD.Visible = False
        PictureOcclusal.Visible = False
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        PictureOrig.Visible = False
        PictureBuccal.Visible = False
        PictureDO.Visible = False
        PictureExtract.Visible = False
        PictureLingual.Visible = False
        PictureMissing.Visible = False
        PictureMO.Visible = False
        PictureMOD.Visible = False
        ' Button3 selects PictureOcclusal alone.
        PictureOcclusal.Visible = True
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        PictureOrig.Visible = False
        PictureBuccal.Visible = False
        PictureDO.Visible = False
        PictureExtract.Visible = False
        PictureLingual.Visible = False
        PictureMissing.Visible = False
        ' Button4 selects PictureMO alone. Button6 selects PictureMOD, so the two are never shown
        ' together.
        PictureMO.Visible = True
        PictureMOD.Visible = False
        PictureOcclusal.Visible = False
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        PictureOrig.Visible = False
        PictureBuccal.Visible = False
        ' Button5 selects PictureDO alone.
        PictureDO.Visible = True
        PictureExtract.Visible = False
        PictureLingual.Visible = False
        PictureMissing.Visible = False
        PictureMO.Visible = False
        PictureMOD.Visible = False
        PictureOcclusal.Visible = False
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        PictureOrig.Visible = False
        PictureBuccal.Visible = False
        PictureDO.Visible = False
        PictureExtract.Visible = False
        PictureLingual.Visible = False
        PictureMissing.Visible = False
        PictureMO.Visible = False
        PictureMOD.Visible = True
        PictureOcclusal.Visible = False
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        PictureOrig.Visible = False
        ' Button7 selects PictureBuccal alone.
        PictureBuccal.Visible = True
        PictureDO.Visible = False
        PictureExtract.Visible = False
        PictureLingual.Visible = False
        PictureMissing.Visible = False
        PictureMO.Visible = False
        PictureMOD.Visible = False
        PictureOcclusal.Visible = False
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        PictureOrig.Visible = False
        PictureBuccal.Visible = False
        PictureDO.Visible = False
        PictureExtract.Visible = False
        ' Button8 selects PictureLingual alone.
        PictureLingual.Visible = True
        PictureMissing.Visible = False
        PictureMO.Visible = False
        PictureMOD.Visible = False
        PictureOcclusal.Visible = False

    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' Button9 repeats the Load state exactly, returning the display to PictureOrig after any
        ' other selection.
        PictureOrig.Visible = True
        PictureBuccal.Visible = False
        PictureDO.Visible = False
        PictureExtract.Visible = False
        PictureLingual.Visible = False
        PictureMissing.Visible = False
        PictureMO.Visible = False
        PictureMOD.Visible = False
        PictureOcclusal.Visible = False
    End Sub
End Class
