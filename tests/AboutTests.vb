Imports System.Reflection

Public Class AboutTests
    ''' <summary>Raises a control's event through its protected On… method, as a user's mouse does.</summary>
    Private Shared Sub Raise(control As Control, method As String, Optional args As EventArgs = Nothing)
        ' Looks the method up on Control, where every On… method is declared, so this works for
        ' any control type. An unknown name gives Nothing, and then the Invoke throws.
        GetType(Control).GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {If(args, EventArgs.Empty)})
    End Sub

    Private Shared Function OpenAbout(onTop As Boolean) As FloatingToolbarForm
        ' The window takes its starting state from the shared KeyState.KeyboardOnTop, so this is
        ' set before the window is made.
        KeyState.KeyboardOnTop = onTop
        Dim about As New FloatingToolbarForm()
        about.Show()
        Return about
    End Function

    <Fact>
    Public Sub CloseBoxClosesAndHoverSwapsPictures()
        Using about = OpenAbout(False)
            Raise(about.CloseBox, "OnMouseEnter")
            Assert.Same(ImageResources.GetBitmap02(), about.CloseBox.Image)
            Raise(about.CloseBox, "OnMouseLeave")
            Assert.Same(ImageResources.GetBitmap03(), about.CloseBox.Image)
            Raise(about.PinBox, "OnMouseEnter")
            Assert.Same(ImageResources.GetBitmap08(), about.PinBox.Image)
            Raise(about.PinBox, "OnMouseLeave")
            Assert.Same(ImageResources.GetBitmap09(), about.PinBox.Image)

            Raise(about.CloseBox, "OnClick")
            Assert.True(about.IsDisposed)
        End Using
    End Sub

    <Fact>
    Public Sub PinFlipsKeepOnTopAndSavesItForTheNextStart()
        Using about = OpenAbout(False)
            Raise(about.PinBox, "OnClick")
            Assert.True(KeyState.KeyboardOnTop)
            Assert.True(about.TopMost)
            Assert.Same(ImageResources.GetBitmap06(), about.PinBox.Image)
            ' Reload rereads the stored settings, so this check sees what the click saved rather
            ' than the value held in memory.
            My.MySettings.Default.Reload()
            Assert.True(My.MySettings.Default.KbOnTop)

            Raise(about.PinBox, "OnClick")
            Assert.False(KeyState.KeyboardOnTop)
            Assert.False(about.TopMost)
            My.MySettings.Default.Reload()
            Assert.False(My.MySettings.Default.KbOnTop)
        End Using

        ' Reloading puts the saved False back into KeyState, so the new window opens unpinned with
        ' picture 09, as it would at the next start.
        KeyState.LoadHotkeySettings()
        Using about = OpenAbout(KeyState.KeyboardOnTop)
            Assert.False(about.TopMost)
            Assert.Same(ImageResources.GetBitmap09(), about.PinBox.Image)
        End Using
    End Sub

    <Fact>
    Public Sub DraggingTitleOrStripMovesTheWindowByTheMouseStep()
        Using about = OpenAbout(False)
            For Each handle As Control In {about.TitleLabel, about.DragHandle}
                Dim start = about.Location
                ' The press is at (10, 5), then a move with the left button held goes to (14, 3).
                ' The window moves by that step: 14 − 10 = 4 right, and 3 − 5 = −2, which is 2 up.
                Raise(handle, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 10, 5, 0))
                Raise(handle, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 14, 3, 0))
                Assert.Equal(New Point(start.X + 4, start.Y - 2), about.Location)
                ' A move with no button held must not drag, so the location stays where the first
                ' move left it.
                Raise(handle, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 20, 9, 0))
                Assert.Equal(New Point(start.X + 4, start.Y - 2), about.Location)
            Next
        End Using
    End Sub
End Class
