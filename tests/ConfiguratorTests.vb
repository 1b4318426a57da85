Imports iFonz2Configurator

Public Class ConfiguratorTests
    Inherits FormTest

    ''' <summary>
    ''' Checks that each kind of control shows what the written Settings.xml holds, and shows a
    ''' default where the file holds nothing.
    ''' </summary>
    <Fact>
    Public Sub StartShowsTheSettingsFileThemesAndIcons()
        ' The theme list comes from folders under themes beside the program, so Night must exist
        ' to be listed and chosen.
        IO.Directory.CreateDirectory(IO.Path.Combine(DirProgram, "themes", "Night"))
        ' The second icon's Image is Settings.xml itself: a file that exists but holds no picture.
        Form = Start(<Settings>
                         <DirGfx>Night</DirGfx>
                         <AnimationsSpeed>50</AnimationsSpeed>
                         <ConfirmClose>true</ConfirmClose>
                         <TextSignal>Net</TextSignal>
                         <TextSizeCalTop>12</TextSizeCalTop>
                         <TextColorCalTop>#FF0000</TextColorCalTop>
                         <ShowClocks>Digital</ShowClocks>
                         <Icon ID="0" Name="Mail" Image="" Link="/bin/mail" LinkArgs="-n" OpenAnimation="true" Active="true"/>
                         <Icon ID="1" Name="Web" Image=<%= SettingsFile %> Link="/bin/web" LinkArgs="" OpenAnimation="false" Active="true"/>
                     </Settings>)
        Assert.Contains("Night", Form.DirGfx.Items.Cast(Of String)())
        Assert.Equal("Night", Form.DirGfx.Text)
        Assert.NotEmpty(Form.FontName.Items)
        Assert.Equal(50, Form.AnimationsSpeed.Value)
        Assert.True(Form.ConfirmClose.Checked)
        Assert.Equal("Net", Form.TextSignal.Text)
        Assert.Equal(12D, Form.TextSizeCalTop.Value)
        ' #FF0000 becomes the swatch's BackColor; ToArgb compares the colors by value, since
        ' Color.Red also carries a name.
        Assert.Equal(Color.Red.ToArgb(), Form.TextColorCalTop.BackColor.ToArgb())
        ' The file has no TextSizeCalCenter, so 26 is what the form shows by default.
        Assert.Equal(26D, Form.TextSizeCalCenter.Value)
        ' Digital enables only the digital hour controls, so the analog ClockDimHour is off.
        Assert.False(Form.ClockDimHour.Enabled)
        Assert.Equal({"Mail", "Web"}, Form.lstIcons.Items.Cast(Of String)())
        Assert.Equal(0, Form.lstIcons.SelectedIndex)
        Assert.Equal("/bin/mail", Form.IconLink.Text)
        Assert.True(Form.IconOpenAnimation.Checked)
        ' An image file that is no image shows no preview, and the icon's fields stay editable.
        Form.lstIcons.SelectedIndex = 1
        Assert.Null(Form.pctIcon.Image)
        Form.IconLink.Text = "/bin/www"
        ' The edit must reach the icon held in the form's settings, read through GetSettings, not
        ' just the text box.
        Assert.Equal("/bin/www", GetSettings(Form).Icons.Item(1).Link)
    End Sub

    ''' <summary>
    ''' Control values from several pages and an added icon must come back in a fresh form after
    ''' Save and Exit.
    ''' </summary>
    <Fact>
    Public Sub SaveKeepsWhatTheControlsHoldForTheNextStart()
        Form = Start(Nothing)
        Assert.Empty(Form.lstIcons.Items)
        Form.TextBattery.Text = "Power"
        Form.IconWidth.Value = 32
        Form.StartWithWindows.Checked = True
        Form.BackColorIconsPage.BackColor = Color.Blue
        Form.ShowClocks.Text = "Analog"
        Click(Form, Form.btnAddIcon)
        Form.IconName.Text = "Editor"
        Form.IconLinkArgs.Text = "-new"
        Form.mniSave.PerformClick()
        Form.mniExit.PerformClick()
        ' Exit closes and disposes the form, so Restart below reads only what Save wrote.
        Assert.True(Form.IsDisposed)

        Form = Restart()
        Assert.Equal("Power", Form.TextBattery.Text)
        Assert.Equal(32D, Form.IconWidth.Value)
        Assert.True(Form.StartWithWindows.Checked)
        Assert.Equal(Color.Blue.ToArgb(), Form.BackColorIconsPage.BackColor.ToArgb())
        Assert.Equal("Analog", Form.ShowClocks.Text)
        Assert.Equal({"Editor"}, Form.lstIcons.Items.Cast(Of String)())
        Assert.Equal("-new", Form.IconLinkArgs.Text)
    End Sub

    ''' <summary>
    ''' List rows and settings icons must keep one order, with IDs 0 to n-1, through add, move and
    ''' delete.
    ''' </summary>
    <Fact>
    Public Sub IconListRowsAndIconsMoveAndGoTogether()
        Form = Start(Nothing)
        ' Up on an empty list must do nothing and not throw.
        Click(Form, Form.btnUpIcon)
        For Each Name As String In {"A", "B", "C"}
            Click(Form, Form.btnAddIcon)
            Assert.Equal("New Program", Form.lstIcons.SelectedItem)
            Form.IconName.Text = Name
        Next
        ' C was added last and is selected at index 2; Up swaps it with B, giving A, C, B, and the
        ' selection follows it to index 1.
        Click(Form, Form.btnUpIcon)
        AssertInStep(Form, "A", "C", "B")
        Assert.Equal(1, Form.lstIcons.SelectedIndex)
        Form.lstIcons.SelectedIndex = 0
        ' A sits at the top, so Up leaves it; Down then swaps it with C, giving C, A, B.
        Click(Form, Form.btnUpIcon)
        Click(Form, Form.btnDownIcon)
        AssertInStep(Form, "C", "A", "B")
        Form.lstIcons.SelectedIndex = 2
        Click(Form, Form.btnDownIcon)
        AssertInStep(Form, "C", "A", "B")
        ' With no row selected the buttons and the fields touch no icon.
        Form.lstIcons.SelectedIndex = -1
        Click(Form, Form.btnUpIcon)
        Click(Form, Form.btnDownIcon)
        ClickAndAnswer(Form, Form.btnDelIcon, DialogResult.Yes)
        Form.IconName.Text = "D"
        AssertInStep(Form, "C", "A", "B")
        Form.lstIcons.SelectedIndex = 0

        ClickAndAnswer(Form, Form.btnDelIcon, DialogResult.No)
        AssertInStep(Form, "C", "A", "B")
        Form.lstIcons.SelectedIndex = 1
        ' Deleting A at index 1 selects the row that moves up into its place, so the fields show
        ' B.
        ClickAndAnswer(Form, Form.btnDelIcon, DialogResult.Yes)
        AssertInStep(Form, "C", "B")
        Assert.Equal("B", Form.IconName.Text)
        ' With Yes twice, B and then C go, leaving both lists empty and the name field cleared.
        ClickAndAnswer(Form, Form.btnDelIcon, DialogResult.Yes)
        ClickAndAnswer(Form, Form.btnDelIcon, DialogResult.Yes)
        AssertInStep(Form)
        Assert.Equal("", Form.IconName.Text)
    End Sub

    ''' <summary>
    ''' Yes puts the default text back and No empties the box, each field on its own.
    ''' </summary>
    <Fact>
    Public Sub SignalAndBatteryClearRestoreOnYesAndEmptyOnNo()
        Form = Start(<Settings><TextSignal>Net</TextSignal><TextBattery>Power</TextBattery></Settings>)
        ClickAndAnswer(Form, Form.TextSignalDel, DialogResult.Yes)
        ClickAndAnswer(Form, Form.TextBatteryDel, DialogResult.No)
        Assert.Equal({"Signal", ""}, {Form.TextSignal.Text, Form.TextBattery.Text})
        ClickAndAnswer(Form, Form.TextSignalDel, DialogResult.No)
        ClickAndAnswer(Form, Form.TextBatteryDel, DialogResult.Yes)
        Assert.Equal({"", "Battery"}, {Form.TextSignal.Text, Form.TextBattery.Text})
    End Sub

    ''' <summary>Row i of the list is icon i, whose ID is i, and the names are these.</summary>
    Private Sub AssertInStep(ByVal Form As Configurator, ByVal ParamArray Names() As String)
        ' Icons is keyed by position, so Item(i) below throws, failing the test, if the keys have
        ' a gap.
        Dim Icons As Dictionary(Of Integer, iFonz2Library.MyIcon) = GetSettings(Form).Icons
        Assert.Equal(Names, Form.lstIcons.Items.Cast(Of String)())
        Assert.Equal(Names, Enumerable.Range(0, Icons.Count).Select(Function(i) Icons.Item(i).Name))
        ' Each key must equal the icon's own ID, so moves and deletes must renumber the IDs too.
        Assert.All(Icons, Sub(Pair) Assert.Equal(Pair.Key, Pair.Value.ID))
    End Sub

    ''' <summary>
    ''' Reads the form's private SettingsOps field by reflection; if that field is renamed, GetField
    ''' returns Nothing and the call throws.
    ''' </summary>
    Private Function GetSettings(ByVal Form As Configurator) As iFonz2Library.Settings
        Return GetType(Configurator).GetField("SettingsOps", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Form)
    End Function

    ''' <summary>
    ''' Each ShowClocks mode must enable exactly the controls listed for it here and disable the
    ''' rest; Nothing disables all of them.
    ''' </summary>
    <Fact>
    Public Sub ClockModeEnablesItsControls()
        Form = Start(Nothing)
        Dim Analog() As Control = {Form.ClockArrowType, Form.ClockBackArrow, Form.ClockDimHour, Form.ClockColorHour, Form.ClockDimMin, Form.ClockColorMin, Form.ClockDimSec, Form.ClockColorSec}
        Dim Hour() As Control = {Form.ClockDigitalHour, Form.ClockDigitalHourColor}
        Dim Day() As Control = {Form.ClockDigitalDay, Form.ClockDigitalDayColor}
        Dim Modes As New Dictionary(Of String, Control()) From {
            {"All", Analog.Concat(Hour).Concat(Day).ToArray()}, {"Analog", Analog}, {"Analog+Date", Analog.Concat(Day).ToArray()},
            {"Digital", Hour}, {"Digital+Date", Hour.Concat(Day).ToArray()}, {"Nothing", {}}}
        For Each Mode As KeyValuePair(Of String, Control()) In Modes
            Form.ShowClocks.SelectedItem = Mode.Key
            For Each Ctrl As Control In Analog.Concat(Hour).Concat(Day)
                Assert.True(Mode.Value.Contains(Ctrl) = Ctrl.Enabled, Mode.Key & ": " & Ctrl.Name)
            Next
        Next
    End Sub
End Class
