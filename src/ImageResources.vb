' Stand-in: the program keeps its pictures hidden. These are blank placeholders, one picture per
' accessor, of the sizes the designer files give.
Module ImageResources
    ''' <summary>
    ''' Each picture is made once, when the module is first used, so every call to its accessor
    ''' returns the same Bitmap instance. The tests compare against these with Assert.Same, which
    ''' needs that identity.
    ''' </summary>
    Private ReadOnly Bitmap02 As New Bitmap(15, 15)
    Private ReadOnly Bitmap03 As New Bitmap(15, 15)
    Private ReadOnly Bitmap04 As New Bitmap(518, 173)
    Private ReadOnly Bitmap05 As New Bitmap(106, 31)
    Private ReadOnly Bitmap06 As New Bitmap(15, 15)
    Private ReadOnly Bitmap07 As New Bitmap(15, 15)
    Private ReadOnly Bitmap08 As New Bitmap(15, 15)
    Private ReadOnly Bitmap09 As New Bitmap(15, 15)
    Private ReadOnly Bitmap12 As New Bitmap(346, 21)

    ''' <summary>
    ''' Pictures 02 and 03 are the About window's close box on hover and at rest, and 08, 09 and 06
    ''' are its pin box's, as the About tests check.
    ''' </summary>
    Public Function GetBitmap02() As Bitmap
        Return Bitmap02
    End Function

    Public Function GetBitmap03() As Bitmap
        Return Bitmap03
    End Function

    Public Function GetBitmap04() As Bitmap
        Return Bitmap04
    End Function

    Public Function GetBitmap05() As Bitmap
        Return Bitmap05
    End Function

    Public Function GetBitmap06() As Bitmap
        Return Bitmap06
    End Function

    Public Function GetBitmap07() As Bitmap
        Return Bitmap07
    End Function

    Public Function GetBitmap08() As Bitmap
        Return Bitmap08
    End Function

    Public Function GetBitmap09() As Bitmap
        Return Bitmap09
    End Function

    Public Function GetBitmap12() As Bitmap
        Return Bitmap12
    End Function
End Module
