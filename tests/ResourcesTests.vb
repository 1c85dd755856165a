''' <summary>
''' Checks that each of eight embedded image resources loads as a non-null value.
''' </summary>
Public Class ResourcesTests

    <Fact>
    Public Sub EachImageComesBackAsABitmap()
        ' Array order only decides which resource is reported first.
        Dim images = {My.Resources.Image2095,
                      My.Resources._95e769f2c8ee5436e518927f0f03dd5a_message_icon_clipart_best_message_icon_clipart_512_512,
                      My.Resources.gtk_medias_enregistrer_icone_5293_96___Copie,
                      My.Resources.images12,
                      My.Resources.MessageBox_Icon_Cancel,
                      My.Resources.MessageBox_Icon_Yes,
                      My.Resources.navigateur_terre_globe_internet_web_icone_3747_32,
                      My.Resources.point_vert}
        For Each image In images
            ' The assert throws on the first null, so later entries go unchecked in that run.
            Assert.NotNull(image)
        Next
    End Sub
End Class
