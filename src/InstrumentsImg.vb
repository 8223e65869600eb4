''' <summary>
''' Sets Form1's ImgShow flag to True each time this form loads.
''' </summary>
Public Class InstrumentsImg
    Private Sub InstrumentsImg_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Form1.ImgShow = True
    End Sub

End Class
