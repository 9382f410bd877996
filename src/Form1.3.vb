Imports System.Windows.Forms.ComboBox
Imports Microsoft.Win32

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region


    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Resolves against the working directory, not the executable's folder.
        wbControl.Navigate(CurDir() & "/recursos/ayuda/control.html")
        lblVolumen.Text = "Volumen: " & WMP.settings.volume
        ' Value outside Minimum..Maximum throws, so the slider range must cover the player's
        ' volume.
        TrackBar1.Value = WMP.settings.volume
    End Sub

    ''' <summary>
    ''' End exits immediately, so form closing events never run.
    ''' </summary>
    Private Sub MenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem9.Click
        End
    End Sub

End Class
