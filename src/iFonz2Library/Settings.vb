Namespace iFonz2Library
''' <summary>
''' The launcher's settings, read from and written to one XML file. Each public field that is not
''' an array or the icons is one setting, named as the Configurator's control that edits it and
''' starting at that control's designer value. A missing file leaves these values, no icons and
''' empty home buttons.
''' </summary>
Public Class Settings
    ' General
    Public DirGfx As String = ""
    Public FontName As String = ""
    Public AnimationsSpeed As Integer = 10
    Public StartWithWindows As Boolean
    Public StartWithIcons As Boolean
    Public PushIcons As Boolean
    Public ConfirmClose As Boolean
    ' Home
    Public TextSignal As String = ""
    Public TextSignalColor As Color = SystemColors.Control
    Public TextBattery As String = ""
    Public TextBatteryColor As Color = SystemColors.Control
    Public ShowBackTop As Boolean
    Public TextSizeCalCenter As Integer = 26
    Public TextColorCalCenter As Color = SystemColors.Control
    Public TextSizeCalTop As Integer = 6
    Public TextColorCalTop As Color = SystemColors.Control
    Public HomeNumBtnsXRow As Integer = 3
    Public BackHomeImage As String = ""
    Public BackHomeColor As Color = SystemColors.Control
    ' Home clocks
    Public ShowClocks As String = ""
    Public ClockArrowType As String = ""
    Public ClockBackArrow As Boolean
    Public ClockDimHour As Integer = 4
    Public ClockColorHour As Color = SystemColors.Control
    Public ClockDimMin As Integer = 3
    Public ClockColorMin As Color = SystemColors.Control
    Public ClockDimSec As Integer = 2
    Public ClockColorSec As Color = SystemColors.Control
    Public ClockDigitalHour As Integer = 30
    Public ClockDigitalHourColor As Color = SystemColors.Control
    Public ClockDigitalDay As Integer = 10
    Public ClockDigitalDayColor As Color = SystemColors.Control
    ' Programs
    Public ShowNameIcons As Boolean
    Public IconWidth As Integer = 16
    Public IconHeight As Integer = 16
    Public IconSpaceX As Integer = 0
    Public IconSpaceY As Integer = 0
    Public IconTextSize As Integer = 10
    Public IconTextColor As Color = SystemColors.Control
    Public BackColorIconsPage As Color = SystemColors.Control
    ' Scroll list
    Public ScrollListNumRows As Integer = 5
    Public ScrollListLoadIcons As Boolean
    Public ScrollListWindows As Boolean
    ' The twelve home buttons, one index a button, as the Configurator's arrays of the same names.
    Public HomeBtnsActive(11) As Boolean
    Public HomeBtnsType(11) As String
    Public HomeBtnsImm(11) As String
    Public HomeBtnsLink(11) As String
    Public HomeBtnsLinkArgs(11) As String
    Public HomeBtnsOpenAnim(11) As Boolean
    ''' <summary>
    ''' The programs, keyed by their position in the list, 0 to Count - 1.
    ''' </summary>
    Public Icons As New Dictionary(Of Integer, MyIcon)

    Private FileName As String

    Public Sub New(ByVal FileName As String)
        Me.FileName = FileName
        If Not IO.File.Exists(FileName) Then Exit Sub
        Dim Root As XElement = XElement.Load(FileName)
        For Each Fld As Reflection.FieldInfo In GetType(Settings).GetFields()
            Dim Value As XElement = Root.Element(Fld.Name)
            If Value Is Nothing Then Continue For
            If Fld.FieldType Is GetType(Color) Then
                Fld.SetValue(Me, ColorTranslator.FromHtml(Value.Value))
            Else
                Fld.SetValue(Me, Convert.ChangeType(Value.Value, Fld.FieldType, Globalization.CultureInfo.InvariantCulture))
            End If
        Next
        Dim i As Integer = 0
        For Each Btn As XElement In Root.<HomeButton>
            HomeBtnsActive(i) = CBool(Btn.@Active)
            HomeBtnsType(i) = Btn.@Type
            HomeBtnsImm(i) = Btn.@Image
            HomeBtnsLink(i) = Btn.@Link
            HomeBtnsLinkArgs(i) = Btn.@LinkArgs
            HomeBtnsOpenAnim(i) = CBool(Btn.@OpenAnimation)
            i += 1
        Next
        For Each Icn As XElement In Root.<Icon>
            Icons.Add(Icons.Count, New MyIcon(CInt(Icn.@ID), Icn.@Name, Icn.@Image, Icn.@Link, Icn.@LinkArgs, CBool(Icn.@OpenAnimation), CBool(Icn.@Active)))
        Next
    End Sub

    Public Sub Save()
        Dim Root As XElement = <Settings/>
        For Each Fld As Reflection.FieldInfo In GetType(Settings).GetFields()
            Dim Value As Object = Fld.GetValue(Me)
            If TypeOf Value Is Color Then
                Root.Add(New XElement(Fld.Name, ColorTranslator.ToHtml(Value)))
            ElseIf Not Fld.FieldType.IsArray AndAlso Not TypeOf Value Is IDictionary Then
                Root.Add(New XElement(Fld.Name, Value))
            End If
        Next
        For i As Integer = 0 To 11
            Root.Add(<HomeButton Active=<%= HomeBtnsActive(i) %> Type=<%= HomeBtnsType(i) %> Image=<%= HomeBtnsImm(i) %>
                         Link=<%= HomeBtnsLink(i) %> LinkArgs=<%= HomeBtnsLinkArgs(i) %> OpenAnimation=<%= HomeBtnsOpenAnim(i) %>/>)
        Next
        For i As Integer = 0 To Icons.Count - 1
            Dim Icn As MyIcon = Icons.Item(i)
            Root.Add(<Icon ID=<%= Icn.ID %> Name=<%= Icn.Name %> Image=<%= Icn.Image %> Link=<%= Icn.Link %>
                         LinkArgs=<%= Icn.LinkArgs %> OpenAnimation=<%= Icn.OpenAnimation %> Active=<%= Icn.Active %>/>)
        Next
        Root.Save(FileName)
    End Sub

    ''' <summary>
    ''' Swaps the icons at positions A and B; each keeps its ID equal to its new position.
    ''' </summary>
    Public Sub MoveIcon(ByVal A As Integer, ByVal B As Integer)
        Dim Icn As MyIcon = Icons.Item(A)
        Icons.Item(A) = Icons.Item(B)
        Icons.Item(B) = Icn
        Icons.Item(A).ID = A
        Icn.ID = B
    End Sub

    ''' <summary>
    ''' Removes the icon at Index and moves the ones after it up, so the keys stay 0 to Count - 1.
    ''' </summary>
    Public Sub RemoveIcon(ByVal Index As Integer)
        For i As Integer = Index To Icons.Count - 2
            Icons.Item(i) = Icons.Item(i + 1)
            Icons.Item(i).ID = i
        Next
        Icons.Remove(Icons.Count - 1)
    End Sub
End Class
End Namespace
