''' <summary>
''' One colour as luma (Y) and chroma (Cb, Cr), converted with the Kb/Kr weights and the value range
''' that frmMain's Settings box sets.
''' </summary>
Public Class YCbCrColour
    Public Shared Kb As Double
    Public Shared Kr As Double
    Public Shared Precision As Integer
    Public Shared Offset As Integer
    Public Shared FootRoomLength As Integer
    Public Shared HeadRoomLength As Integer

    Private _Y, _Cb, _Cr As Integer

    Public Sub New(ByVal Colour As Color)
        Dim R As Double = Colour.R / 255, G As Double = Colour.G / 255, B As Double = Colour.B / 255
        Dim Ey As Double = Kr * R + (1 - Kr - Kb) * G + Kb * B
        _Y = CInt(FootRoomLength + Ey * Span())
        _Cb = CInt(Offset + (B - Ey) / (2 * (1 - Kb)) * Span())
        _Cr = CInt(Offset + (R - Ey) / (2 * (1 - Kr)) * Span())
    End Sub

    Public Sub New(ByVal Y As Integer, ByVal Cb As Integer, ByVal Cr As Integer)
        _Y = Y
        _Cb = Cb
        _Cr = Cr
    End Sub

    ''' <summary>The codes between the lowest and the highest, onto which 0..1 of the luma maps.</summary>
    Private Shared Function Span() As Double
        Return Math.Pow(2, Precision) - HeadRoomLength - FootRoomLength
    End Function

    Public ReadOnly Property Y() As Integer
        Get
            Return _Y
        End Get
    End Property

    Public ReadOnly Property Cb() As Integer
        Get
            Return _Cb
        End Get
    End Property

    Public ReadOnly Property Cr() As Integer
        Get
            Return _Cr
        End Get
    End Property

    ''' <summary>The opaque colour back from Y/Cb/Cr; a triple outside the RGB cube is clamped into it.</summary>
    Public ReadOnly Property ARGB() As Color
        Get
            Dim Ey As Double = (_Y - FootRoomLength) / Span()
            Dim R As Double = Ey + 2 * (1 - Kr) * (_Cr - Offset) / Span()
            Dim B As Double = Ey + 2 * (1 - Kb) * (_Cb - Offset) / Span()
            Dim G As Double = (Ey - Kr * R - Kb * B) / (1 - Kr - Kb)
            Return Color.FromArgb(ToByte(R), ToByte(G), ToByte(B))
        End Get
    End Property

    Private Shared Function ToByte(ByVal Component As Double) As Integer
        Return Math.Max(0, Math.Min(255, CInt(Component * 255)))
    End Function
End Class
