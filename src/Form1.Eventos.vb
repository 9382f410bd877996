Imports System.Windows.Forms.ComboBox
Imports Microsoft.Win32

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The help page is found from the program's own folder rather than the current folder, so
        ' starting the program from another folder still opens it; the path is joined with "/".
        wbControl.Navigate(My.Application.Info.DirectoryPath & "/recursos/ayuda/control.html")
        ' The label and slider start from the player's own volume: with the player at 50 the label
        ' reads "Volumen: 50" and the slider sits at 50.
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

    ''' <summary>
    ''' Channels are matched by the leaf's text, as in frmWebcam. Country nodes such as
    ''' "España [3]" match nothing, so they leave the labels and the player as they were.
    ''' </summary>
    Private Sub Arbol_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles Arbol.AfterSelect
        ' Each channel has its own If, and all of them are checked in turn. A node whose text
        ' matches none of them changes nothing here.
        If e.Node.Text = "Antena 3" Then
            lblNombre.Text = e.Node.Text
            lblPais.Text = "España"
            lblGenero.Text = "Generalista"
            ' Setting URL makes the player raise OpenStateChange, so WMP_OpenStateChange has
            ' already put the media name in lblClip when this line returns; for this address that
            ' name is "antena3".
            WMP.URL = "http://www.antena3.com/directo/antena3.asx"
        End If

        If e.Node.Text = "TVE" Then
            lblNombre.Text = e.Node.Text
            lblPais.Text = "España"
            lblGenero.Text = "Generalista"
            WMP.URL = "http://www.rtve.es/tve/directo/tve1.asx"
        End If

        If e.Node.Text = "Telemadrid" Then
            lblNombre.Text = e.Node.Text
            lblPais.Text = "España"
            lblGenero.Text = "Autonómica"
            WMP.URL = "mms://directo.telemadrid.es/telemadrid"
        End If

        If e.Node.Text = "3Sat" Then
            lblNombre.Text = e.Node.Text
            lblPais.Text = "Alemania"
            lblGenero.Text = "Cultural"
            WMP.URL = "http://www.3sat.de/live/3sat.asx"
        End If

        If e.Node.Text = "N24" Then
            lblNombre.Text = e.Node.Text
            lblPais.Text = "Alemania"
            lblGenero.Text = "Noticias"
            WMP.URL = "http://www.n24.de/live/n24.asx"
        End If

        If e.Node.Text = "RTP" Then
            lblNombre.Text = e.Node.Text
            lblPais.Text = "Portugal"
            lblGenero.Text = "Generalista"
            WMP.URL = "http://www.rtp.pt/live/rtp1.asx"
        End If
    End Sub

    ''' <summary>
    ''' MenuItem12 shares this handler, so the menu and toolbar button 7 (through PerformClick)
    ''' start playback the same way.
    ''' </summary>
    Private Sub btnPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPlay.Click, MenuItem12.Click
        WMP.Ctlcontrols.play()
    End Sub

    Private Sub btnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStop.Click, MenuItem14.Click
        ' The player's StatusChange comes later from its own timer. When the next lines run,
        ' lblStatus still shows the old text.
        WMP.Ctlcontrols.stop()
        ' As in frmRadio's Button2_Click: "Detenido" only while the buffering text is still shown.
        If lblStatus.Text = "Cargando el Buffer: " & WMP.network.bufferingProgress & " %" Then
            ' The timer must stop first, or its next tick would write the buffering text over
            ' "Detenido". If the label matches, for example "Cargando el Buffer: 25 %" while
            ' progress is still 25, it is replaced at once. Otherwise it keeps the old status
            ' until StatusChange arrives.
            timBuffer.Enabled = False
            lblStatus.Text = "Detenido"
        End If
    End Sub

    Private Sub btnMute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMute.Click, MenuItem16.Click
        ' The mute state is kept in lblMute.Visible, as in frmRadio's Button3_Click.
        If lblMute.Visible = False Then
            WMP.settings.mute = True
            lblMute.Visible = True
        Else
            WMP.settings.mute = False
            lblMute.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' This only turns full screen on; nothing in this form turns it off.
    ''' </summary>
    Private Sub btnFull_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFull.Click, MenuItem18.Click
        WMP.fullScreen = True
    End Sub

    ''' <summary>
    ''' Scroll comes only from the user moving the slider, not from code setting Value. That is why
    ''' MenuItem20_Click calls this handler itself.
    ''' </summary>
    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
        WMP.settings.volume = TrackBar1.Value
        ' The label rereads the volume from the player, so it shows whatever value the player
        ' kept.
        lblVolumen.Text = "Volumen: " & WMP.settings.volume
    End Sub

    Private Sub WMP_StatusChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles WMP.StatusChange
        ' Any status change ends the buffering display. The timer is turned off so its ticks stop
        ' writing over the new status.
        lblStatus.Text = WMP.status
        timBuffer.Enabled = False
    End Sub

    Private Sub WMP_Buffering(ByVal sender As System.Object, ByVal e As AxWMPLib._WMPOCXEvents_BufferingEvent) Handles WMP.Buffering
        ' The progress text is refreshed by timBuffer ticks from here until the next StatusChange
        ' turns the timer off.
        timBuffer.Enabled = True
    End Sub

    Private Sub timBuffer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timBuffer.Tick
        ' At 50 percent this reads "Cargando el Buffer: 50 %". btnStop_Click rebuilds this exact
        ' string to tell whether buffering is still on show.
        lblStatus.Text = "Cargando el Buffer: " & WMP.network.bufferingProgress & " %"
    End Sub

    Private Sub WMP_OpenStateChange(ByVal sender As Object, ByVal e As AxWMPLib._WMPOCXEvents_OpenStateChangeEvent) Handles WMP.OpenStateChange
        lblClip.Text = WMP.currentMedia.name
    End Sub

    Private Sub timContador_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timContador.Tick
        ' CInt needs txtContador to hold an integer; on each tick it goes from "1" to "2" and so
        ' on.
        txtContador.Text = CInt(txtContador.Text) + 1
    End Sub

    ''' <summary>
    ''' frmRegistrar and the first four windows show a new Form1 when they close, so this one hides.
    ''' </summary>
    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click, MenuItem3.Click, MenuItem4.Click, MenuItem5.Click, MenuItem6.Click
        Dim ventana As Form
        ' Only the five handled items reach here, so the Else branch is MenuItem6.
        If sender Is MenuItem2 Then
            ventana = New frmRegistrar
        ElseIf sender Is MenuItem3 Then
            ventana = New frmRadio
        ElseIf sender Is MenuItem4 Then
            ventana = New frmWebcam
        ElseIf sender Is MenuItem5 Then
            ventana = New frmTrailers
        Else
            ventana = New frmVideoClips
        End If
        ventana.Show()
        ' Hide keeps this form and its player alive; it is not closed, because closing it ends the
        ' program through Form1_Closed.
        Me.Hide()
    End Sub

    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
        ' TeleTexto and frmChat open beside the main window, which stays visible.
        Dim f As New TeleTexto
        f.Show()
    End Sub

    Private Sub MenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem11.Click
        Dim f As New frmChat
        f.Show()
    End Sub

    Private Sub MenuItem20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem20.Click, MenuItem21.Click
        ' MenuItem20 raises the volume by LargeChange and MenuItem21 lowers it by the same amount.
        Dim paso As Integer = If(sender Is MenuItem20, TrackBar1.LargeChange, -TrackBar1.LargeChange)
        ' Clamping keeps Value inside the slider's range, since a value outside it throws. With
        ' Maximum 100, a step of 10 from 95 gives Min(100, 105) = 100.
        TrackBar1.Value = Math.Max(TrackBar1.Minimum, Math.Min(TrackBar1.Maximum, TrackBar1.Value + paso))
        ' Setting Value in code raises no Scroll, so the handler is called to pass the new value
        ' to the player and the label.
        TrackBar1_Scroll(sender, e)
    End Sub

    Private Sub MenuItem23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem23.Click
        Me.TopMost = Not Me.TopMost
        ' The menu check mark mirrors TopMost after each toggle.
        MenuItem23.Checked = Me.TopMost
    End Sub

    Private Sub MenuItem26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem26.Click
        MsgBox("VeoTV Pro", MsgBoxStyle.Information, "Acerca de VeoTV Pro")
    End Sub

    ''' <summary>
    ''' Buttons are taken by their index in ToolBar1.Buttons, as in frmTrailers: 0 to 5 open the
    ''' windows, 6 is the separator, 7 to 10 drive the player.
    ''' </summary>
    Private Sub ToolBar1_ButtonClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick
        ' Each entry sits at the same index as its button in ToolBar1.Buttons, and Nothing stands
        ' at the separator's place. A button not in the collection gives IndexOf -1, and a twelfth
        ' button gives 11; both fall outside the array and throw.
        Dim acciones() As MenuItem = {MenuItem3, MenuItem4, MenuItem5, MenuItem6, MenuItem7, MenuItem11, Nothing, MenuItem12, MenuItem14, MenuItem16, MenuItem18}
        Dim accion As MenuItem = acciones(ToolBar1.Buttons.IndexOf(e.Button))
        ' PerformClick runs the menu item's own handler, so each toolbar button behaves exactly
        ' like its menu, including hiding this form.
        If Not accion Is Nothing Then accion.PerformClick()
    End Sub

    Private Sub Form1_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        ' MenuItem9 runs End, so closing the main window ends the whole process.
        MenuItem9.PerformClick()
    End Sub

End Class
