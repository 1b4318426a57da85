' The main window of a settings editor: a Windows Forms form whose controls are spread across
' seven tab pages (general, two program pages, three home pages and a scroll list page). Each
' value control is held in a Friend WithEvents field, so event handlers can bind to it with
' Handles clauses. The class also keeps working state for editing home buttons and icons:
' twelve-slot arrays, two Boolean flags, dialogs and a settings object. Shared Main is the entry
' point; it runs the form's default instance until that window closes.
Namespace iFonz2Configurator
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Configurator
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' The instance field initializers, such as DirProgram and the two fonts, run after the base
    ''' Form constructor and before this body. InitializeComponent is then called first, so the
    ''' WithEvents control fields are assigned before anything else in the form reads them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The debugger steps over this method when only user code is being debugged.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True when Dispose() is called explicitly and False when the finalizer runs.
        ' The component container is released only in the explicit case, because other managed
        ' objects must not be touched during finalization. The Nothing check covers a form whose
        ' container was never created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base Form is disposed on both paths, so its window handle and child controls are
        ' released even when there is no component container.
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' Holds the designer-created components that are not controls; it is released in Dispose.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Declared without WithEvents, so no Handles clause can bind to the menu itself. Its items
    ''' mniSave and mniExit are WithEvents fields and can be handled.
    ''' </summary>
    Private mnMenu As System.Windows.Forms.MainMenu
    ''' <summary>
    ''' Most value controls below are paired with a Label whose name adds the lbl prefix, such as
    ''' DirGfx and lblDirGfx.
    ''' </summary>
    Friend WithEvents tcConfig As System.Windows.Forms.TabControl
    ''' <summary>
    ''' Each of the seven tab pages has a matching pctBack PictureBox field, from pctBackGeneral to
    ''' pctBackHome2.
    ''' </summary>
    Friend WithEvents tpGeneral As System.Windows.Forms.TabPage
    Friend WithEvents tpPrograms1 As System.Windows.Forms.TabPage
    Friend WithEvents lblDirGfx As System.Windows.Forms.Label
    Friend WithEvents DirGfx As System.Windows.Forms.ComboBox
    Friend WithEvents lblFontName As System.Windows.Forms.Label
    Friend WithEvents FontName As System.Windows.Forms.ComboBox
    Friend WithEvents lblAnimationsSpeed As System.Windows.Forms.Label
    Friend WithEvents AnimationsSpeed As System.Windows.Forms.TrackBar
    Friend WithEvents lblStartWithIcons As System.Windows.Forms.Label
    Friend WithEvents StartWithIcons As System.Windows.Forms.CheckBox
    Friend WithEvents lblConfirmClose As System.Windows.Forms.Label
    Friend WithEvents ConfirmClose As System.Windows.Forms.CheckBox
    Friend WithEvents lblPushIcons As System.Windows.Forms.Label
    Friend WithEvents PushIcons As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' These two MenuItem fields are the only menu entries declared, one for saving and one for
    ''' exiting.
    ''' </summary>
    Friend WithEvents mniSave As System.Windows.Forms.MenuItem
    Friend WithEvents mniExit As System.Windows.Forms.MenuItem
    Friend WithEvents tpHome1 As System.Windows.Forms.TabPage
    Friend WithEvents tpScrollList As System.Windows.Forms.TabPage
    Friend WithEvents tpPrograms2 As System.Windows.Forms.TabPage
    Friend WithEvents lblShowNameIcons As System.Windows.Forms.Label
    Friend WithEvents ShowNameIcons As System.Windows.Forms.CheckBox
    Friend WithEvents IconWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblIconsSize As System.Windows.Forms.Label
    Friend WithEvents IconHeight As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblIconsSpace As System.Windows.Forms.Label
    Friend WithEvents IconSpaceY As System.Windows.Forms.NumericUpDown
    Friend WithEvents IconSpaceX As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblIconTextSize As System.Windows.Forms.Label
    Friend WithEvents IconTextSize As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblBackColorIconsPage As System.Windows.Forms.Label
    Friend WithEvents BackColorIconsPage As System.Windows.Forms.Button
    Friend WithEvents pbTop As System.Windows.Forms.PictureBox
    Friend WithEvents pctBackGeneral As System.Windows.Forms.PictureBox
    Friend WithEvents pctBackPrograms1 As System.Windows.Forms.PictureBox
    Friend WithEvents pctBackHome1 As System.Windows.Forms.PictureBox
    Friend WithEvents pctBackPrograms2 As System.Windows.Forms.PictureBox
    Friend WithEvents pctBackScrollList As System.Windows.Forms.PictureBox
    Friend WithEvents lblStartWithWindows As System.Windows.Forms.Label
    Friend WithEvents StartWithWindows As System.Windows.Forms.CheckBox
    Friend WithEvents lblScrollListNumRows As System.Windows.Forms.Label
    Friend WithEvents ScrollListNumRows As System.Windows.Forms.NumericUpDown
    Friend WithEvents ScrollListLoadIcons As System.Windows.Forms.CheckBox
    Friend WithEvents lblScrollListLoadIcons As System.Windows.Forms.Label
    Friend WithEvents ScrollListWindows As System.Windows.Forms.CheckBox
    Friend WithEvents lblScrollListWindows As System.Windows.Forms.Label
    Friend WithEvents tpHome3 As System.Windows.Forms.TabPage
    Friend WithEvents pctBackHome3 As System.Windows.Forms.PictureBox
    Friend WithEvents lstHomeButtons As System.Windows.Forms.ListBox
    Friend WithEvents pctHomeBtn As System.Windows.Forms.PictureBox
    Friend WithEvents HomeBtnActive As System.Windows.Forms.CheckBox
    Friend WithEvents lblHomeBtnActive As System.Windows.Forms.Label
    Friend WithEvents HomeBtnOpenAnim As System.Windows.Forms.CheckBox
    Friend WithEvents lblHomeBtnOpenAnim As System.Windows.Forms.Label
    Friend WithEvents HomeBtnLinkArgs As System.Windows.Forms.TextBox
    Friend WithEvents lblHomeBtnLinkArgs As System.Windows.Forms.Label
    Friend WithEvents HomeBtnLink As System.Windows.Forms.TextBox
    Friend WithEvents lblHomeBtnLink As System.Windows.Forms.Label
    Friend WithEvents HomeBtnImm As System.Windows.Forms.TextBox
    Friend WithEvents lblHomeBtnImm As System.Windows.Forms.Label
    Friend WithEvents lblHomeBtnType As System.Windows.Forms.Label
    Friend WithEvents HomeBtnType As System.Windows.Forms.ComboBox
    Friend WithEvents HomeBtnLinkDel As System.Windows.Forms.Button
    Friend WithEvents HomeBtnImmDel As System.Windows.Forms.Button
    Friend WithEvents HomeBtnLinkArgsDel As System.Windows.Forms.Button
    Friend WithEvents HomeBtnLinkBrowse As System.Windows.Forms.Button
    Friend WithEvents HomeBtnImmBrowse As System.Windows.Forms.Button
    Friend WithEvents BackHomeColor As System.Windows.Forms.Button
    Friend WithEvents lblBackHomeColor As System.Windows.Forms.Label
    Friend WithEvents BackHomeImageBrowse As System.Windows.Forms.Button
    Friend WithEvents BackHomeImageDel As System.Windows.Forms.Button
    Friend WithEvents BackHomeImage As System.Windows.Forms.TextBox
    Friend WithEvents lblBackHomeImage As System.Windows.Forms.Label
    Friend WithEvents tpHome2 As System.Windows.Forms.TabPage
    Friend WithEvents pctBackHome2 As System.Windows.Forms.PictureBox
    Friend WithEvents lblNPage As System.Windows.Forms.Label
    Friend WithEvents txtPreview As System.Windows.Forms.TextBox
    Friend WithEvents lblPreview As System.Windows.Forms.Label
    Friend WithEvents btnDownIcon As System.Windows.Forms.Button
    Friend WithEvents btnUpIcon As System.Windows.Forms.Button
    Friend WithEvents btnDelIcon As System.Windows.Forms.Button
    Friend WithEvents btnAddIcon As System.Windows.Forms.Button
    Friend WithEvents pctIcon As System.Windows.Forms.PictureBox
    Friend WithEvents lblIconPreview As System.Windows.Forms.Label
    Friend WithEvents txtIconPreview As System.Windows.Forms.TextBox
    Friend WithEvents lstIcons As System.Windows.Forms.ListBox
    Friend WithEvents IconName As System.Windows.Forms.TextBox
    Friend WithEvents lblIconName As System.Windows.Forms.Label
    Friend WithEvents IconLinkBrowse As System.Windows.Forms.Button
    Friend WithEvents IconImmBrowse As System.Windows.Forms.Button
    Friend WithEvents IconLinkDel As System.Windows.Forms.Button
    Friend WithEvents IconImmDel As System.Windows.Forms.Button
    Friend WithEvents IconLinkArgsDel As System.Windows.Forms.Button
    Friend WithEvents IconOpenAnimation As System.Windows.Forms.CheckBox
    Friend WithEvents lblIconOpenAnimation As System.Windows.Forms.Label
    Friend WithEvents IconLinkArgs As System.Windows.Forms.TextBox
    Friend WithEvents lblIconLinkArgs As System.Windows.Forms.Label
    Friend WithEvents IconLink As System.Windows.Forms.TextBox
    Friend WithEvents lblIconLink As System.Windows.Forms.Label
    Friend WithEvents IconImm As System.Windows.Forms.TextBox
    Friend WithEvents lblIconImm As System.Windows.Forms.Label
    Friend WithEvents lblShowTopBack As System.Windows.Forms.Label
    Friend WithEvents ShowBackTop As System.Windows.Forms.CheckBox
    Friend WithEvents TextSizeCalTop As System.Windows.Forms.NumericUpDown
    Friend WithEvents TextSizeCalCenter As System.Windows.Forms.NumericUpDown
    Friend WithEvents TextCalTop As System.Windows.Forms.Label
    Friend WithEvents TextCalCenter As System.Windows.Forms.Label
    Friend WithEvents lblCalendarBtn As System.Windows.Forms.Label
    Friend WithEvents pnlCalendarBtn As System.Windows.Forms.TextBox
    Friend WithEvents lblHomeNumBtnsXRow As System.Windows.Forms.Label
    Friend WithEvents HomeNumBtnsXRow As System.Windows.Forms.NumericUpDown
    Friend WithEvents ClockDimHour As System.Windows.Forms.NumericUpDown
    Friend WithEvents ClockColorHour As System.Windows.Forms.Button
    Friend WithEvents lblClockHour As System.Windows.Forms.Label
    Friend WithEvents ClockDimMin As System.Windows.Forms.NumericUpDown
    Friend WithEvents ClockColorMin As System.Windows.Forms.Button
    Friend WithEvents lblClockMinute As System.Windows.Forms.Label
    Friend WithEvents ClockDimSec As System.Windows.Forms.NumericUpDown
    Friend WithEvents ClockColorSec As System.Windows.Forms.Button
    Friend WithEvents lblClockSecond As System.Windows.Forms.Label
    Friend WithEvents lblClockBackArrow As System.Windows.Forms.Label
    Friend WithEvents ClockBackArrow As System.Windows.Forms.CheckBox
    Friend WithEvents lblClockArrowType As System.Windows.Forms.Label
    Friend WithEvents ClockArrowType As System.Windows.Forms.ComboBox
    Friend WithEvents TextBattery As System.Windows.Forms.TextBox
    Friend WithEvents lblTextBattery As System.Windows.Forms.Label
    Friend WithEvents TextSignal As System.Windows.Forms.TextBox
    Friend WithEvents lblTextSignal As System.Windows.Forms.Label
    Friend WithEvents lblShowClocks As System.Windows.Forms.Label
    Friend WithEvents ShowClocks As System.Windows.Forms.ComboBox
    Friend WithEvents ClockDigitalHour As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblClockDigitalHour As System.Windows.Forms.Label
    Friend WithEvents ClockDigitalDay As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblClockDigitalDay As System.Windows.Forms.Label
    Friend WithEvents TextBatteryDel As System.Windows.Forms.Button
    Friend WithEvents TextSignalDel As System.Windows.Forms.Button
    Friend WithEvents TextBatteryColor As System.Windows.Forms.Button
    Friend WithEvents TextSignalColor As System.Windows.Forms.Button
    Friend WithEvents TextColorCalTop As System.Windows.Forms.Button
    Friend WithEvents TextColorCalCenter As System.Windows.Forms.Button
    Friend WithEvents ClockDigitalHourColor As System.Windows.Forms.Button
    Friend WithEvents ClockDigitalDayColor As System.Windows.Forms.Button
    Friend WithEvents IconTextColor As System.Windows.Forms.Button

#End Region

    ''' <summary>
    ''' Declared without an initializer, so it stays Nothing until something assigns it. Any use
    ''' before that raises a NullReferenceException.
    ''' </summary>
    Private SettingsOps As iFonz2Library.Settings
    ''' <summary>
    ''' This is the folder of the running executable, taken from the assembly's CodeBase (a file
    ''' URI, hence LocalPath) rather than the current directory. A launch from another working
    ''' folder still resolves to the same place.
    ''' </summary>
    Private DirProgram As String = System.IO.Path.GetDirectoryName(New Uri(System.Reflection.Assembly.GetExecutingAssembly().GetName().CodeBase).LocalPath)
    ''' <summary>
    ''' Font.Name reads the form's own Font property at the moment field initializers run, which is
    ''' before InitializeComponent. The name therefore comes from the form's font as it stands then.
    ''' The size is 16 points, bold.
    ''' </summary>
    Private fntTab As Font = New Font(Font.Name, 16, FontStyle.Bold)
    ''' <summary>
    ''' Built the same way as fntTab but at 26 points, bold.
    ''' </summary>
    Private fntArrow As Font = New Font(Font.Name, 26, FontStyle.Bold)

    Private RectNext As Rectangle
    Private RectPrev As Rectangle

    ' used for HomeButtons ListBox's
    Dim HomeBtnsActive(11) As Boolean
    ''' <summary>
    ''' Like HomeBtnsActive above, each of these arrays is declared with upper bound 11, giving
    ''' indexes 0 to 11, twelve slots. Because they share that size, one index addresses the same
    ''' slot in all six. A Dim at class level declares a Private field. The Boolean slots start
    ''' False and the String slots start Nothing, not an empty string. In VB the = operator treats
    ''' Nothing and "" as equal, but calling a method such as Length on a Nothing slot throws.
    ''' </summary>
    Dim HomeBtnsType(11) As String
    Dim HomeBtnsImm(11) As String
    Dim HomeBtnsLink(11) As String
    Dim HomeBtnsLinkArgs(11) As String
    Dim HomeBtnsOpenAnim(11) As Boolean
    ''' <summary>
    ''' A class-level Boolean flag that starts False.
    ''' </summary>
    Dim HomeBtnLoad As Boolean = False

    ''' <summary>
    ''' Declared without an initializer, so it stays Nothing until assigned. The same holds for
    ''' ColorDialog on the next line.
    ''' </summary>
    Private FileDialog As OpenFileDialogEx
    Private ColorDialog As ColorDialogEx

    ''' <summary>
    ''' The Shared entry point of the application.
    ''' </summary>
    Public Shared Sub Main()
        ' My.Forms.Configurator creates the default instance of this form on first access.
        ' Application.Run shows that instance and pumps its message loop, returning only when the
        ' form closes.
        System.Windows.Forms.Application.Run(My.Forms.Configurator)
    End Sub

    ''' <summary>
    ''' A second class-level Boolean flag, also False at start, declared apart from HomeBtnLoad.
    ''' </summary>
    Private IconLoad As Boolean = False
End Class
End Namespace
