''' <summary>The YCbCr conversion, and the main window's fields that follow it.</summary>
Public Class YCbCrColourTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        MyProject.Forms.frmMain = Nothing
    End Sub

    Private Shared Sub UseSettings(ByVal Precision As Integer, ByVal Offset As Integer, ByVal FootRoom As Integer, ByVal HeadRoom As Integer)
        ' These fields are shared, so every test sets all six values before it converts anything.
        YCbCrColour.Kb = 0.114
        YCbCrColour.Kr = 0.299
        YCbCrColour.Precision = Precision
        YCbCrColour.Offset = Offset
        YCbCrColour.FootRoomLength = FootRoom
        YCbCrColour.HeadRoomLength = HeadRoom
    End Sub

    <Theory>
    <InlineData(8, 128, 0, 0, 0, 0, 0, 0, 128, 128)>
    <InlineData(8, 128, 0, 0, 255, 255, 255, 256, 128, 128)>
    <InlineData(8, 128, 0, 0, 255, 0, 0, 77, 85, 256)>
    <InlineData(8, 128, 16, 21, 255, 255, 255, 235, 128, 128)>
    <InlineData(10, 512, 0, 0, 255, 0, 0, 306, 339, 1024)>
    Public Sub ConvertsBothWays(ByVal Precision As Integer, ByVal Offset As Integer, ByVal FootRoom As Integer, ByVal HeadRoom As Integer,
                                ByVal R As Integer, ByVal G As Integer, ByVal B As Integer, ByVal Y As Integer, ByVal Cb As Integer, ByVal Cr As Integer)
        UseSettings(Precision, Offset, FootRoom, HeadRoom)
        Dim YUV As New YCbCrColour(Color.FromArgb(R, G, B))
        Assert.Equal({Y, Cb, Cr}, {YUV.Y, YUV.Cb, YUV.Cr})
        ' Converts back from the expected triple. Rounding at both ends allows an error of one
        ' step per channel.
        Dim Back = New YCbCrColour(Y, Cb, Cr).ARGB
        Assert.Equal(255, CInt(Back.A))
        Assert.InRange(CInt(Back.R), R - 1, R + 1)
        Assert.InRange(CInt(Back.G), G - 1, G + 1)
        Assert.InRange(CInt(Back.B), B - 1, B + 1)
    End Sub

    <Fact>
    Public Sub ClampsTripleOutsideTheColours()
        UseSettings(8, 128, 0, 0)
        ' Ey = 1 and R = 1.701, which clamps to 255. B = 0.114 gives 29. G uses the unclamped R
        ' and B: (1 - 0.299*1.701 - 0.114*0.114)/0.587 ≈ 0.815, which gives 208.
        Assert.Equal(Color.FromArgb(255, 208, 29).ToArgb, New YCbCrColour(256, 0, 256).ARGB.ToArgb)
        ' B = 0.886 gives 226, and G ≈ -0.172 clamps to 0.
        Assert.Equal(Color.FromArgb(0, 0, 226).ToArgb, New YCbCrColour(0, 256, 128).ARGB.ToArgb)
    End Sub

    <Fact>
    Public Sub MainWindowEditsKeepEveryFieldInStep()
        Dim Main = MyProject.Forms.frmMain
        Main.Show()
        Main.nudRed.Value = 255
        Main.nudAlpha.Value = 100
        ' nudRGB leaves alpha out, while nudARGB includes it.
        Assert.Equal(CDec(&HFF0000), Main.nudRGB.Value)
        Assert.Equal(CDec(Color.FromArgb(100, 255, 0, 0).ToArgb), Main.nudARGB.Value)
        ' The same triple as the red row of ConvertsBothWays.
        Assert.Equal({77D, 85D, 256D}, {Main.nudLuma.Value, Main.nudChromaCb.Value, Main.nudChromaCr.Value})

        Main.nudRGB.Value = &HFF
        ' Setting nudRGB replaces red, green and blue, but alpha 100 stays.
        Assert.Equal(Color.FromArgb(100, 0, 0, 255).ToArgb, Main.Color.ToArgb)

        Main.nudARGB.Value = Color.FromArgb(200, 1, 2, 3).ToArgb
        Assert.Equal({200D, 1D, 2D, 3D}, {Main.nudAlpha.Value, Main.nudRed.Value, Main.nudGreen.Value, Main.nudBlue.Value})

        Main.nudLuma.Value = 256
        ' Raising luma keeps the chroma of the dark colour and alpha 200, and gives near-white.
        Assert.Equal(Color.FromArgb(200, 254, 255, 255).ToArgb, Main.Color.ToArgb)
    End Sub

    <Fact>
    Public Sub SettingsRecomputeAndBoundTheValueRange()
        Dim Main = MyProject.Forms.frmMain
        Main.Show()
        Main.nudRGB.Value = &HFFFFFF
        Main.nudHeadRoom.Value = 235
        ' White's luma becomes the head room field's value.
        Assert.Equal(235D, Main.nudLuma.Value)
        Assert.Equal(235D, Main.nudFootRoom.Maximum)
        Main.nudFootRoom.Value = 16
        Assert.Equal(16D, Main.nudHeadRoom.Minimum)
        Main.nudPrecision.Value = 10
        ' 1024 is 2^10, the new top of the range.
        Assert.Equal(1024D, Main.nudHeadRoom.Maximum)
    End Sub
End Class
