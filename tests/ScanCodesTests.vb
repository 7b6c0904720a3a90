Imports System.IO

Public Class ScanCodesTests
    <Fact>
    Public Sub ViewerShowsTheChartAndOpensEmptyWithoutIt()
        Using viewer As New ImageViewerForm()
            viewer.Show()
            ' The chart is 360 by 1600 pixels, so this size shows that it loaded.
            Assert.Equal(New Size(360, 1600), viewer.ImageBox.Image.Size)
        End Using

        ' The chart is looked up beside the test binaries, under Resources/ScanCodes.
        Dim chart = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Resources", "ScanCodes", "ScanCodes.gif")
        ' Moving the chart away makes the viewer's load fail. Finally moves it back, so later
        ' tests still find it.
        File.Move(chart, chart & ".away")
        Try
            Using viewer As New ImageViewerForm()
                viewer.Show()
                ' Mono puts its small error picture where the chart would be.
                Assert.Equal(viewer.ImageBox.ErrorImage.Size, viewer.ImageBox.Image.Size)
            End Using
        Finally
            File.Move(chart & ".away", chart)
        End Try
    End Sub
End Class
