''' <summary>
''' Checks cmdCargar's default look, its hover image swap, and its disposal through a container. It
''' tells images apart by one pixel, and it fires protected Control handlers through reflection
''' because the tests cannot call them directly.
''' </summary>
Public Class cmdCargarTests
    Private Shared Function Shows(ByVal c As cmdCargar.cmdCargar, ByVal index As Integer) As Boolean
        ' Only the pixel at (9, 9) is compared, so two list images that match at that point would
        ' count as the same image.
        Return CObj(c.Image).GetPixel(9, 9) = CObj(c.ImageList.Images(index)).GetPixel(9, 9)
    End Function

    Private Shared Sub Raise(ByVal c As Control, ByVal name As String, ByVal e As EventArgs)
        ' The non-public instance method is looked up by name on Control, so a misspelled name
        ' gives Nothing and Invoke then fails.
        GetType(Control).GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {e})
    End Sub

    <Fact> Public Sub PlacedOnAFormShowsImage0()
        Dim c As New cmdCargar.cmdCargar
        Assert.True(Shows(c, 0))
        Assert.Equal(New System.Drawing.Size(25, 25), c.Size)
        Assert.Equal(System.Drawing.Color.WhiteSmoke, c.BackColor)
        Assert.Equal(BorderStyle.FixedSingle, c.BorderStyle)
    End Sub

    <Fact> Public Sub HoverShowsImage1UntilTheMouseLeaves()
        Dim c As New cmdCargar.cmdCargar
        ' The point (9, 9) lies inside the 25 by 25 control.
        Raise(c, "OnMouseMove", New MouseEventArgs(0, 0, 9, 9, 0))
        Assert.True(Shows(c, 1))
        Raise(c, "OnMouseLeave", EventArgs.Empty)
        Assert.True(Shows(c, 0))
    End Sub

    <Fact> Public Sub ContainerDisposesItAndItsImageList()
        Dim box As New System.ComponentModel.Container, c As New cmdCargar.cmdCargar(box), imagesGone = False
        AddHandler c.ImageList.Disposed, Sub() imagesGone = True
        Assert.Same(c, box.Components(0))
        box.Dispose()
        Assert.True(c.IsDisposed And imagesGone)
    End Sub
End Class
