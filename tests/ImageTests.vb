''' <summary>
''' Images through DevIL: a file converted from the File view, and a folder run from the Folder view.
''' </summary>
Public Class ImageTests

    ''' <summary>A 40x24 picture of four colour blocks, so a flip or a channel swap shows.</summary>
    Private Shared Function MakePng(ByVal path As String) As Bitmap
        ' Each block is 20×12: red top left, lime top right, blue bottom left and yellow bottom
        ' right, so a flip moves colours and a channel swap changes them.
        Dim picture As New Bitmap(40, 24)
        Using g As Graphics = Graphics.FromImage(picture)
            g.Clear(Color.Red)
            g.FillRectangle(Brushes.Lime, 20, 0, 20, 12)
            g.FillRectangle(Brushes.Blue, 0, 12, 20, 12)
            g.FillRectangle(Brushes.Yellow, 20, 12, 20, 12)
        End Using
        ' The bitmap is also returned, so the converted file can be compared with it pixel by
        ' pixel.
        picture.Save(path, Imaging.ImageFormat.Png)
        Return picture
    End Function

    Private Shared Sub AssertSamePixels(ByVal expected As Bitmap, ByVal path As String)
        Using actual As New Bitmap(path)
            Assert.Equal(expected.Size, actual.Size)
            For y As Integer = 0 To expected.Height - 1
                For x As Integer = 0 To expected.Width - 1
                    ' ToArgb compares alpha and the three colours as one integer, so a change in
                    ' any channel fails.
                    Assert.Equal(expected.GetPixel(x, y).ToArgb(), actual.GetPixel(x, y).ToArgb())
                Next
            Next
        End Using
    End Sub

    Private Shared Function NewFolder() As String
        ' afterConversion 0 keeps the finished message away, so tests can expect no dialog.
        BullsHitConverter.My.Settings.afterConversion = 0
        Dim folder As String = Path.Combine(Path.GetTempPath(), "imagetests-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Return folder
    End Function

    ''' <summary>
    ''' Opens the File view on selectedFile, clicks the target button that pick names and waits up
    ''' to 30 seconds for the image conversion to end; returns the texts of the dialogs shown.
    ''' </summary>
    Private Shared Function ConvertInFileView(ByVal pick As Func(Of FileConverter, Button)) As List(Of String)
        Using view As New FileConverter
            Return AnswerDialogs(DialogResult.OK, Sub()
                                                      view.Show()
                                                      pick(view).PerformClick()
                                                      Dim deadline As Date = Date.Now.AddSeconds(30)
                                                      ' DoEvents lets the worker's completion run on the
                                                      ' UI thread; the loop waits until the worker is idle
                                                      ' and the progress bar is hidden, or until 30
                                                      ' seconds pass.
                                                      Do While (view.BackgroundWorkerImage.IsBusy OrElse view.progressbarConversionStatus.Visible) AndAlso Date.Now < deadline
                                                          Application.DoEvents()
                                                      Loop
                                                  End Sub)
        End Using
    End Function

    <Fact>
    Public Sub FileViewConvertsPngToBmpKeepingEveryPixel()
        Dim folder As String = NewFolder()
        Dim picture As Bitmap = MakePng(Path.Combine(folder, "picture.png"))
        StartModule.selectedFile = Path.Combine(folder, "picture.png")
        Try
            ' No dialog is expected; the result is written next to the source with the same base
            ' name.
            Assert.Empty(ConvertInFileView(Function(view) view.btnBmp))
        Finally
            StartModule.selectedFile = ""
        End Try
        AssertSamePixels(picture, Path.Combine(folder, "picture.bmp"))
    End Sub

    ''' <summary>
    ''' A target DevIL cannot write (EXR) ends in its error alone: no after-conversion message,
    ''' which is set to show.
    ''' </summary>
    <Fact>
    Public Sub FileViewReportsAFailedConversionAsSuch()
        Dim folder As String = NewFolder()
        MakePng(Path.Combine(folder, "picture.png"))
        StartModule.selectedFile = Path.Combine(folder, "picture.png")
        ' With afterConversion 1, a success would add the finished message; the single expected
        ' dialog means a failure shows only its error.
        BullsHitConverter.My.Settings.afterConversion = 1
        Try
            Assert.StartsWith(BullsHitConverter.My.Resources.Couldnotconvert, ConvertInFileView(Function(view) view.btnExr).Single())
        Finally
            StartModule.selectedFile = ""
            ' afterConversion is reset so later tests again see no finished message.
            BullsHitConverter.My.Settings.afterConversion = 0
        End Try
    End Sub

    <Fact>
    Public Sub FileAndFolderViewsOfferImageTargetsForRawFiles()
        Dim folder As String = NewFolder()
        ' The file is sixteen zero bytes with a .raw extension; only the buttons offered are
        ' checked, not the content.
        File.WriteAllBytes(Path.Combine(folder, "dump.raw"), New Byte(15) {})
        StartModule.selectedFile = Path.Combine(folder, "dump.raw")
        StartModule.selectedFolder = folder
        Try
            Using view As New FileConverter
                Assert.Empty(AnswerDialogs(DialogResult.OK, AddressOf view.Show))
                ' The PNG button must be among those placed in the panel for this file type.
                Assert.Contains(view.btnPng, view.flowpanelFileConversions.Controls.Cast(Of Control)())
            End Using
            Using view As New FolderConverter
                Assert.Empty(AnswerDialogs(DialogResult.OK, AddressOf view.Show))
                Assert.Contains(view.btnPng, view.flowpanelFldrConversions.Controls.Cast(Of Control)())
            End Using
        Finally
            StartModule.selectedFile = ""
            StartModule.selectedFolder = ""
        End Try
    End Sub

    <Fact>
    Public Sub FolderViewConvertsEveryPngAndRenamesAnExistingTarget()
        Dim folder As String = NewFolder()
        Dim first As Bitmap = MakePng(Path.Combine(folder, "first.png"))
        Dim second As Bitmap = MakePng(Path.Combine(folder, "second.png"))
        Dim target As String = NewFolder()
        ' A file already named second.bmp in the destination must be kept; the new file gets the
        ' SameFileName text before its extension.
        File.WriteAllText(Path.Combine(target, "second.bmp"), "already here")
        StartModule.selectedFolder = folder
        Try
            Using view As New FolderConverter
                Dim said = AnswerDialogs(DialogResult.OK, Sub()
                                                              view.Show()
                                                              ' The destination is set before the click so the
                                                              ' output goes to target, not to the source folder.
                                                              view.textboxDestinationFolder.Text = target
                                                              view.btnBmp.PerformClick()
                                                          End Sub)
                Assert.Empty(said)
            End Using
        Finally
            StartModule.selectedFolder = ""
        End Try
        Assert.Equal("already here", File.ReadAllText(Path.Combine(target, "second.bmp")))
        AssertSamePixels(first, Path.Combine(target, "first.bmp"))
        AssertSamePixels(second, Path.Combine(target, "second" & BullsHitConverter.My.Resources.SameFileName & ".bmp"))
    End Sub

End Class
