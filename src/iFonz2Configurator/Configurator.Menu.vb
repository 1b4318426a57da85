Option Explicit On

Imports System.Windows.Forms
Imports iFonz2Library

Namespace iFonz2Configurator
Partial Public Class Configurator
    Inherits System.Windows.Forms.Form

#Region " Menu "

    ''' <summary>
    ''' Every field of Settings that a control of the same name edits is shown in that control.
    ''' The home-button arrays become SettingsOps' own, as the icons are, so the page's edits
    ''' reach Save without a copy.
    ''' </summary>
    Private Sub Configurator_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        SettingsOps = New Settings(DirProgram & "\Settings.xml")
        AddThemes()
        AddFonts()
        For Each Fld As Reflection.FieldInfo In GetType(Settings).GetFields()
            Dim Found() As Control = Controls.Find(Fld.Name, True)
            If Found.Length > 0 Then CallByName(Found(0), ValueProperty(Found(0)), CallType.Let, Fld.GetValue(SettingsOps))
        Next
        lstIcons.Items.Clear()
        For i As Integer = 0 To SettingsOps.Icons.Count - 1
            lstIcons.Items.Add(SettingsOps.Icons.Item(i).Name)
        Next
        If lstIcons.Items.Count > 0 Then lstIcons.SelectedIndex = 0
        HomeBtnsActive = SettingsOps.HomeBtnsActive
        HomeBtnsType = SettingsOps.HomeBtnsType
        HomeBtnsImm = SettingsOps.HomeBtnsImm
        HomeBtnsLink = SettingsOps.HomeBtnsLink
        HomeBtnsLinkArgs = SettingsOps.HomeBtnsLinkArgs
        HomeBtnsOpenAnim = SettingsOps.HomeBtnsOpenAnim
        AnimationsSpeed_ValueChanged(AnimationsSpeed, EventArgs.Empty)
        tcConfig_SelectedIndexChanged(tcConfig, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' The property that holds a setting control's value: a colour button's value is its BackColor.
    ''' </summary>
    Private Function ValueProperty(ByVal Ctrl As Control) As String
        If TypeOf Ctrl Is CheckBox Then Return "Checked"
        If TypeOf Ctrl Is NumericUpDown OrElse TypeOf Ctrl Is TrackBar Then Return "Value"
        If TypeOf Ctrl Is Button Then Return "BackColor"
        Return "Text"
    End Function

    Private Sub mniSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mniSave.Click
        For Each Fld As Reflection.FieldInfo In GetType(Settings).GetFields()
            Dim Found() As Control = Controls.Find(Fld.Name, True)
            If Found.Length > 0 Then Fld.SetValue(SettingsOps, Convert.ChangeType(CallByName(Found(0), ValueProperty(Found(0)), CallType.Get), Fld.FieldType))
        Next
        SettingsOps.Save()
    End Sub

    ''' <summary>
    ''' Close raises FormClosing first, so a handler there can cancel it and keep the window open.
    ''' </summary>
    Private Sub mniExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mniExit.Click
        Me.Close()
    End Sub

#End Region

End Class
End Namespace
