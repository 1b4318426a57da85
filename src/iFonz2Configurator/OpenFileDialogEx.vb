Namespace iFonz2Configurator
''' <summary>
''' The file picker that every browse button shares, built on WinForms' own OpenFileDialog.
''' Filter is a bare pattern such as "*.*", currentPath the folder it opens in, and FileName,
''' after ShowDialog, the chosen file, or "" when the dialog is cancelled.
''' </summary>
Public Class OpenFileDialogEx
    Public Filter As String
    Public currentPath As String
    Public FileName As String = String.Empty

    Public Sub ShowDialog()
        Using Dialog As New OpenFileDialog()
            Dialog.Filter = Filter & "|" & Filter
            Dialog.InitialDirectory = currentPath
            If Dialog.ShowDialog() = DialogResult.OK Then FileName = Dialog.FileName Else FileName = String.Empty
        End Using
    End Sub
End Class
End Namespace
