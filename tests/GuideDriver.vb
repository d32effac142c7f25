Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Opens the real form and raises its controls' events as a user's tap does.
Module GuideDriver
    Function OpenGuide() As MKvsDCU_MobileGuide
        Dim guide As New MKvsDCU_MobileGuide()
        guide.Show()
        Return guide
    End Function

    Sub Raise(ByVal target As Control, ByVal handler As String, Optional ByVal e As EventArgs = Nothing)
        If e Is Nothing Then e = EventArgs.Empty
        GetType(Control).GetMethod(handler, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, New Object() {e})
    End Sub

    Sub Tap(ByVal target As Control)
        Raise(target, "OnClick")
    End Sub

    Function Press() As MouseEventArgs
        Return New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)
    End Function

    ' Gives an image list one solid colour an image, so that a test can tell which entry a control shows.
    Sub MarkImages(ByVal list As ImageList, ByVal count As Integer)
        list.ColorDepth = ColorDepth.Depth32Bit
        list.Images.Clear()
        For i As Integer = 0 To count - 1
            Dim mark As New Bitmap(list.ImageSize.Width, list.ImageSize.Height)
            Using g As Graphics = Graphics.FromImage(mark)
                g.Clear(Color.FromArgb(255, i * 20, 0, 0))
            End Using
            list.Images.Add(mark)
        Next
    End Sub

    Function MarkOf(ByVal box As PictureBox) As Integer
        Return CType(box.Image, Bitmap).GetPixel(1, 1).R \ 20
    End Function
End Module
