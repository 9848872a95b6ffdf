' Holds the state of the picture viewer, whose designer half supplies the PictureBox pic.
Public Class figure
    Private saveImage As Bitmap
    Private isMoving As Boolean
    Private relPos As Single
    Public resizeIm As Single
End Class
