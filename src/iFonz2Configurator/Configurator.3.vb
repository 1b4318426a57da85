Namespace iFonz2Configurator
Partial Public Class Configurator
    Inherits System.Windows.Forms.Form

    Private Sub TextColorCalTop_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextColorCalTop.Click
        ' One colour dialog is made on first use and shared by every colour button. It opens
        ' preset to the button's current colour.
        If ColorDialog Is Nothing Then ColorDialog = New ColorDialogEx()
        ColorDialog.SelColor = TextColorCalTop.BackColor
        ColorDialog.ShowDialog()
        ' An empty selection leaves the button colour unchanged. The button's BackColor is the
        ' stored value.
        If Not ColorDialog.SelColor.IsEmpty Then TextColorCalTop.BackColor = ColorDialog.SelColor
    End Sub

    Private Sub BackColorIconsPage_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BackColorIconsPage.Click
        If ColorDialog Is Nothing Then ColorDialog = New ColorDialogEx()
        ColorDialog.SelColor = BackColorIconsPage.BackColor
        ColorDialog.ShowDialog()
        If Not ColorDialog.SelColor.IsEmpty Then BackColorIconsPage.BackColor = ColorDialog.SelColor
    End Sub

    Private Sub lstIcons_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstIcons.SelectedIndexChanged
        If lstIcons.SelectedIndex < 0 Then Exit Sub
        If lstIcons.SelectedIndex > (lstIcons.Items.Count - 1) Then lstIcons.SelectedIndex = lstIcons.Items.Count - 1
        ' The old preview is disposed before a new one is made, so repeated selections do not pile
        ' up undisposed bitmaps.
        If Not pctIcon.Image Is Nothing Then
            pctIcon.Image.Dispose()
            pctIcon.Image = Nothing
        End If
        Dim Sel As Integer = lstIcons.SelectedIndex
        ' Set while the fields are filled from the stored icon. Each assignment below fires
        ' Icon_ValueChanged, which writes all five fields back to the selected icon. Without the
        ' flag, the new icon would take the previous icon's image and link before those fields
        ' were reloaded.
        IconLoad = True
        IconName.Text = SettingsOps.Icons.Item(Sel).Name
        IconImm.Text = SettingsOps.Icons.Item(Sel).Image
        IconLink.Text = SettingsOps.Icons.Item(Sel).Link
        IconLinkArgs.Text = SettingsOps.Icons.Item(Sel).LinkArgs
        IconOpenAnimation.Checked = SettingsOps.Icons.Item(Sel).OpenAnimation
        If IconImm.Text <> String.Empty Then
            If IO.File.Exists(IconImm.Text) Then
                Dim Bmp As Bitmap
                ' The file is copied into a new bitmap and released at once, so the preview does
                ' not keep the image file open while it is shown.
                Using OpnBmp As New Bitmap(IconImm.Text)
                    Bmp = New Bitmap(OpnBmp.Width, OpnBmp.Height)
                    Using Graph As Graphics = Graphics.FromImage(Bmp)
                        Graph.Clear(Color.White)
                        Dim ImgAttr As New Drawing.Imaging.ImageAttributes()
                        ' The top-left pixel's colour is keyed out as transparent, so those areas
                        ' show the white background cleared above.
                        ImgAttr.SetColorKey(OpnBmp.GetPixel(0, 0), OpnBmp.GetPixel(0, 0))
                        Graph.DrawImage(OpnBmp, New Rectangle(0, 0, Bmp.Width, Bmp.Height), 0, 0, Bmp.Width, Bmp.Height, GraphicsUnit.Pixel, ImgAttr)
                    End Using
                End Using
                pctIcon.Image = Bmp
            End If
        End If
        IconLoad = False
    End Sub

    ''' <summary>
    ''' Shared by five controls. When the check box is the sender, TryCast yields Nothing and
    ''' reading Name throws. The empty Catch then skips only the rename or preview step.
    ''' </summary>
    Private Sub Icon_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles IconName.TextChanged, IconOpenAnimation.CheckStateChanged, IconLinkArgs.TextChanged, IconLink.TextChanged, IconImm.TextChanged
        If IconLoad Then Exit Sub
        ' With no icons the fields are blanked. The assignments re-enter this handler and land in
        ' this branch again, since the count is still zero.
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
        Else
            Dim Sel As Integer = lstIcons.SelectedIndex
            Try
                If TryCast(sender, TextBox).Name = "IconName" Then
                    lstIcons.SuspendLayout()
                    lstIcons.Items.Item(Sel) = IconName.Text
                    lstIcons.ResumeLayout()
                End If
            Catch ex As Exception
            End Try
            ' All five fields are written on every change, so the selected icon always matches the
            ' editor.
            SettingsOps.Icons.Item(Sel).Name = IconName.Text
            SettingsOps.Icons.Item(Sel).Image = IconImm.Text
            SettingsOps.Icons.Item(Sel).Link = IconLink.Text
            SettingsOps.Icons.Item(Sel).LinkArgs = IconLinkArgs.Text
            SettingsOps.Icons.Item(Sel).OpenAnimation = IconOpenAnimation.Checked
            Try
                If TryCast(sender, TextBox).Name = "IconImm" Then
                    If Not pctIcon.Image Is Nothing Then
                        pctIcon.Image.Dispose()
                        pctIcon.Image = Nothing
                    End If
                    If IconImm.Text <> String.Empty Then
                        If IO.File.Exists(IconImm.Text) Then
                            Dim Bmp As Bitmap
                            Using OpnBmp As New Bitmap(IconImm.Text)
                                Bmp = New Bitmap(OpnBmp.Width, OpnBmp.Height)
                                Using Graph As Graphics = Graphics.FromImage(Bmp)
                                    Graph.Clear(Color.White)
                                    Dim ImgAttr As New Drawing.Imaging.ImageAttributes()
                                    ImgAttr.SetColorKey(OpnBmp.GetPixel(0, 0), OpnBmp.GetPixel(0, 0))
                                    Graph.DrawImage(OpnBmp, New Rectangle(0, 0, Bmp.Width, Bmp.Height), 0, 0, Bmp.Width, Bmp.Height, GraphicsUnit.Pixel, ImgAttr)
                                End Using
                            End Using
                            pctIcon.Image = Bmp
                        End If
                    End If
                End If
            Catch ex As Exception
            End Try
        End If
    End Sub

    Private Sub IconImmDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IconImmDel.Click
        IconImm.Text = String.Empty
    End Sub

    Private Sub IconLinkDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IconLinkDel.Click
        IconLink.Text = String.Empty
    End Sub

    Private Sub IconLinkArgsDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IconLinkArgsDel.Click
        IconLinkArgs.Text = String.Empty
    End Sub

    Private Sub IconImmBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IconImmBrowse.Click
        ' One file dialog is shared by both browse buttons. A start folder set earlier stays in
        ' place unless it is replaced here.
        If FileDialog Is Nothing Then FileDialog = New OpenFileDialogEx()
        FileDialog.Filter = "*.*"
        ' The dialog starts in the current file's folder only when that folder exists.
        If IconImm.Text <> String.Empty AndAlso IO.Directory.Exists(IO.Path.GetDirectoryName(IconImm.Text)) Then FileDialog.currentPath = IO.Path.GetDirectoryName(IconImm.Text)
        FileDialog.ShowDialog()
        ' An empty file name leaves the field unchanged.
        If FileDialog.FileName <> String.Empty Then IconImm.Text = FileDialog.FileName
    End Sub

    Private Sub IconLinkBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IconLinkBrowse.Click
        If FileDialog Is Nothing Then FileDialog = New OpenFileDialogEx()
        FileDialog.Filter = "*.*"
        If IconLink.Text <> String.Empty AndAlso IO.Directory.Exists(IO.Path.GetDirectoryName(IconLink.Text)) Then FileDialog.currentPath = IO.Path.GetDirectoryName(IconLink.Text)
        FileDialog.ShowDialog()
        If FileDialog.FileName <> String.Empty Then IconLink.Text = FileDialog.FileName
    End Sub

    Private Sub btnUpIcon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpIcon.Click
        ' The top row cannot move up.
        If lstIcons.SelectedIndex = 0 Then Exit Sub
        Dim Sel As Integer = lstIcons.SelectedIndex
        ' After the swap, both list rows are reloaded from the settings so the names follow the
        ' new order. Selecting the moved row then reloads the fields.
        SettingsOps.MoveIcon(Sel - 1, Sel)
        lstIcons.Items(Sel) = SettingsOps.Icons.Item(Sel).Name
        lstIcons.Items(Sel - 1) = SettingsOps.Icons.Item(Sel - 1).Name
        lstIcons.SelectedIndex = Sel - 1
    End Sub

    Private Sub btnDownIcon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDownIcon.Click
        ' The last row cannot move down.
        If lstIcons.SelectedIndex = lstIcons.Items.Count - 1 Then Exit Sub
        Dim Sel As Integer = lstIcons.SelectedIndex
        SettingsOps.MoveIcon(Sel, Sel + 1)
        lstIcons.Items(Sel) = SettingsOps.Icons.Item(Sel).Name
        lstIcons.Items(Sel + 1) = SettingsOps.Icons.Item(Sel + 1).Name
        lstIcons.SelectedIndex = Sel + 1
    End Sub

    Private Sub btnDelIcon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelIcon.Click
        If lstIcons.Items.Count = 0 Then Exit Sub
        Dim Sel As Integer = lstIcons.SelectedIndex
        If MessageBox.Show("Are you sure to remove " & lstIcons.Items.Item(Sel) & "?", "Request confirm", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
            SettingsOps.RemoveIcon(Sel)
            lstIcons.Items.RemoveAt(Sel)
            If lstIcons.Items.Count > 0 Then
                ' The same position is reselected, or the new last row if the removed icon was
                ' last. With three icons, removing index 2 selects index 1.
                If Sel > (lstIcons.Items.Count - 1) Then Sel = lstIcons.Items.Count - 1
                lstIcons.SelectedIndex = Sel
            Else
                ' These clears reach Icon_ValueChanged with an empty list, which also disposes the
                ' preview.
                IconName.Text = String.Empty
                IconImm.Text = String.Empty
                IconLink.Text = String.Empty
                IconLinkArgs.Text = String.Empty
                IconOpenAnimation.Checked = False
            End If
        End If
    End Sub

    Private Sub btnAddIcon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddIcon.Click
        ' Both the key and the id equal the current count, which is the new icon's position at the
        ' end. With four icons the new one gets 4.
        SettingsOps.Icons.Add(lstIcons.Items.Count, New iFonz2Library.MyIcon(lstIcons.Items.Count, "New Program", "", "", "", False, True))
        lstIcons.Items.Add("New Program")
        ' Selecting the new row loads its fields through lstIcons_SelectedIndexChanged.
        lstIcons.SelectedIndex() = lstIcons.Items.Count - 1
    End Sub

    Private Sub TextSignalDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextSignalDel.Click
        ' Yes restores the default label and No clears it. There is no way to cancel and keep the
        ' current text.
        If MessageBox.Show("Restore default setting?", "Request confirm", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
            TextSignal.Text = "Signal"
        Else
            TextSignal.Text = String.Empty
        End If
    End Sub

    Private Sub TextBatteryDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBatteryDel.Click
        ' Yes restores the default label and No clears it. There is no way to cancel and keep the
        ' current text.
        If MessageBox.Show("Restore default setting?", "Request confirm", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
            TextBattery.Text = "Battery"
        Else
            TextBattery.Text = String.Empty
        End If
    End Sub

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

    Private Sub ShowClocks_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ShowClocks.SelectedIndexChanged
        ' Every clock control is disabled first and then enabled for the chosen mode. Text
        ' matching no case leaves them all disabled.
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
        ' The match ignores case, so "Analog" and "analog" behave alike.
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

    Private Sub IconTextColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IconTextColor.Click
        If ColorDialog Is Nothing Then ColorDialog = New ColorDialogEx()
        ColorDialog.SelColor = IconTextColor.BackColor
        ColorDialog.ShowDialog()
        If Not ColorDialog.SelColor.IsEmpty Then IconTextColor.BackColor = ColorDialog.SelColor
    End Sub

    Private Sub AddThemes()
        DirGfx.Items.Clear()
        ' Theme names are the subfolder names under "themes" in DirProgram. The list is cleared
        ' first, so a missing folder leaves it empty.
        If System.IO.Directory.Exists(DirProgram & "\themes") Then
            For Each Dir As String In System.IO.Directory.GetDirectories(DirProgram & "\themes")
                DirGfx.Items.Add(System.IO.Path.GetFileName(Dir))
            Next
        End If
    End Sub

    Private Sub AddFonts()
        Dim Fonts As New System.Drawing.Text.InstalledFontCollection
        ' Items are added without clearing, so each call appends the full family list again.
        For Each Fnt As System.Drawing.FontFamily In Fonts.Families
            FontName.Items.Add(Fnt.Name)
        Next
    End Sub

    Public Sub WriteShadowText(ByRef g As System.Drawing.Graphics, ByVal Txt As String, ByVal Fnt As Font, ByVal Col As Color, ByVal Shadow As Color, ByVal X As Integer, ByVal Y As Integer, ByVal OffsetX As Integer, ByVal OffsetY As Integer)
        ' The shadow is drawn first so the text lands over it. With X = 10 and OffsetX = 2, the
        ' shadow starts at 12. Zero offsets skip the shadow.
        If OffsetX <> 0 Or OffsetY <> 0 Then g.DrawString(Txt, Fnt, New SolidBrush(Shadow), X + OffsetX, Y + OffsetY)
        g.DrawString(Txt, Fnt, New SolidBrush(Col), X, Y)
    End Sub
End Class
End Namespace
