''' <summary>
''' Steps a picture box forward and back through nine wallpaper bitmaps loaded when the form opens,
''' with pos holding the shown index.
''' </summary>
Public Class Game_image

    ''' <summary>
    ''' Declaring images(10) gives eleven slots, indices 0 to 10, but only 0 to 8 are filled, so 9
    ''' and 10 stay Nothing.
    ''' </summary>
    Dim images(10) As Bitmap
    Dim pos As Integer = 0


    Private Sub Game_image_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        images(0) = My.Resources.walpaper_game1
        images(1) = My.Resources.walpaper_game2
        images(2) = My.Resources.walpaper_game3
        images(3) = My.Resources.walpaper_game4
        images(4) = My.Resources.walpaper_game5
        images(5) = My.Resources.walpaper_game6
        images(6) = My.Resources.walpaper_game7
        images(7) = My.Resources.walpaper_game8
        images(8) = My.Resources.walpaper_game9

        image_screen.Image = images(0)

    End Sub

    Private Sub next_image_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles next_image.Click
        pos += 1

        ' The Nothing test stops forward paging at index 8; from there pos becomes 9, fails, and
        ' is undone.
        If pos < images.Length AndAlso images(pos) IsNot Nothing Then
            image_screen.Image = images(pos)
        Else
            pos -= 1
        End If

    End Sub

    Private Sub back_image_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles back_image.Click

        pos -= 1

        If pos >= 0 Then
            image_screen.Image = images(pos)
        Else
            ' At pos 0, a click drops pos to -1, which resets it to 0 and leaves the image
            ' unchanged.
            pos = 0
        End If

    End Sub
End Class
