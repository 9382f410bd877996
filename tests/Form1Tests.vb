Imports System.IO

''' <summary>
''' Each test builds its own Form1 through Principal and drives it on the test thread, pumping
''' messages with Esperar where the player's timers must run.
''' </summary>
Public Class Form1Tests

    <Fact>
    Sub Arranca_con_el_volumen_del_reproductor_y_la_pagina_de_control()
        Dim f As Form1 = Principal()
        Assert.Equal("Volumen: 50", f.lblVolumen.Text)
        Assert.Equal(50, f.TrackBar1.Value)
        ' The expected path is built from CurDir, so these tests must run from the program's own
        ' folder.
        Assert.Equal(CurDir() & "/recursos/ayuda/control.html", f.wbControl.LocationURL)
        ' The page writes ">" as "&gt;", so the text is unescaped before searching for the menu
        ' path.
        Assert.Contains("Archivo > Registrar", File.ReadAllText(f.wbControl.LocationURL).Replace("&gt;", ">"))
    End Sub

    <Fact>
    Sub Un_canal_llena_las_etiquetas_y_pasa_su_direccion_al_reproductor_y_un_pais_no_cambia_nada()
        Dim f As Form1 = Principal()
        ' Country nodes carry their channel count in brackets, so "España [3]" is the parent of
        ' TVE.
        Dim espana As TreeNode = f.Arbol.Nodes.Cast(Of TreeNode)().Single(Function(n) n.Text = "España [3]")
        f.Arbol.SelectedNode = espana.Nodes.Cast(Of TreeNode)().Single(Function(n) n.Text = "TVE")
        Assert.Equal({"TVE", "España", "Generalista"}, {f.lblNombre.Text, f.lblPais.Text, f.lblGenero.Text})
        Assert.Equal("http://www.rtve.es/tve/directo/tve1.asx", f.WMP.URL)
        ' lblClip is already set with no waiting, because the URL setter raises OpenStateChange
        ' before it returns.
        Assert.Equal("tve1", f.lblClip.Text)

        ' Selecting the country node must leave the labels and the player's address from TVE.
        f.Arbol.SelectedNode = espana
        Assert.Equal({"TVE", "España", "Generalista"}, {f.lblNombre.Text, f.lblPais.Text, f.lblGenero.Text})
        Assert.Equal("http://www.rtve.es/tve/directo/tve1.asx", f.WMP.URL)
    End Sub

    <Fact>
    Sub El_estado_muestra_el_buffer_hasta_que_el_reproductor_cambia_de_estado()
        Dim f As Form1 = Principal()
        f.WMP.URL = "http://www.n24.de/live/n24.asx"
        ' The buffer text shows first. Then, after four steps of 25 percent on the player's 100 ms
        ' timer, StatusChange writes "Reproduciendo" and turns timBuffer off.
        Esperar(Function() f.lblStatus.Text.StartsWith("Cargando el Buffer: "))
        Esperar(Function() f.lblStatus.Text = "Reproduciendo")
        Assert.False(f.timBuffer.Enabled)
    End Sub

    <Fact>
    Sub Detener_pone_Detenido_solo_mientras_se_ve_el_buffer()
        Dim f As Form1 = Principal()
        f.WMP.URL = "http://www.n24.de/live/n24.asx"
        Esperar(Function() f.lblStatus.Text.StartsWith("Cargando el Buffer: "))
        ' Stopping while the buffer text is still shown sets "Detenido" at once, without waiting
        ' for the player.
        f.btnStop.PerformClick()
        Assert.Equal("Detenido", f.lblStatus.Text)
        Assert.False(f.timBuffer.Enabled)

        f.btnPlay.PerformClick()
        Esperar(Function() f.lblStatus.Text = "Reproduciendo")
        f.btnStop.PerformClick()
        ' Once playing, the label no longer shows the buffer text, so stopping leaves
        ' "Reproduciendo" until the player's delayed StatusChange arrives.
        Assert.Equal("Reproduciendo", f.lblStatus.Text)
        Esperar(Function() f.lblStatus.Text = f.WMP.status)
        Assert.Equal("Detenido", f.WMP.status)
    End Sub

    <Fact>
    Sub Silencio_alterna_el_mute_con_su_etiqueta_y_pantalla_completa_la_pide()
        Dim f As Form1 = Principal()
        f.btnMute.PerformClick()
        Assert.True(f.WMP.settings.mute)
        Assert.True(f.lblMute.Visible)
        f.btnMute.PerformClick()
        Assert.False(f.WMP.settings.mute)
        Assert.False(f.lblMute.Visible)
        f.btnFull.PerformClick()
        Assert.True(f.WMP.fullScreen)
    End Sub

    <Fact>
    Sub El_deslizador_fija_el_volumen()
        Dim f As Form1 = Principal()
        ' OnKeyDown with Right moves the slider one step and raises Scroll, taking the volume from
        ' 50 to 51.
        Provocar(f.TrackBar1, "OnKeyDown", New KeyEventArgs(Keys.Right))
        Assert.Equal(51, f.WMP.settings.volume)
        Assert.Equal("Volumen: 51", f.lblVolumen.Text)
    End Sub

    <Fact>
    Sub Los_menus_de_volumen_mueven_el_deslizador_sin_salir_de_0_a_100()
        Dim f As Form1 = Principal()
        For i As Integer = 1 To 6
            ' Six clicks would pass 100 from 50; the clamp in MenuItem20_Click stops at 100.
            f.MenuItem20.PerformClick()
        Next
        Assert.Equal(100, f.TrackBar1.Value)
        Assert.Equal(100, f.WMP.settings.volume)
        Assert.Equal("Volumen: 100", f.lblVolumen.Text)
        For i As Integer = 1 To 11
            ' Eleven clicks down from 100 end at 0, not below.
            f.MenuItem21.PerformClick()
        Next
        Assert.Equal(0, f.TrackBar1.Value)
        Assert.Equal("Volumen: 0", f.lblVolumen.Text)
    End Sub

    <Fact>
    Sub El_contador_cuenta_los_segundos()
        Dim f As Form1 = Principal()
        Esperar(Function() f.txtContador.Text = "2")
    End Sub

    <Fact>
    Sub Los_menus_abren_cada_ventana_y_Form1_se_oculta_salvo_con_TeleTexto_y_Chat()
        Dim ventanas As New Dictionary(Of String, Type) From {
            {"Registrar", GetType(frmRegistrar)}, {"Radio", GetType(frmRadio)}, {"WebCams", GetType(frmWebcam)},
            {"Trailers", GetType(frmTrailers)}, {"VideoClips", GetType(frmVideoClips)}, {"TeleTexto", GetType(TeleTexto)}, {"Chat", GetType(frmChat)}}
        For Each par In ventanas
            Dim f As Form1 = Principal()
            Dim antes As Integer = Application.OpenForms.Count
            Opcion(f, par.Key).PerformClick()
            ' The newest open form is the one the menu item just opened.
            Dim abierta As Form = Application.OpenForms(Application.OpenForms.Count - 1)
            Assert.Equal(antes + 1, Application.OpenForms.Count)
            Assert.IsType(par.Value, abierta)
            ' Only TeleTexto and Chat leave the main window visible; every other item hides it.
            Assert.Equal(par.Key = "TeleTexto" OrElse par.Key = "Chat", f.Visible)
        Next
    End Sub

    <Fact>
    Sub Siempre_visible_alterna_TopMost_y_la_marca()
        Dim f As Form1 = Principal()
        f.MenuItem23.PerformClick()
        Assert.True(f.TopMost)
        Assert.True(f.MenuItem23.Checked)
        f.MenuItem23.PerformClick()
        Assert.False(f.TopMost)
        Assert.False(f.MenuItem23.Checked)
    End Sub

    <Fact>
    Sub Acerca_de_nombra_el_programa()
        Dim f As Form1 = Principal()
        ' MsgBox blocks, so Mensaje reads and closes the box from a timer and returns its text.
        Assert.Equal("VeoTV Pro", Mensaje(AddressOf f.MenuItem26.PerformClick))
    End Sub

    <Fact>
    Sub Cada_boton_de_la_barra_hace_lo_de_su_menu_y_el_separador_nada()
        Dim f As Form1 = Principal()
        Dim antes As Integer = Application.OpenForms.Count
        ' Index 6 is the separator: it maps to Nothing, so no window opens.
        Provocar(f.ToolBar1, "OnButtonClick", New ToolBarButtonClickEventArgs(f.ToolBar1.Buttons(6)))
        Assert.Equal(antes, Application.OpenForms.Count)
        Provocar(f.ToolBar1, "OnButtonClick", New ToolBarButtonClickEventArgs(f.ToolBar1.Buttons(4)))
        Assert.IsType(Of TeleTexto)(Application.OpenForms(antes))
        Provocar(f.ToolBar1, "OnButtonClick", New ToolBarButtonClickEventArgs(f.ToolBar1.Buttons(9)))
        Assert.True(f.lblMute.Visible)
        Provocar(f.ToolBar1, "OnButtonClick", New ToolBarButtonClickEventArgs(f.ToolBar1.Buttons(10)))
        Assert.True(f.WMP.fullScreen)
        Provocar(f.ToolBar1, "OnButtonClick", New ToolBarButtonClickEventArgs(f.ToolBar1.Buttons(7)))
        Esperar(Function() f.lblStatus.Text = "Reproduciendo")
        Provocar(f.ToolBar1, "OnButtonClick", New ToolBarButtonClickEventArgs(f.ToolBar1.Buttons(8)))
        Esperar(Function() f.lblStatus.Text = "Detenido")
        Provocar(f.ToolBar1, "OnButtonClick", New ToolBarButtonClickEventArgs(f.ToolBar1.Buttons(0)))
        ' Button 0 runs MenuItem3, which opens frmRadio and hides the main window.
        Assert.IsType(Of frmRadio)(Application.OpenForms(antes + 1))
        Assert.False(f.Visible)
    End Sub

    <Fact>
    Sub Cerrar_la_ventana_principal_termina_el_programa()
        ' Closing a Form1 ends its process, so Cierre runs in another one. Exit code 0 shows that
        ' End ran before Environment.Exit(3) could.
        Dim proceso As Process = Process.Start(New ProcessStartInfo("mono", """" & GetType(Cierre).Assembly.Location & """") With {.UseShellExecute = False, .RedirectStandardError = True})
        Dim err = proceso.StandardError.ReadToEnd()
        Assert.True(proceso.WaitForExit(60000))
        ' An empty error stream shows the close raised no unhandled exception.
        Assert.Equal("", err)
        Assert.Equal(0, proceso.ExitCode)
    End Sub

End Class
