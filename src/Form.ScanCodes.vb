' Loads ScanCodes.gif from Resources\ScanCodes beside the application into ImageBox at form load,
' swallowing any failure and leaving the box empty.
Partial Public Class ImageViewerForm

    Public Sub New()
        InitializeComponent()
    End Sub
    '------------------------------------------------------------------------------------------------------------------
    Private Sub ImageViewerForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.ImageBox.ImageLocation = IO.Path.Combine(My.Application.Info.DirectoryPath, "Resources", "ScanCodes", "ScanCodes.gif")
            Me.ImageBox.Load()

        Catch
        End Try
    End Sub
End Class
