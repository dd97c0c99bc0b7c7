Imports DwarfFortressInst

''' <summary>
''' Pages a Game_image gallery through the nine wallpaper resources with its next and back buttons
''' and checks which wallpaper is shown.
''' </summary>
Public Class Game_imageTests

    ''' <summary>
    ''' Compares only the top-left pixel of the shown image with the resource walpaper_game plus n,
    ''' so it tells images apart only where those pixels differ.
    ''' </summary>
    Private Shared Sub AssertShows(gallery As Game_image, n As Integer)
        Dim wallpaper As Bitmap = DwarfFortressInst.My.Resources.ResourceManager.GetObject("walpaper_game" & n)
        Assert.Equal(wallpaper.GetPixel(0, 0), CType(gallery.image_screen.Image, Bitmap).GetPixel(0, 0))
    End Sub

    <Fact>
    Sub Browsing()
        Using gallery As New Game_image()
            gallery.Show()
            AssertShows(gallery, 1)
            For n As Integer = 2 To 9
                gallery.next_image.PerformClick()
                AssertShows(gallery, n)
            Next
            For n As Integer = 8 To 1 Step -1
                gallery.back_image.PerformClick()
                AssertShows(gallery, n)
            Next
        End Using
    End Sub

    <Fact>
    Sub EndsStayPut()
        Using gallery As New Game_image()
            gallery.Show()
            ' Back on the first image and next past the ninth are expected to leave the shown
            ' image unchanged.
            gallery.back_image.PerformClick()
            AssertShows(gallery, 1)
            gallery.next_image.PerformClick()
            AssertShows(gallery, 2)
            For i As Integer = 1 To 8
                gallery.next_image.PerformClick()
            Next
            AssertShows(gallery, 9)
            gallery.back_image.PerformClick()
            AssertShows(gallery, 8)
        End Using
    End Sub

End Class
