''' <summary>
''' Checks the header strip above the seven tab pages. Turning a page must redraw the pbTop image
''' and set lblNPage to n/7. Pixels compares the image before and after as base64 PNG text, and the
''' speed label shows "Speed" and the current AnimationsSpeed value. Clicks near the left or right
''' edge of the header turn one page back or forward and stop at the first and last page, while a
''' click in the middle changes nothing. ClickTop moves the real cursor before raising the click,
''' since OnClick carries no coordinates.
''' </summary>
Public Class HeaderTests
    Inherits FormTest

    <Fact>
    Public Sub PageChangeRedrawsTheHeaderAndNumbersThePage()
        Form = Start(Nothing)
        Assert.Equal("1/7", Form.lblNPage.Text)
        Dim First As String = Pixels(Form.pbTop.Image)
        Form.tcConfig.SelectedIndex = 2
        Assert.Equal("3/7", Form.lblNPage.Text)
        Assert.NotEqual(First, Pixels(Form.pbTop.Image))
        Assert.Equal("Speed 10", Form.lblAnimationsSpeed.Text)
        Form.AnimationsSpeed.Value = 70
        Assert.Equal("Speed 70", Form.lblAnimationsSpeed.Text)
    End Sub

    <Fact>
    Public Sub ArrowsTurnPagesButNotPastTheEnds()
        Form = Start(Nothing)
        Dim Prev As New Point(5, Form.pbTop.Height \ 2)
        Dim [Next] As New Point(Form.pbTop.Width - 5, Form.pbTop.Height \ 2)
        ClickTop(Prev)
        Assert.Equal(0, Form.tcConfig.SelectedIndex)
        ClickTop([Next])
        ClickTop([Next])
        Assert.Equal(2, Form.tcConfig.SelectedIndex)
        ClickTop(Prev)
        Assert.Equal("2/7", Form.lblNPage.Text)
        ClickTop(New Point(Form.pbTop.Width \ 2, Form.pbTop.Height \ 2))
        Assert.Equal(1, Form.tcConfig.SelectedIndex)
        Form.tcConfig.SelectedIndex = 6
        ClickTop([Next])
        Assert.Equal(6, Form.tcConfig.SelectedIndex)
    End Sub

    ''' <summary>Puts the mouse on Pnt of the header and clicks there.</summary>
    Private Sub ClickTop(ByVal Pnt As Point)
        Cursor.Position = Form.pbTop.PointToScreen(Pnt)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Form.pbTop, {EventArgs.Empty})
    End Sub

    Private Function Pixels(ByVal Img As Image) As String
        Using Stream As New IO.MemoryStream()
            Img.Save(Stream, Imaging.ImageFormat.Png)
            Return Convert.ToBase64String(Stream.ToArray())
        End Using
    End Function
End Class
