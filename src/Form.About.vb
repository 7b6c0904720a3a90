' Runs a small floating toolbar window that the user drags by its title label or drag handle,
' closes with a close box, and pins above other windows with a pin box. The pin state lives in the
' shared KeyState.KeyboardOnTop flag: Load reads it, and each pin click flips it, applies it to
' TopMost and saves it to My.Settings. Each press on a drag control stores the grab point in
' MouseLocation, and the MouseMove handlers then move the form relative to it.
Partial Public Class FloatingToolbarForm

    ''' <summary>
    ''' Grab point within the pressed control, in that control's client coordinates; both drag
    ''' controls share it.
    ''' </summary>
    Private MouseLocation As Point = New Point


#Region " Form Close "
    Private Sub CloseBox_Click(ByVal sender As Object, _
                               ByVal e As System.EventArgs) Handles CloseBox.Click

        Me.Close()

    End Sub
#End Region

#Region " KeepOnTop Button Click "
    Private Sub PinBox_Click(ByVal sender As Object, _
                             ByVal e As System.EventArgs) Handles PinBox.Click

        ' Flag, TopMost and image change together so they never disagree; the hover images (06
        ' pinned, 08 unpinned) are shown because the pointer is still over the button.
        If KeyState.KeyboardOnTop = True Then

            KeyState.KeyboardOnTop = False
            Me.TopMost = False
            Me.PinBox.Image = ImageResources.GetBitmap08()

        Else

            KeyState.KeyboardOnTop = True
            Me.TopMost = True
            Me.PinBox.Image = ImageResources.GetBitmap06()

        End If

        ' Saved on every toggle, so the choice persists without waiting for the form to close.
        My.Settings.KbOnTop = KeyState.KeyboardOnTop
        My.Settings.Save()

    End Sub

    Private Sub PinBox_MouseEnter(ByVal sender As Object, _
                                  ByVal e As System.EventArgs) Handles PinBox.MouseEnter

        If KeyState.KeyboardOnTop = True Then

            Me.PinBox.Image = ImageResources.GetBitmap06()

        Else

            Me.PinBox.Image = ImageResources.GetBitmap08()

        End If

    End Sub

    Private Sub PinBox_MouseLeave(ByVal sender As Object, _
                                  ByVal e As System.EventArgs) Handles PinBox.MouseLeave

        ' Resting images are 07 pinned and 09 unpinned, the same ones Load shows.
        If KeyState.KeyboardOnTop = True Then

            Me.PinBox.Image = ImageResources.GetBitmap07()

        Else

            Me.PinBox.Image = ImageResources.GetBitmap09()

        End If


    End Sub
#End Region

#Region " Close Button on MouseEnter / MouseLeave "
    Private Sub CloseBox_MouseEnter(ByVal sender As Object, _
                                    ByVal e As System.EventArgs) Handles CloseBox.MouseEnter

        Me.CloseBox.Image = ImageResources.GetBitmap02()

    End Sub

    Private Sub CloseBox_MouseLeave(ByVal sender As Object, _
                                    ByVal e As System.EventArgs) Handles CloseBox.MouseLeave

        Me.CloseBox.Image = ImageResources.GetBitmap03()

    End Sub
#End Region

#Region " MoveForm() "

    Private Sub FloatingToolbarForm_Load(ByVal sender As Object, _
                                         ByVal e As System.EventArgs) Handles MyBase.Load

        ' KeyState.KeyboardOnTop must already hold the wanted state when the form loads, since it
        ' is the only source used here.
        If KeyState.KeyboardOnTop = True Then

            Me.PinBox.Image = ImageResources.GetBitmap07()
            Me.TopMost = True

        Else

            Me.PinBox.Image = ImageResources.GetBitmap09()
            Me.TopMost = False

        End If

    End Sub

    Private Sub DragHandle_MouseDown(ByVal sender As Object, _
                                     ByVal e As System.Windows.Forms.MouseEventArgs) Handles DragHandle.MouseDown

        ' Only the pressed control's offset matters, because its MouseMove is the one that fires
        ' while dragging.
        MouseLocation = e.Location

    End Sub

    Private Sub TitleLabel_MouseDown(ByVal sender As Object, _
                                     ByVal e As System.Windows.Forms.MouseEventArgs) Handles TitleLabel.MouseDown

        MouseLocation = e.Location

    End Sub

    Private Sub TitleLabel_MouseMove(ByVal sender As Object, _
                                     ByVal e As System.Windows.Forms.MouseEventArgs) Handles TitleLabel.MouseMove

        'Whenever the Mouse Button is pressed and the Mouse gets dragged, 
        '... the Form gets Moved for that exact distance the Mouse dragged.

        If e.Button = System.Windows.Forms.MouseButtons.Left Then

            ' The control moves with the form, so the pointer returns to the grab offset after
            ' each move: grab at (10,5), drag to (14,3), and the form shifts 4 right and 2 up.
            Me.Left = Me.Left + (e.Location.X - MouseLocation.X)
            Me.Top = Me.Top + (e.Location.Y - MouseLocation.Y)

        End If

    End Sub

    Private Sub DragHandle_MouseMove(ByVal sender As Object, _
                                     ByVal e As System.Windows.Forms.MouseEventArgs) Handles DragHandle.MouseMove

        'Whenever the Mouse Button is pressed and the Mouse gets dragged, 
        '... the Form gets Moved for that exact distance the Mouse dragged.

        If e.Button = System.Windows.Forms.MouseButtons.Left Then

            ' Same arithmetic as the title label, measured in DragHandle's own coordinates.
            Me.Left = Me.Left + (e.Location.X - MouseLocation.X)
            Me.Top = Me.Top + (e.Location.Y - MouseLocation.Y)

        End If

    End Sub

#End Region

End Class
