Imports System.IO

Public Class VentanasTests

    <Fact>
    Sub Radio_cada_pais_trae_tantas_emisoras_como_dice_y_una_emisora_llena_sus_datos()
        ' Abrir opens the window through the main menu, as the user does, so the main window is
        ' hidden behind it.
        Dim r As frmRadio = Abrir(Of frmRadio)("Radio")
        Assert.Equal("Emisoras de Radio", r.Text)
        ' The country list has 22 entries, each ending in its station count in brackets.
        Assert.Equal(22, r.ComboBox1.Items.Count)
        For Each pais As String In r.ComboBox1.Items.Cast(Of String)().ToList()
            r.ComboBox1.SelectedItem = pais
            ' The bracketed count must equal the station list's size: "Ecuador [3]" must fill
            ' ListBox1 with 3 stations.
            Assert.Equal(pais.Substring(pais.IndexOf("[")), "[" & r.ListBox1.Items.Count & "]")
        Next
        r.ComboBox1.SelectedItem = "Ecuador [3]"
        r.ListBox1.SelectedItem = "Radio Sucre"
        Assert.Equal("http://realserver.puntonet.ec/sucre.asx", r.mpRadio.URL)
        Assert.Equal({"Radio Sucre", "Noticias", "Ecuador", "http://www.radiosucre.com.ec"}, {r.lblEmisora.Text, r.lblGenero.Text, r.lblPais.Text, r.lblURL.Text})
        ' Clicking the web-site label hands its address to the player's launchURL.
        Provocar(r.lblURL, "OnClick", EventArgs.Empty)
        Assert.Equal("http://www.radiosucre.com.ec", r.mpRadio.launchedURL)

        r.ComboBox1.SelectedItem = "USA [5]"
        r.ListBox1.SelectedItem = "WNCB"
        ' A station with no site leaves the label empty.
        Assert.Equal("", r.lblURL.Text)
        Provocar(r.lblURL, "OnClick", EventArgs.Empty)
        ' Clicking the empty label launches nothing, so launchedURL keeps Radio Sucre's address.
        Assert.Equal("http://www.radiosucre.com.ec", r.mpRadio.launchedURL)
    End Sub

    <Fact>
    Sub Radio_muestra_el_buffer_y_reproduce_detiene_silencia_y_fija_el_volumen()
        Dim r As frmRadio = Abrir(Of frmRadio)("Radio")
        r.ComboBox1.SelectedItem = "Peru [2]"
        r.ListBox1.SelectedItem = "Radio Libertad Mundo"
        ' The clip name comes from the address, without its extension, as soon as the station sets
        ' URL.
        Assert.Equal("radiolibertad", r.lblClip.Text)
        Esperar(Function() r.lblMP.Text.StartsWith("Cargando el Buffer: "))
        ' Button2 stops during buffering and writes "Detenido" at once.
        r.Button2.PerformClick()
        Assert.Equal("Detenido", r.lblMP.Text)
        r.Button1.PerformClick()
        Esperar(Function() r.lblMP.Text = "Reproduciendo")

        ' Button3 toggles mute and lblMute together; two clicks restore both.
        r.Button3.PerformClick()
        Assert.True(r.mpRadio.settings.mute And r.lblMute.Visible)
        r.Button3.PerformClick()
        Assert.False(r.mpRadio.settings.mute Or r.lblMute.Visible)

        ' In this window the volume label shows only the number.
        Assert.Equal("50", r.lblVolumen.Text)
        ' Left lowers the volume one step, from 50 to 49, through the slider's Scroll.
        Provocar(r.TrackBar1, "OnKeyDown", New KeyEventArgs(Keys.Left))
        Assert.Equal(49, r.mpRadio.settings.volume)
        Assert.Equal("49", r.lblVolumen.Text)
    End Sub

    <Fact>
    Sub WebCams_una_camara_llena_sus_datos_y_un_pais_no_cambia_nada()
        Dim w As frmWebcam = Abrir(Of frmWebcam)("WebCams")
        Assert.Equal("WebCams", w.Text)
        ' The country node's text carries its camera count, as in the main window's tree.
        Dim alemania As TreeNode = w.TreeView1.Nodes.Cast(Of TreeNode)().Single(Function(n) n.Text = "Alemania [2]")
        w.TreeView1.SelectedNode = alemania.Nodes.Cast(Of TreeNode)().Single(Function(n) n.Text = "Munchen")
        Assert.Equal({"Alemania", "Tráfico", "mms://mms3.ipandmore.de/MuenchenTV"}, {w.LabelPais.Text, w.LabelGenero.Text, w.mpWebcam.URL})
        ' Selecting the country node keeps the camera's data and address.
        w.TreeView1.SelectedNode = alemania
        Assert.Equal({"Alemania", "Tráfico", "mms://mms3.ipandmore.de/MuenchenTV"}, {w.LabelPais.Text, w.LabelGenero.Text, w.mpWebcam.URL})
    End Sub

    <Fact>
    Sub Trailers_abre_el_sitio_muestra_estado_y_progreso_y_navega_por_el_historial()
        Dim t As frmTrailers = Abrir(Of frmTrailers)("Trailers")
        Assert.Equal("Trailers", t.Text)
        Assert.Equal(5, t.ComboBox1.Items.Count)
        ' A helper that raises a toolbar button's click by its index, as a user's click does.
        Dim boton = Sub(indice As Integer) Provocar(t.ToolBar1, "OnButtonClick", New ToolBarButtonClickEventArgs(t.ToolBar1.Buttons(indice)))
        ' Button 0 leaves the browser on "about:blank".
        boton(0)
        Assert.Equal("about:blank", t.wbTrailers.LocationURL)

        t.ComboBox1.SelectedItem = "Terra"
        Dim terra As String = "http://www.terra.es/cine/trailers/trailers.cfm?todas=true"
        Assert.Equal(terra, t.wbTrailers.LocationURL)
        ' The status panel gets the address from StatusTextChange, and ProgressChange reports 100
        ' of 100, so the bar shows 100.
        Assert.Equal(terra, t.StatusBarPanel2.Text)
        Assert.Equal(100, t.pbTrailers.Value)
        boton(0)
        ' A new navigation drops the forward history, so "about:blank" now follows the Terra page.
        Assert.Equal("about:blank", t.wbTrailers.LocationURL)
        boton(2)
        ' Button 2 returns to the Terra page from history.
        Assert.Equal(terra, t.wbTrailers.LocationURL)
        boton(1)
        boton(3)
        ' Buttons 1 and 3 in turn leave the browser on the Terra page.
        Assert.Equal(terra, t.wbTrailers.LocationURL)
    End Sub

    <Fact>
    Sub VideoClips_abre_el_sitio_y_su_boton_de_imprimir_pide_imprimir()
        Dim v As frmVideoClips = Abrir(Of frmVideoClips)("VideoClips")
        Assert.Equal("VideoClips Musicales", v.Text)
        v.ComboBox1.SelectedItem = "Yahoo"
        Assert.Equal("http://es.music.yahoo.com/musicvideos", v.wbVideoClips.LocationURL)
        Assert.Equal("http://es.music.yahoo.com/musicvideos", v.StatusBarPanel2.Text)
        Assert.Equal(100, v.pbVideoClips.Value)
        ' Button 5 asks the browser to print, which ExecWB records as LastCommand.
        Provocar(v.ToolBar1, "OnButtonClick", New ToolBarButtonClickEventArgs(v.ToolBar1.Buttons(5)))
        Assert.Equal(SHDocVw.OLECMDID.OLECMDID_PRINT, v.wbVideoClips.LastCommand)
    End Sub

    <Fact>
    Sub TeleTexto_cada_canal_pone_su_nombre_y_abre_su_pagina()
        Dim t As TeleTexto = Abrir(Of TeleTexto)("TeleTexto")
        Assert.Equal("about:blank", t.wbTeleTexto.LocationURL)
        Assert.Equal("", t.Label1.Text)
        Dim paginas As New HashSet(Of String)
        For Each enlace As LinkLabel In t.Controls.OfType(Of LinkLabel)()
            Provocar(enlace, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(enlace.Links(0)))
            ' The channel name in Label1 must contain the link's text, with "SR" written as
            ' "Saar".
            Assert.Contains(enlace.Text.Replace("SR", "Saar"), t.Label1.Text)
            ' HashSet.Add returns False on a repeat, so every link must open a different page; 856
            ' then confirms there are 20.
            Assert.True(paginas.Add(t.wbTeleTexto.LocationURL))
        Next
        Assert.Equal(20, paginas.Count)
        t.Button6.PerformClick()
        Assert.Equal(SHDocVw.OLECMDID.OLECMDID_PRINT, t.wbTeleTexto.LastCommand)
    End Sub

    <Fact>
    Sub TeleTexto_atras_y_adelante_sin_historial_no_hacen_nada()
        Dim t As TeleTexto = Abrir(Of TeleTexto)("TeleTexto")
        ' With no history, back and forward must raise no error and leave "about:blank" in place.
        t.Button1.PerformClick()
        t.Button3.PerformClick()
        Assert.Equal("about:blank", t.wbTeleTexto.LocationURL)
    End Sub

    <Fact>
    Sub Chat_abre_la_pagina_del_chat_aunque_se_arranque_desde_otra_carpeta()
        Dim carpeta As String = CurDir()
        ' Changing the current folder shows that the chat page is found from the program's folder,
        ' which is carpeta here.
        ChDir(Path.GetTempPath())
        Try
            Dim c As frmChat = Abrir(Of frmChat)("Chat")
            Assert.Equal("Chat La_TV", c.Text)
            Assert.Equal(carpeta & "/recursos/latv.htm", c.wbChat.LocationURL)
            Assert.Contains("<title>Chat La_TV</title>", File.ReadAllText(c.wbChat.LocationURL))
        Finally
            ChDir(carpeta)
        End Try
    End Sub

    <Fact>
    Sub Registrar_rechaza_un_serial_vacio_o_que_no_vale_y_deja_la_pagina_de_control()
        Dim control As String = CurDir() & "/recursos/ayuda/control.html"
        Dim antes As String = File.ReadAllText(control)
        Dim r As frmRegistrar = Abrir(Of frmRegistrar)("Registrar")
        Assert.Equal("Registrar La TV", r.Text)
        ' Both an empty serial and a well-shaped but wrong one must be refused.
        For Each serial As String In {"", "abcde-fghij-klmno-pqrst-uvwxy"}
            r.TextBox1.Text = serial
            Assert.Equal("El serial indicado no es válido.", Mensaje(AddressOf r.Button1.PerformClick))
            Assert.True(r.Visible)
            ' A refused serial must leave the control page's text exactly as it was.
            Assert.Equal(antes, File.ReadAllText(control))
        Next
    End Sub

    <Fact>
    Sub Al_cerrarse_cada_ventana_se_muestra_una_nueva_ventana_principal()
        ' frmRegistrar closes through its Button2; the other windows close directly.
        For Each texto As String In {"Radio", "WebCams", "Trailers", "VideoClips", "Registrar"}
            Dim ventana As Form = Abrir(Of Form)(texto)
            Dim principales As Integer = Application.OpenForms.OfType(Of Form1)().Count()
            If TypeOf ventana Is frmRegistrar Then
                CType(ventana, frmRegistrar).Button2.PerformClick()
            Else
                ventana.Close()
            End If
            Assert.False(ventana.Visible)
            ' Each window, on closing, must show one new main window besides the one that opened
            ' it.
            Assert.Equal(principales + 1, Application.OpenForms.OfType(Of Form1)().Count())
            Assert.True(Abierta(Of Form1)().Visible)
        Next
    End Sub

End Class
