''' <summary>
''' Edits one home button on the tpHome3 page and checks that its values stay with that row when
''' other rows are chosen, and that they survive Save and a restart. A 4x4 PNG written beside the
''' program gives the preview a real image to load. AssertButton compares the four texts as one
''' array and the two check states as another.
''' </summary>
Public Class HomeButtonsTests
    Inherits FormTest

    <Fact>
    Public Sub EditedButtonKeepsItsValuesAcrossSelectionAndSave()
        Dim Image As String = IO.Path.Combine(DirProgram, "button.png")
        Using Bmp As New Bitmap(4, 4)
            Bmp.Save(Image, Imaging.ImageFormat.Png)
        End Using
        Form = Start(Nothing)
        Form.tcConfig.SelectedTab = Form.tpHome3
        Form.lstHomeButtons.SelectedIndex = 1
        Form.HomeBtnActive.CheckState = CheckState.Checked
        Form.HomeBtnType.SelectedItem = "Phone"
        Form.HomeBtnImm.Text = Image
        Form.HomeBtnLink.Text = "/bin/phone"
        Form.HomeBtnLinkArgs.Text = "-d"
        Form.HomeBtnOpenAnim.CheckState = CheckState.Checked
        Assert.NotNull(Form.pctHomeBtn.Image)

        Form.lstHomeButtons.SelectedIndex = 4
        ' Row 4 was never edited, so its fields and preview are empty.
        AssertButton("", "", "", "", False, False)
        Assert.Null(Form.pctHomeBtn.Image)
        ' The last row is no button: selecting it keeps the fields, and edits there go nowhere.
        Form.lstHomeButtons.SelectedIndex = 12
        AssertButton("", "", "", "", False, False)
        Form.HomeBtnLink.Text = "/bin/none"
        Form.lstHomeButtons.SelectedIndex = 4
        AssertButton("", "", "", "", False, False)

        Form.lstHomeButtons.SelectedIndex = 1
        AssertButton("Phone", Image, "/bin/phone", "-d", True, True)
        Assert.NotNull(Form.pctHomeBtn.Image)
        ' The arguments are cleared before saving, so after the restart LinkArgs must come back
        ' empty.
        Click(Form, Form.HomeBtnLinkArgsDel)
        Form.mniSave.PerformClick()
        Form.Close()

        Form = Restart()
        Form.lstHomeButtons.SelectedIndex = 1
        AssertButton("Phone", Image, "/bin/phone", "", True, True)
        ' FormTest's Dispose removes only Settings.xml, so the picture is deleted here.
        IO.File.Delete(Image)
    End Sub

    Private Sub AssertButton(ByVal Type As String, ByVal Image As String, ByVal Link As String, ByVal LinkArgs As String, ByVal Active As Boolean, ByVal OpenAnim As Boolean)
        Assert.Equal({Type, Image, Link, LinkArgs}, {Form.HomeBtnType.Text, Form.HomeBtnImm.Text, Form.HomeBtnLink.Text, Form.HomeBtnLinkArgs.Text})
        Assert.Equal({Active, OpenAnim}, {Form.HomeBtnActive.Checked, Form.HomeBtnOpenAnim.Checked})
    End Sub
End Class
