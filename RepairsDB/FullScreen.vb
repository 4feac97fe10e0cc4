''' <summary>
''' Shows the image at filename zoomed on a maximized black form, and each rotate click turns it a
''' quarter turn counterclockwise; filename must be set before the form loads.
''' </summary>
Public Class FullScreen

    Public screenopen As Integer = 0
    Public filename As String

    Private Sub FullScreen_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.WindowState = FormWindowState.Maximized
        Me.BackColor = Color.Black


        'set picbox to image
        picbox.SizeMode = PictureBoxSizeMode.Zoom

        ' A missing file leaves the picture box empty, which the rotate handler tolerates.
        If My.Computer.FileSystem.FileExists(filename) Then
            Using fs As New System.IO.FileStream(filename, System.IO.FileMode.Open, System.IO.FileAccess.Read)
                ' Copying into a new Bitmap lets the image outlive the stream closed by Using.
                picbox.Image = New Bitmap(System.Drawing.Image.FromStream(fs))
            End Using

        End If
    End Sub

    Private Sub RotateBUTT_Click(sender As Object, e As EventArgs) Handles RotateBUTT.Click
        If picbox.Image IsNot Nothing Then
            picbox.Image.RotateFlip(RotateFlipType.Rotate270FlipNone)
            picbox.Refresh()
        End If
    End Sub

End Class
