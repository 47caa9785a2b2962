''' <summary>
''' Keeps one colour in step across a button's background, a colour dialog and numeric boxes for
''' packed ARGB and RGB values, separate channels and YCbCr parts. Each box's change handler builds
''' a colour from the boxes and assigns it to the Color property, whose setter rewrites every box.
''' The Working flag stops the setter from re-entering and stops handlers from reacting to the
''' ValueChanged events the setter raises. Working starts True, so nothing reacts until Load clears
''' it. The YCbCr settings boxes write the shared YCbCrColour fields and then reassign the colour to
''' refresh the displayed parts.
''' </summary>
Public Class frmMain
    Private Working As Boolean = True

    Friend Property Color() As Color
        Get
            Return btnColor.BackColor
        End Get
        Set(ByVal value As Color)
            ' Returns at once when a refresh is already under way; otherwise it raises the guard
            ' for the whole refresh.
            If Working Then Exit Property Else Working = True
            btnColor.BackColor = value

            ColorDlg.Color = value

            nudARGB.Value = value.ToArgb

            nudAlpha.Value = value.A

            ' Zeroes alpha so the RGB box shows only 24 bits, e.g. opaque red gives 16711680
            ' (&HFF0000) rather than a negative ARGB number.
            value = Color.FromArgb(0, value)
            nudRGB.Value = value.ToArgb
            nudRed.Value = value.R
            nudGreen.Value = value.G
            nudBlue.Value = value.B

            ' YCbCr parts are computed from the alpha-free colour under the current shared
            ' YCbCrColour settings.
            Dim YUV As New YCbCrColour(value)
            nudLuma.Value = YUV.Y
            nudChromaCb.Value = YUV.Cb
            nudChromaCr.Value = YUV.Cr

            Working = False
        End Set
    End Property

    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Working = False
        Color = Color.Black
        ' An ARGB value with alpha of 128 or more is negative as an Int32, so the box needs the
        ' full signed range.
        nudARGB.Maximum = Int32.MaxValue
        nudARGB.Minimum = Int32.MinValue
    End Sub

    Private Sub btnColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnColor.Click
        If ColorDlg.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Keeps the current alpha and takes only RGB from the dialog; on cancel the dialog is
            ' reset to the current colour.
            Color = Color.FromArgb(Color.A, ColorDlg.Color)
        Else
            ColorDlg.Color = Color
        End If
    End Sub

    Private Sub radHex_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radHex.CheckedChanged
        nudRGB.Hexadecimal = radHex.Checked
        nudARGB.Hexadecimal = radHex.Checked
        nudAlpha.Hexadecimal = radHex.Checked
        nudRed.Hexadecimal = radHex.Checked
        nudGreen.Hexadecimal = radHex.Checked
        nudBlue.Hexadecimal = radHex.Checked
        nudLuma.Hexadecimal = radHex.Checked
        nudChromaCb.Hexadecimal = radHex.Checked
        nudChromaCr.Hexadecimal = radHex.Checked
    End Sub

    Private Sub chkImport_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkImport.CheckedChanged
        If chkImport.Checked Then
            frmImage.Show(Me)
        Else
            frmImage.Close()
        End If
    End Sub

    Private Sub btnInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInfo.Click
        frmInfo.ShowDialog()
    End Sub

    Private Sub nudRGB_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudRGB.ValueChanged
        If Working Then Exit Sub
        ' The box holds RGB only, so alpha is carried over from the current colour.
        Color = Color.FromArgb(Color.A, Color.FromArgb(Convert.ToInt32(nudRGB.Value)))
    End Sub

    Private Sub nudARGB_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudARGB.ValueChanged
        If Working Then Exit Sub
        Color = Color.FromArgb(Convert.ToInt32(nudARGB.Value))
    End Sub

    Private Sub nudRGBPartsChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudRed.ValueChanged, nudGreen.ValueChanged, nudBlue.ValueChanged, nudAlpha.ValueChanged
        If Working Then Exit Sub
        Color = Color.FromArgb(Convert.ToInt32(nudAlpha.Value), Convert.ToInt32(nudRed.Value), Convert.ToInt32(nudGreen.Value), Convert.ToInt32(nudBlue.Value))
    End Sub

    Private Sub YUVParts_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudLuma.ValueChanged, nudChromaCb.ValueChanged, nudChromaCr.ValueChanged
        If Working Then Exit Sub
        Color = Color.FromArgb(Color.A, New YCbCrColour(Convert.ToInt32(nudLuma.Value), Convert.ToInt32(nudChromaCb.Value), Convert.ToInt32(nudChromaCr.Value)).ARGB)
    End Sub

    Private Sub YCbCrSettingsChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudKb.ValueChanged, nudKr.ValueChanged, nudPrecision.ValueChanged, nudOffset.ValueChanged, nudFootRoom.ValueChanged, nudHeadRoom.ValueChanged
        ' The head room value can reach 2^precision, e.g. 256 for precision 8.
        nudHeadRoom.Maximum = CInt(Math.Pow(2, Convert.ToDouble(nudPrecision.Value)))
        If sender Is nudHeadRoom Then
            ' Foot and head bounds limit each other so foot room never exceeds head room.
            nudFootRoom.Maximum = nudHeadRoom.Value
        ElseIf sender Is nudFootRoom Then
            nudHeadRoom.Minimum = nudFootRoom.Value
        End If
        YCbCrColour.Kb = Convert.ToDouble(nudKb.Value)
        YCbCrColour.Kr = Convert.ToDouble(nudKr.Value)
        YCbCrColour.Precision = Convert.ToInt32(nudPrecision.Value)
        YCbCrColour.Offset = Convert.ToInt32(nudOffset.Value)
        YCbCrColour.FootRoomLength = Convert.ToInt32(nudFootRoom.Value)
        ' Stores the distance from the head value to the top of the range, e.g. precision 8 and
        ' head 235 give 21.
        YCbCrColour.HeadRoomLength = CInt(Math.Pow(2, Convert.ToDouble(nudPrecision.Value)) - Convert.ToDouble(nudHeadRoom.Value))
        ' Reassigns the same colour to rerun the setter, so the YCbCr boxes are recomputed with
        ' the new settings.
        Color = Color
    End Sub
End Class
