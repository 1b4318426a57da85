Imports iFonz2Configurator

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the Configurator as a user does, beside a Settings.xml that a test writes (or none),
''' and answers its confirmation boxes.
''' </summary>
Public Module Program
    Public ReadOnly DirProgram As String = IO.Path.GetDirectoryName(New Uri(GetType(Configurator).Assembly.CodeBase).LocalPath)
    Public ReadOnly SettingsFile As String = IO.Path.Combine(DirProgram, "Settings.xml")

    ''' <summary>Writes Xml as Settings.xml (Nothing: no file) and shows a new Configurator.</summary>
    Public Function Start(ByVal Xml As XElement) As Configurator
        If Xml Is Nothing Then IO.File.Delete(SettingsFile) Else Xml.Save(SettingsFile)
        Return Restart()
    End Function

    ''' <summary>Shows a new Configurator over whatever Settings.xml is there now.</summary>
    Public Function Restart() As Configurator
        Dim Form As New Configurator()
        Form.Show()
        Return Form
    End Function

    ''' <summary>Clicks a button on its page, as a user must first turn to that page.</summary>
    Public Sub Click(ByVal Form As Configurator, ByVal Btn As Button)
        Form.tcConfig.SelectedTab = CType(Btn.Parent, TabPage)
        Btn.PerformClick()
    End Sub

    ''' <summary>Clicks Btn and answers the message box it opens with Answer.</summary>
    Public Sub ClickAndAnswer(ByVal Form As Configurator, ByVal Btn As Button, ByVal Answer As DialogResult)
        Using Answerer As New Timer()
            Answerer.Interval = 50
            AddHandler Answerer.Tick, Sub()
                                          For Each Open As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                              If Open IsNot Form Then Open.DialogResult = Answer
                                          Next
                                      End Sub
            Answerer.Start()
            Click(Form, Btn)
        End Using
    End Sub
End Module

''' <summary>A test of a started Configurator; it closes the window and removes Settings.xml.</summary>
Public MustInherit Class FormTest
    Implements IDisposable

    Protected Form As Configurator

    Public Sub Dispose() Implements IDisposable.Dispose
        If Form IsNot Nothing Then Form.Close()
        IO.File.Delete(SettingsFile)
    End Sub
End Class
