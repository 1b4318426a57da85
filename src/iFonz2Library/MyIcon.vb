Namespace iFonz2Library
''' <summary>
''' One program of the launcher's list of icons. ID is its position in Settings.Icons.
''' </summary>
Public Class MyIcon
    Public ID As Integer
    Public Name As String
    Public Image As String
    Public Link As String
    Public LinkArgs As String
    Public OpenAnimation As Boolean
    Public Active As Boolean

    Public Sub New(ByVal ID As Integer, ByVal Name As String, ByVal Image As String, ByVal Link As String, ByVal LinkArgs As String, ByVal OpenAnimation As Boolean, ByVal Active As Boolean)
        Me.ID = ID
        Me.Name = Name
        Me.Image = Image
        Me.Link = Link
        Me.LinkArgs = LinkArgs
        Me.OpenAnimation = OpenAnimation
        Me.Active = Active
    End Sub
End Class
End Namespace
