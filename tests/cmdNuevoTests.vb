''' <summary>
''' Checks cmdNuevo's default appearance, its hover colour change and its disposal by an owning
''' container, reading one image pixel to tell which picture shows.
''' </summary>
Public Class cmdNuevoTests
    ''' <summary>
    ''' Exposes the protected mouse handlers so tests can simulate hover and leave without a real
    ''' cursor.
    ''' </summary>
    Private Class Hover
        Inherits Global.cmdNuevo.cmdNuevo
        Sub MoveOver()
            OnMouseMove(New MouseEventArgs(MouseButtons.None, 0, 1, 1, 0))
        End Sub
        Sub LeaveIt()
            OnMouseLeave(EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>
    ''' Reads the centre of the 25 by 25 control; the cast requires Image to be a Bitmap.
    ''' </summary>
    Private Shared Function Shown(c As PictureBox) As Color
        Return CType(c.Image, Bitmap).GetPixel(12, 12)
    End Function

    <Fact> Sub CreatesButtonShowingImage0()
        Dim c As New Global.cmdNuevo.cmdNuevo()
        Assert.Equal(New Size(25, 25), c.Size)
        Assert.Equal(Color.WhiteSmoke, c.BackColor)
        Assert.Equal(BorderStyle.FixedSingle, c.BorderStyle)
        Assert.False(c.TabStop)
        Assert.True(c.Visible)
        ' Comparing ToArgb values avoids Color equality, which also compares names and would fail
        ' against a read pixel.
        Assert.Equal(Color.WhiteSmoke.ToArgb(), Shown(c).ToArgb())
    End Sub

    <Fact> Sub HoverShowsImage1UntilLeave()
        Dim c As New Hover()
        c.MoveOver()
        Assert.Equal(Color.Silver.ToArgb(), Shown(c).ToArgb())
        c.LeaveIt()
        Assert.Equal(Color.WhiteSmoke.ToArgb(), Shown(c).ToArgb())
    End Sub

    <Fact> Sub ContainerHoldsAndDisposesButton()
        Dim container As New System.ComponentModel.Container()
        Dim c As New Global.cmdNuevo.cmdNuevo(container)
        Assert.Same(c, container.Components(0))
        container.Dispose()
        Assert.True(c.IsDisposed)
    End Sub
End Class
