' Handles the editing pages of the configurator form. Swatch buttons open one shared color dialog
' and keep the picked color as their own BackColor. One list edits the entries of
' SettingsOps.Icons, whose row index matches the icon's index. Another list edits twelve
' home-button slots held in parallel arrays. The flags IconLoad and HomeBtnLoad are set while
' fields are filled from the selected entry, so the change handlers, which write every field back
' on each change, don't store a mix of old and new values; a title strip drawn into pbTop steps
' through the tab pages.
Namespace iFonz2Configurator
Partial Public Class Configurator
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared by six swatch buttons: the clicked button's BackColor is both the dialog's start
    ''' color and where the result is kept. The dialog is created on first use and reused
    ''' afterwards, and an empty SelColor after it closes leaves the swatch unchanged.
    ''' </summary>
    Private Sub ColorButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextColorCalTop.Click, TextColorCalCenter.Click, BackHomeColor.Click, ClockColorHour.Click, ClockColorMin.Click, ClockColorSec.Click
        Dim ColorButton As Button = sender
        If ColorDialog Is Nothing Then ColorDialog = New ColorDialogEx()
        ColorDialog.SelColor = ColorButton.BackColor
        ColorDialog.ShowDialog()
        If Not ColorDialog.SelColor.IsEmpty Then ColorButton.BackColor = ColorDialog.SelColor
    End Sub

    Private Sub BackColorIconsPage_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BackColorIconsPage.Click
        If ColorDialog Is Nothing Then ColorDialog = New ColorDialogEx()
        ColorDialog.SelColor = BackColorIconsPage.BackColor
        ColorDialog.ShowDialog()
        If Not ColorDialog.SelColor.IsEmpty Then BackColorIconsPage.BackColor = ColorDialog.SelColor
    End Sub

    ''' <summary>
    ''' Fills the icon fields from the icon at the selected row; the row index is used directly as
    ''' the index into SettingsOps.Icons.
    ''' </summary>
    Private Sub lstIcons_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstIcons.SelectedIndexChanged
        If lstIcons.SelectedIndex < 0 Then Exit Sub
        If lstIcons.SelectedIndex > (lstIcons.Items.Count - 1) Then lstIcons.SelectedIndex = lstIcons.Items.Count - 1
        Dim Sel As Integer = lstIcons.SelectedIndex
        ' Each field assignment below raises Icon_ValueChanged. Without this flag, setting
        ' IconName first would write the new name into the icon together with the image, link and
        ' arguments still showing in the fields from the previously selected icon.
        IconLoad = True
        IconName.Text = SettingsOps.Icons.Item(Sel).Name
        IconImm.Text = SettingsOps.Icons.Item(Sel).Image
        IconLink.Text = SettingsOps.Icons.Item(Sel).Link
        IconLinkArgs.Text = SettingsOps.Icons.Item(Sel).LinkArgs
        IconOpenAnimation.Checked = SettingsOps.Icons.Item(Sel).OpenAnimation
        ' Runs after IconImm is filled, because the preview is read from that field's text.
        ShowPreview(pctIcon, IconImm.Text)
        IconLoad = False
    End Sub

    ''' <summary>
    ''' Shows the image file in Box, or no image when the path is empty, the file is missing or it
    ''' is no image.
    ''' </summary>
    Private Sub ShowPreview(ByVal Box As PictureBox, ByVal File As String)
        ' The old image is disposed before loading, so the box is left empty when the new file is
        ' missing or fails to load.
        If Not Box.Image Is Nothing Then
            Box.Image.Dispose()
            Box.Image = Nothing
        End If
        If File <> String.Empty Then
            If IO.File.Exists(File) Then
                Dim Bmp As Bitmap
                Try
                    ' The file is copied into a new bitmap and the opened one is disposed, so the
                    ' picture box does not keep the file open.
                    Using OpnBmp As New Bitmap(File)
                        Bmp = New Bitmap(OpnBmp.Width, OpnBmp.Height)
                        Using Graph As Graphics = Graphics.FromImage(Bmp)
                            ' The white fill is what shows through wherever the color key below
                            ' makes pixels transparent.
                            Graph.Clear(Color.White)
                            Using ImgAttr As New Drawing.Imaging.ImageAttributes()
                                ' The top-left pixel gives both the low and high end of the key,
                                ' so only pixels of exactly that color are dropped. If that pixel
                                ' is magenta, every magenta pixel shows as white in the preview.
                                ImgAttr.SetColorKey(OpnBmp.GetPixel(0, 0), OpnBmp.GetPixel(0, 0))
                                Graph.DrawImage(OpnBmp, New Rectangle(0, 0, Bmp.Width, Bmp.Height), 0, 0, Bmp.Width, Bmp.Height, GraphicsUnit.Pixel, ImgAttr)
                            End Using
                        End Using
                    End Using
                    Box.Image = Bmp
                Catch ex As ArgumentException
                    ' A file that is no image cannot be opened as a bitmap and shows no preview.
                End Try
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shared by the five icon fields, and also reached when code sets those fields, such as the
    ''' clear buttons, browsing and the delete button.
    ''' </summary>
    Private Sub Icon_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles IconName.TextChanged, IconOpenAnimation.CheckStateChanged, IconLinkArgs.TextChanged, IconLink.TextChanged, IconImm.TextChanged
        If IconLoad Then Exit Sub
        ' With no icons in the list there is nothing to edit, so any change is undone and the
        ' fields and preview are emptied.
        If lstIcons.Items.Count = 0 Then
            IconName.Text = String.Empty
            IconImm.Text = String.Empty
            IconLink.Text = String.Empty
            IconLinkArgs.Text = String.Empty
            IconOpenAnimation.Checked = False
            If Not pctIcon.Image Is Nothing Then
                pctIcon.Image.Dispose()
                pctIcon.Image = Nothing
            End If
        ElseIf lstIcons.SelectedIndex >= 0 Then
            ' Edits go to the selected icon; with no row selected they are not stored.
            Dim Sel As Integer = lstIcons.SelectedIndex
            Try
                ' For the animation checkbox the cast gives Nothing, reading Name throws, and the
                ' empty Catch skips the rename, so only a text box named IconName relabels the
                ' row.
                If TryCast(sender, TextBox).Name = "IconName" Then
                    lstIcons.SuspendLayout()
                    ' The list row follows the name as it is typed.
                    lstIcons.Items.Item(Sel) = IconName.Text
                    lstIcons.ResumeLayout()
                End If
            Catch ex As Exception
            End Try
            ' All five fields are written back on every change, not only the sender's, so the
            ' stored icon matches the form after any single edit.
            SettingsOps.Icons.Item(Sel).Name = IconName.Text
            SettingsOps.Icons.Item(Sel).Image = IconImm.Text
            SettingsOps.Icons.Item(Sel).Link = IconLink.Text
            SettingsOps.Icons.Item(Sel).LinkArgs = IconLinkArgs.Text
            SettingsOps.Icons.Item(Sel).OpenAnimation = IconOpenAnimation.Checked
            Try
                ' The preview is reloaded only when the image path is what changed; the checkbox
                ' sender again falls into the empty Catch.
                If TryCast(sender, TextBox).Name = "IconImm" Then ShowPreview(pctIcon, IconImm.Text)
            Catch ex As Exception
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Clearing the text raises TextChanged, so Icon_ValueChanged stores the empty value in the
    ''' selected icon.
    ''' </summary>
    Private Sub IconImmDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IconImmDel.Click
        IconImm.Text = String.Empty
    End Sub

    Private Sub IconLinkDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IconLinkDel.Click
        IconLink.Text = String.Empty
    End Sub

    Private Sub IconLinkArgsDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IconLinkArgsDel.Click
        IconLinkArgs.Text = String.Empty
    End Sub

    ''' <summary>
    ''' BrowseInto sets the field's text, so the picked path reaches the icon through
    ''' Icon_ValueChanged.
    ''' </summary>
    Private Sub IconImmBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IconImmBrowse.Click
        BrowseInto(IconImm)
    End Sub

    Private Sub IconLinkBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IconLinkBrowse.Click
        BrowseInto(IconLink)
    End Sub

    Private Sub btnUpIcon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpIcon.Click
        ' The top row cannot move up, and with no row selected nothing moves.
        If lstIcons.SelectedIndex <= 0 Then Exit Sub
        Dim Sel As Integer = lstIcons.SelectedIndex
        ' Example: with row 3 selected, MoveIcon gets 2 and 3, rows 2 and 3 are relabeled from the
        ' icons' names, and the selection moves to row 2.
        SettingsOps.MoveIcon(Sel - 1, Sel)
        lstIcons.Items(Sel) = SettingsOps.Icons.Item(Sel).Name
        lstIcons.Items(Sel - 1) = SettingsOps.Icons.Item(Sel - 1).Name
        ' Changing the selection reloads the fields through lstIcons_SelectedIndexChanged.
        lstIcons.SelectedIndex = Sel - 1
    End Sub

    Private Sub btnDownIcon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDownIcon.Click
        ' The last row cannot move down, and with no row selected nothing moves.
        If lstIcons.SelectedIndex < 0 OrElse lstIcons.SelectedIndex = lstIcons.Items.Count - 1 Then Exit Sub
        Dim Sel As Integer = lstIcons.SelectedIndex
        SettingsOps.MoveIcon(Sel, Sel + 1)
        lstIcons.Items(Sel) = SettingsOps.Icons.Item(Sel).Name
        lstIcons.Items(Sel + 1) = SettingsOps.Icons.Item(Sel + 1).Name
        lstIcons.SelectedIndex = Sel + 1
    End Sub

    Private Sub btnDelIcon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelIcon.Click
        If lstIcons.SelectedIndex < 0 Then Exit Sub
        Dim Sel As Integer = lstIcons.SelectedIndex
        If MessageBox.Show("Are you sure to remove " & lstIcons.Items.Item(Sel) & "?", "Request confirm", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
            ' The icon and its list row are removed at the same index, which keeps the row-to-icon
            ' mapping aligned.
            SettingsOps.RemoveIcon(Sel)
            lstIcons.Items.RemoveAt(Sel)
            If lstIcons.Items.Count > 0 Then
                ' Example: with four rows and row 3 deleted, three remain, so Sel 3 is lowered to
                ' 2 and the new last row is selected.
                If Sel > (lstIcons.Items.Count - 1) Then Sel = lstIcons.Items.Count - 1
                lstIcons.SelectedIndex = Sel
            Else
                ' With no icons left, the fields are emptied; any change event this raises takes
                ' the empty-list branch of Icon_ValueChanged.
                IconName.Text = String.Empty
                IconImm.Text = String.Empty
                IconLink.Text = String.Empty
                IconLinkArgs.Text = String.Empty
                IconOpenAnimation.Checked = False
            End If
        End If
    End Sub

    Private Sub btnAddIcon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddIcon.Click
        ' The new icon's index is the row count before adding, so with four rows it gets 4, the
        ' same index its list row takes on the next line.
        SettingsOps.Icons.Add(lstIcons.Items.Count, New iFonz2Library.MyIcon(lstIcons.Items.Count, "New Program", "", "", "", False, True))
        lstIcons.Items.Add("New Program")
        ' Selecting the new row loads its fields for editing.
        lstIcons.SelectedIndex = lstIcons.Items.Count - 1
    End Sub

    Private Sub TextSignalDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextSignalDel.Click
        ' Yes puts back "Signal" and No empties the field, so either answer replaces the current
        ' text.
        If MessageBox.Show("Restore default setting?", "Request confirm", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
            TextSignal.Text = "Signal"
        Else
            TextSignal.Text = String.Empty
        End If
    End Sub

    ''' <summary>
    ''' Same as for the signal text: Yes restores "Battery", No empties the field.
    ''' </summary>
    Private Sub TextBatteryDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBatteryDel.Click
        If MessageBox.Show("Restore default setting?", "Request confirm", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
            TextBattery.Text = "Battery"
        Else
            TextBattery.Text = String.Empty
        End If
    End Sub

    ''' <summary>
    ''' Same lazy-dialog pattern as ColorButton_Click, for this swatch only.
    ''' </summary>
    Private Sub ClockDigitalDayColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClockDigitalDayColor.Click
        If ColorDialog Is Nothing Then ColorDialog = New ColorDialogEx()
        ColorDialog.SelColor = ClockDigitalDayColor.BackColor
        ColorDialog.ShowDialog()
        If Not ColorDialog.SelColor.IsEmpty Then ClockDigitalDayColor.BackColor = ColorDialog.SelColor
    End Sub

    Private Sub ClockDigitalHourColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClockDigitalHourColor.Click
        If ColorDialog Is Nothing Then ColorDialog = New ColorDialogEx()
        ColorDialog.SelColor = ClockDigitalHourColor.BackColor
        ColorDialog.ShowDialog()
        If Not ColorDialog.SelColor.IsEmpty Then ClockDigitalHourColor.BackColor = ColorDialog.SelColor
    End Sub

    Private Sub TextSignalColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextSignalColor.Click
        If ColorDialog Is Nothing Then ColorDialog = New ColorDialogEx()
        ColorDialog.SelColor = TextSignalColor.BackColor
        ColorDialog.ShowDialog()
        If Not ColorDialog.SelColor.IsEmpty Then TextSignalColor.BackColor = ColorDialog.SelColor
    End Sub

    Private Sub TextBatteryColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBatteryColor.Click
        If ColorDialog Is Nothing Then ColorDialog = New ColorDialogEx()
        ColorDialog.SelColor = TextBatteryColor.BackColor
        ColorDialog.ShowDialog()
        If Not ColorDialog.SelColor.IsEmpty Then TextBatteryColor.BackColor = ColorDialog.SelColor
    End Sub

    ''' <summary>
    ''' All twelve clock controls are disabled first, then the chosen mode enables its own group, so
    ''' a text that matches no case leaves them all disabled.
    ''' </summary>
    Private Sub ShowClocks_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ShowClocks.SelectedIndexChanged
        ClockDigitalDay.Enabled = False
        ClockDigitalDayColor.Enabled = False
        ClockArrowType.Enabled = False
        ClockBackArrow.Enabled = False
        ClockDimSec.Enabled = False
        ClockColorSec.Enabled = False
        ClockDimMin.Enabled = False
        ClockColorMin.Enabled = False
        ClockDimHour.Enabled = False
        ClockColorHour.Enabled = False
        ClockDigitalHour.Enabled = False
        ClockDigitalHourColor.Enabled = False
        ' Lowercasing makes the mode match regardless of how the text is capitalized.
        Select Case ShowClocks.Text.ToLower
            Case "all"
                ClockDigitalDay.Enabled = True
                ClockDigitalDayColor.Enabled = True
                ClockArrowType.Enabled = True
                ClockBackArrow.Enabled = True
                ClockDimSec.Enabled = True
                ClockColorSec.Enabled = True
                ClockDimMin.Enabled = True
                ClockColorMin.Enabled = True
                ClockDimHour.Enabled = True
                ClockColorHour.Enabled = True
                ClockDigitalHour.Enabled = True
                ClockDigitalHourColor.Enabled = True
            ' Analog enables the hand settings only; the date and digital-hour controls stay
            ' disabled.
            Case "analog"
                ClockArrowType.Enabled = True
                ClockBackArrow.Enabled = True
                ClockDimSec.Enabled = True
                ClockColorSec.Enabled = True
                ClockDimMin.Enabled = True
                ClockColorMin.Enabled = True
                ClockDimHour.Enabled = True
                ClockColorHour.Enabled = True
            Case "analog+date"
                ClockDigitalDay.Enabled = True
                ClockDigitalDayColor.Enabled = True
                ClockArrowType.Enabled = True
                ClockBackArrow.Enabled = True
                ClockDimSec.Enabled = True
                ClockColorSec.Enabled = True
                ClockDimMin.Enabled = True
                ClockColorMin.Enabled = True
                ClockDimHour.Enabled = True
                ClockColorHour.Enabled = True
            ' Digital enables only the digital-hour controls.
            Case "digital"
                ClockDigitalHour.Enabled = True
                ClockDigitalHourColor.Enabled = True
            Case "digital+date"
                ClockDigitalDay.Enabled = True
                ClockDigitalDayColor.Enabled = True
                ClockDigitalHour.Enabled = True
                ClockDigitalHourColor.Enabled = True
        End Select
    End Sub

    ''' <summary>
    ''' Same lazy-dialog pattern as ColorButton_Click.
    ''' </summary>
    Private Sub IconTextColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IconTextColor.Click
        If ColorDialog Is Nothing Then ColorDialog = New ColorDialogEx()
        ColorDialog.SelColor = IconTextColor.BackColor
        ColorDialog.ShowDialog()
        If Not ColorDialog.SelColor.IsEmpty Then IconTextColor.BackColor = ColorDialog.SelColor
    End Sub

    Private Sub lstHomeButtons_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstHomeButtons.SelectedIndexChanged
        ' The list's last row is empty and is no button.
        If lstHomeButtons.SelectedIndex < 0 OrElse lstHomeButtons.SelectedIndex > 11 Then Exit Sub
        ' Rows 0 to 11 map onto the twelve slots of the HomeBtns arrays.
        Dim Sel As Integer = lstHomeButtons.SelectedIndex
        ' Set while the fields are filled from the button, as IconLoad is for an icon.
        HomeBtnLoad = True
        HomeBtnActive.Checked = HomeBtnsActive(Sel)
        HomeBtnType.Text = HomeBtnsType(Sel)
        HomeBtnImm.Text = HomeBtnsImm(Sel)
        HomeBtnLink.Text = HomeBtnsLink(Sel)
        HomeBtnLinkArgs.Text = HomeBtnsLinkArgs(Sel)
        HomeBtnOpenAnim.Checked = HomeBtnsOpenAnim(Sel)
        ' The preview comes from the image path just loaded into HomeBtnImm.
        ShowPreview(pctHomeBtn, HomeBtnImm.Text)
        HomeBtnLoad = False
    End Sub

    ''' <summary>
    ''' Shared by the six home-button fields; writes them all back into the parallel arrays at the
    ''' selected slot.
    ''' </summary>
    Private Sub HomeBtn_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HomeBtnActive.CheckStateChanged, HomeBtnType.SelectedIndexChanged, HomeBtnImm.TextChanged, HomeBtnLink.TextChanged, HomeBtnLinkArgs.TextChanged, HomeBtnOpenAnim.CheckStateChanged
        If HomeBtnLoad Then Exit Sub
        Dim Sel As Integer = lstHomeButtons.SelectedIndex
        ' The same 0 to 11 range as the selection handler, so edits made with no row or the empty
        ' last row selected are not stored.
        If Sel < 0 OrElse Sel > 11 Then Exit Sub
        HomeBtnsActive(Sel) = HomeBtnActive.Checked
        HomeBtnsType(Sel) = HomeBtnType.Text
        HomeBtnsImm(Sel) = HomeBtnImm.Text
        HomeBtnsLink(Sel) = HomeBtnLink.Text
        HomeBtnsLinkArgs(Sel) = HomeBtnLinkArgs.Text
        HomeBtnsOpenAnim(Sel) = HomeBtnOpenAnim.Checked
        ' The sender is compared by reference, so only a change to the image path reloads the
        ' preview.
        If sender Is HomeBtnImm Then ShowPreview(pctHomeBtn, HomeBtnImm.Text)
    End Sub

    ''' <summary>
    ''' Clearing raises TextChanged, so HomeBtn_ValueChanged stores the empty value in the selected
    ''' slot.
    ''' </summary>
    Private Sub HomeBtnImmDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HomeBtnImmDel.Click
        HomeBtnImm.Text = String.Empty
    End Sub

    Private Sub HomeBtnLinkDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HomeBtnLinkDel.Click
        HomeBtnLink.Text = String.Empty
    End Sub

    Private Sub HomeBtnLinkArgsDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HomeBtnLinkArgsDel.Click
        HomeBtnLinkArgs.Text = String.Empty
    End Sub

    Private Sub HomeBtnImmBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HomeBtnImmBrowse.Click
        BrowseInto(HomeBtnImm)
    End Sub

    Private Sub HomeBtnLinkBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HomeBtnLinkBrowse.Click
        BrowseInto(HomeBtnLink)
    End Sub

    ''' <summary>
    ''' Picks a file into Field, for every browse button.
    ''' </summary>
    Private Sub BrowseInto(ByVal Field As TextBox)
        ' One file dialog is shared by all the browse buttons. A start folder set earlier stays in
        ' place unless it is replaced here.
        If FileDialog Is Nothing Then FileDialog = New OpenFileDialogEx()
        ' The filter is set again on each call, since the dialog object is shared.
        FileDialog.Filter = "*.*"
        ' The dialog opens in the folder of the path already in the field, but only when that
        ' folder exists; otherwise it keeps the folder it had before.
        If Field.Text <> String.Empty AndAlso IO.Directory.Exists(IO.Path.GetDirectoryName(Field.Text)) Then FileDialog.currentPath = IO.Path.GetDirectoryName(Field.Text)
        FileDialog.ShowDialog()
        ' An empty FileName leaves the field unchanged. Setting Text raises the field's
        ' TextChanged, which for the icon and home-button fields stores the path.
        If FileDialog.FileName <> String.Empty Then Field.Text = FileDialog.FileName
    End Sub

    Private Sub BackHomeImageBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackHomeImageBrowse.Click
        BrowseInto(BackHomeImage)
    End Sub

    Private Sub BackHomeImageDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackHomeImageDel.Click
        BackHomeImage.Text = String.Empty
    End Sub

    Private Sub AnimationsSpeed_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AnimationsSpeed.ValueChanged
        ' The label shows the slider value next to the word, for example "Speed 5".
        lblAnimationsSpeed.Text = "Speed " & AnimationsSpeed.Value
    End Sub

    ''' <summary>
    ''' Draws the page's title into pbTop between a previous and a next arrow, and numbers the
    ''' page in lblNPage.
    ''' </summary>
    Private Sub tcConfig_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tcConfig.SelectedIndexChanged
        ' Two square hit areas as tall as pbTop sit at its left and right ends; pbTop_Click tests
        ' against them. With pbTop 240 by 30, RectPrev is (0,0,30,30) and RectNext is
        ' (210,0,30,30).
        RectPrev = New Rectangle(0, 0, pbTop.Height, pbTop.Height)
        RectNext = New Rectangle(pbTop.Width - pbTop.Height, 0, pbTop.Height, pbTop.Height)
        Dim Bmp As New Bitmap(pbTop.Width, pbTop.Height)
        Dim Graph As Graphics = Graphics.FromImage(Bmp)
        ' The strip background takes the selected tab's color.
        Graph.Clear(tcConfig.SelectedTab.BackColor)
        WriteShadowText(Graph, "<", fntArrow, Color.White, Color.Black, RectPrev.X, RectPrev.Y, 2, 2)
        WriteShadowText(Graph, ">", fntArrow, Color.White, Color.Black, RectNext.X, RectNext.Y, 2, 2)
        ' The title starts right after the left arrow and is centered vertically: with a height of
        ' 30 and a font height of 18, it is drawn at y 6.
        WriteShadowText(Graph, tcConfig.SelectedTab.Text, fntTab, Color.White, Color.Black, RectPrev.Right, (pbTop.Height - fntTab.Height) \ 2, 2, 2)
        Graph.Dispose()
        ' The previous strip image is disposed before it is replaced, so a tab change does not
        ' leave one bitmap behind each time.
        If Not pbTop.Image Is Nothing Then pbTop.Image.Dispose()
        pbTop.Image = Bmp
        ' Example: the second of five tabs shows "2/5".
        lblNPage.Text = (tcConfig.SelectedIndex + 1) & "/" & tcConfig.TabCount
    End Sub

    Private Sub pbTop_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbTop.Click
        ' The screen mouse position is turned into pbTop coordinates to match the rectangles
        ' computed at the last tab change.
        Dim Pnt As Point = pbTop.PointToClient(Control.MousePosition)
        ' There is no page before the first or after the last.
        If RectPrev.Contains(Pnt) AndAlso tcConfig.SelectedIndex > 0 Then tcConfig.SelectedIndex -= 1
        If RectNext.Contains(Pnt) AndAlso tcConfig.SelectedIndex < tcConfig.TabCount - 1 Then tcConfig.SelectedIndex += 1
    End Sub

    ''' <summary>
    ''' Fills the theme list with the names of the subfolders of DirProgram's themes folder. It is
    ''' cleared first, so repeat calls don't duplicate entries, and it stays empty when that folder
    ''' does not exist.
    ''' </summary>
    Private Sub AddThemes()
        DirGfx.Items.Clear()
        If System.IO.Directory.Exists(DirProgram & "\themes") Then
            For Each Dir As String In System.IO.Directory.GetDirectories(DirProgram & "\themes")
                ' GetFileName returns the last part of the folder path, which is the theme
                ' folder's own name.
                DirGfx.Items.Add(System.IO.Path.GetFileName(Dir))
            Next
        End If
    End Sub

    ''' <summary>
    ''' Adds one entry per installed font family name to the FontName list.
    ''' </summary>
    Private Sub AddFonts()
        Dim Fonts As New System.Drawing.Text.InstalledFontCollection
        For Each Fnt As System.Drawing.FontFamily In Fonts.Families
            FontName.Items.Add(Fnt.Name)
        Next
    End Sub

    ''' <summary>
    ''' Draws the shadow first at the offset and then the text over it at X, Y, so with positive
    ''' offsets the shadow shows below and to the right. With X 30, Y 6 and offsets 2, 2, the shadow
    ''' lands at 32, 8. When both offsets are zero, no shadow is drawn.
    ''' </summary>
    Public Sub WriteShadowText(ByRef g As System.Drawing.Graphics, ByVal Txt As String, ByVal Fnt As Font, ByVal Col As Color, ByVal Shadow As Color, ByVal X As Integer, ByVal Y As Integer, ByVal OffsetX As Integer, ByVal OffsetY As Integer)
        Using ShadowBrush As New SolidBrush(Shadow), TextBrush As New SolidBrush(Col)
            If OffsetX <> 0 Or OffsetY <> 0 Then g.DrawString(Txt, Fnt, ShadowBrush, X + OffsetX, Y + OffsetY)
            g.DrawString(Txt, Fnt, TextBrush, X, Y)
        End Using
    End Sub
End Class
End Namespace
