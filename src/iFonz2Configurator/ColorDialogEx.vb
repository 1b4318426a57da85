Namespace iFonz2Configurator
''' <summary>
''' The colour picker that every colour button shares, built on WinForms' own ColorDialog.
''' SelColor is the colour it opens with and, after ShowDialog, the chosen one, or Color.Empty
''' when the dialog is cancelled.
''' </summary>
Public Class ColorDialogEx
    Public SelColor As Color

    Public Sub ShowDialog()
        Using Dialog As New ColorDialog()
            Dialog.Color = SelColor
            If Dialog.ShowDialog() = DialogResult.OK Then SelColor = Dialog.Color Else SelColor = Color.Empty
        End Using
    End Sub
End Class
End Namespace
