Public Module Mod_Hand

    ''' <summary>Shows pNo_Image behind the box, so that it shows while the box holds no photo.</summary>
    Public Sub Initialize_Photo(ByVal pPicture_Box As PictureBox, ByVal pNo_Image As Image)
        pPicture_Box.BackgroundImage = pNo_Image
        pPicture_Box.BackgroundImageLayout = ImageLayout.Zoom
    End Sub

End Module
