''' <summary>
''' Lets the user load an image from a file or the clipboard and show it in a picture box that the
''' scroll bars pan by moving it to negative offsets. A left or middle click copies the pixel color
''' under the cursor into frmMain.Color. SetImage stores a separate Bitmap copy in Bmp, which the
''' click handler reads pixels from. Resizing the form recomputes the scroll ranges, and closing it
''' unchecks frmMain.chkImport.
''' </summary>
Public Class frmImage
    ''' <summary>
    ''' Independent Bitmap copy of the shown image, read only for pixel lookups.
    ''' </summary>
    Dim Bmp As Bitmap

    Private Sub SetImage(ByVal Image As Image)
        picImage.Image = Image
        Bmp = New Bitmap(Image)

        RefreshScrollBars()
    End Sub

    Private Sub RefreshScrollBars()
        VScrollBar.Minimum = 0
        HScrollBar.Minimum = 0
        VScrollBar.Maximum = picImage.Height - HScrollBar.Top + HScrollBar.Height
        HScrollBar.Maximum = picImage.Width - VScrollBar.Left + VScrollBar.Width
    End Sub

    Private Sub tsmPaste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmPaste.Click
        If My.Computer.Clipboard.ContainsImage Then
            SetImage(CType(My.Computer.Clipboard.GetImage.Clone, Bitmap))
        End If
    End Sub

    Private Sub tsmOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmOpen.Click
        Dim odlg As New OpenFileDialog
        odlg.Filter = "Bilddateien |*.bmp;*.jpg;*.png;*.gif;*.jpeg;*.BMP;*.JPG;*.PNG;*.GIF;*.JPEG"
        If odlg.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The Using block disposes the loaded image after its clone has been handed to
            ' SetImage.
            Using img As Image = Image.FromFile(odlg.FileName)
                SetImage(CType(img.Clone, Image))
            End Using
        End If
    End Sub

    Private Sub picImage_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picImage.MouseDown
        If Not e.Button = Windows.Forms.MouseButtons.Right Then
            Try
                ' GetPixel throws if Bmp is still Nothing or the point lies outside it; the Catch
                ' then sets a fully transparent color.
                Dim clr As Color = Bmp.GetPixel(e.X, e.Y)
                frmMain.Color = clr
            Catch ex As Exception
                ' Bei konvertierten Bitmaps (z.B. Jpegs) gibt es Probleme bei der Farbauswahl.. c'est la vie!
                ' Solange setzen wir Transparenz ein!
                frmMain.Color = Color.FromArgb(0, 0, 0, 0)
            End Try
        End If
    End Sub

    Private Sub VScrollBar_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles VScrollBar.Scroll
        ' Scrolling to 40 sets Top to -40, hiding the picture's upper 40 pixels.
        picImage.Top = 0 - e.NewValue
    End Sub

    Private Sub HScrollBar_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar.Scroll
        picImage.Left = 0 - e.NewValue
    End Sub

    Private Sub frmImage_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        frmMain.chkImport.Checked = False
    End Sub

    Private Sub frmImage_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        RefreshScrollBars()
    End Sub
End Class
