<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>The windows as the program joins them, through My.Forms; each test starts with new ones.</summary>
Public Class FormTests
    Implements IDisposable

    ''' <summary>
    ''' Reading the My.Forms default instance builds a new frmMain whenever Dispose has set the
    ''' previous one to Nothing, so each test starts from a fresh window.
    ''' </summary>
    Private ReadOnly Main As RGBWorker.frmMain = MyProject.Forms.frmMain

    Public Sub New()
        Main.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Setting a default instance to Nothing disposes that window and makes the next read
        ' create a new one; the assembly attribute disables parallel runs, so no two tests touch
        ' these shared instances at once.
        MyProject.Forms.frmImage = Nothing
        MyProject.Forms.frmInfo = Nothing
        MyProject.Forms.frmMain = Nothing
    End Sub

    ''' <summary>Raises a control's event through its protected On... method, as a mouse or scroll would.</summary>
    Private Shared Sub Raise(ByVal Target As Control, ByVal Method As String, ByVal Args As EventArgs)
        ' The On... methods are protected, hence NonPublic and Instance; a misspelt name makes
        ' GetMethod return Nothing and the call fail.
        Target.GetType.GetMethod(Method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Target, {Args})
    End Sub

    ''' <summary>Loads a picture as Paste and Open do; both reach it only through the clipboard or a modal dialog.</summary>
    Private Shared Function ImageWindowWith(ByVal Picture As Bitmap) As RGBWorker.frmImage
        Dim Image = MyProject.Forms.frmImage
        ' SetImage is private on frmImage, so the picture goes in directly, without the clipboard
        ' or a dialog.
        GetType(RGBWorker.frmImage).GetMethod("SetImage", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Image, {Picture})
        Return Image
    End Function

    <Fact>
    Public Sub StartShowsBlack()
        Assert.Equal(0D, Main.nudRGB.Value)
        ' -16777216 is &HFF000000 read as a signed Int32: opaque black with alpha 255 in the top
        ' byte.
        Assert.Equal(-16777216D, Main.nudARGB.Value)
        Assert.Equal(255D, Main.nudAlpha.Value)
    End Sub

    <Fact>
    Public Sub ViewSwitchesAllValueFields()
        Dim Fields = {Main.nudRGB, Main.nudARGB, Main.nudAlpha, Main.nudRed, Main.nudGreen, Main.nudBlue, Main.nudLuma, Main.nudChromaCb, Main.nudChromaCr}
        Main.radHex.Checked = True
        ' Every field must follow the radio buttons, including the three YCbCr fields.
        Assert.All(Fields, Sub(Field) Assert.True(Field.Hexadecimal))
        Main.radDec.Checked = True
        Assert.All(Fields, Sub(Field) Assert.False(Field.Hexadecimal))
    End Sub

    <Fact>
    Public Sub ImportBoxAndImageWindowFollowEachOther()
        Main.chkImport.Checked = True
        Dim Image = MyProject.Forms.frmImage
        Assert.True(Image.Visible)
        Main.chkImport.Checked = False
        ' Unchecking the box closes the window and disposes it.
        Assert.True(Image.IsDisposed)
        Main.chkImport.Checked = True
        ' Closing the window from its own side must clear the box again, so the link works both
        ' ways.
        MyProject.Forms.frmImage.Close()
        Assert.False(Main.chkImport.Checked)
    End Sub

    <Fact>
    Public Sub ClickOnImagePicksPixelColour()
        Main.chkImport.Checked = True
        ' With no picture loaded, the click leaves Main.Color at an ARGB value of 0.
        Raise(MyProject.Forms.frmImage.picImage, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
        Assert.Equal(0, Main.Color.ToArgb)

        Dim Picture As New Bitmap(20, 20)
        ' Alpha 128 is kept in the pick, so ARGB must compare the whole signed value, not only the
        ' RGB part.
        Dim Pixel = Color.FromArgb(128, 255, 0, 255)
        Picture.SetPixel(5, 5, Pixel)
        Dim Image = ImageWindowWith(Picture)
        Raise(Image.picImage, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
        Assert.Equal(Pixel.ToArgb, Main.Color.ToArgb)
        Assert.Equal(CDec(Pixel.ToArgb), Main.nudARGB.Value)

        ' A right click must not pick a colour, even at a different point.
        Raise(Image.picImage, "OnMouseDown", New MouseEventArgs(MouseButtons.Right, 1, 0, 0, 0))
        Assert.Equal(Pixel.ToArgb, Main.Color.ToArgb)
    End Sub

    <Fact>
    Public Sub LargeImageScrolls()
        Main.chkImport.Checked = True
        Dim Image = ImageWindowWith(New Bitmap(500, 400))
        ' Image size less the visible part (up to the other bar), plus the bar.
        Assert.Equal(400 - Image.HScrollBar.Top + Image.HScrollBar.Height, Image.VScrollBar.Maximum)
        Assert.Equal(500 - Image.VScrollBar.Left + Image.VScrollBar.Width, Image.HScrollBar.Maximum)

        Raise(Image.VScrollBar, "OnScroll", New ScrollEventArgs(ScrollEventType.ThumbTrack, 30))
        Raise(Image.HScrollBar, "OnScroll", New ScrollEventArgs(ScrollEventType.ThumbTrack, 40))
        ' The scroll values become negative offsets of the picture: vertical 30 gives Top -30,
        ' horizontal 40 gives Left -40.
        Assert.Equal(New Point(-40, -30), Image.picImage.Location)
    End Sub

    <Fact>
    Public Sub InfoShowsVersionAndLinkAddresses()
        Dim Info = MyProject.Forms.frmInfo
        Info.Show()
        ' The version is read from the assembly that holds frmInfo, not from the test assembly.
        Assert.Equal("Version: " & GetType(RGBWorker.frmInfo).Assembly.GetName.Version.ToString, Info.lblVersion.Text)
        ' Takes the label text covered by the first link area.
        Dim Address = Function(Label As LinkLabel) Label.Text.Substring(Label.Links(0).Start, Label.Links(0).Length)
        Assert.Equal("mailto:author01@mail.example", Address(Info.lblMail))
        Assert.Equal("http://www.homepage.example", Address(Info.lblHomepage))
        Assert.Equal("http://creativecommons.org/licenses/by-nc-nd/2.0/de/legalcode", Address(Info.lblLicense))
    End Sub
End Class
