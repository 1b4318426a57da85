Option Explicit On

Imports System.Windows.Forms
Imports iFonz2Library

Namespace iFonz2Configurator
Partial Public Class Configurator
    Inherits System.Windows.Forms.Form

#Region " Menu "

    ''' <summary>
    ''' Close raises FormClosing first, so a handler there can cancel it and keep the window open.
    ''' </summary>
    Private Sub mniExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mniExit.Click
        Me.Close()
    End Sub

#End Region

End Class
End Namespace
