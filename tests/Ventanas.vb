Imports System.Reflection

''' <summary>
''' Drives the program's windows on the test's thread, as the message loop of Main would.
''' Closing a Form1 ends the process, so Cierre.Main does that in a process of its own.
''' </summary>
Module Ventanas

    ''' <summary>Lets the windows handle their events until the condition holds, or fails after 10 s.</summary>
    Sub Esperar(ByVal condicion As Func(Of Boolean))
        Dim limite As Date = Now.AddSeconds(10)
        Do Until condicion()
            If Now > limite Then Throw New TimeoutException("La condición no se cumplió.")
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop
    End Sub

    Function Principal() As Form1
        Dim f As New Form1
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>The main window's menu item with that text.</summary>
    Function Opcion(ByVal f As Form1, ByVal texto As String) As MenuItem
        Return f.mnuPrincipal.MenuItems.Cast(Of MenuItem)().SelectMany(Function(m) m.MenuItems.Cast(Of MenuItem)()).Single(Function(m) m.Text = texto)
    End Function

    ''' <summary>Opens a window from the main window's menu, as the user does.</summary>
    Function Abrir(Of T As Form)(ByVal texto As String) As T
        Opcion(Principal(), texto).PerformClick()
        Return Abierta(Of T)()
    End Function

    ''' <summary>The last window of that type that is open.</summary>
    Function Abierta(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().LastOrDefault()
    End Function

    ''' <summary>Runs the action, closes the message box that it shows and returns its text.</summary>
    Function Mensaje(ByVal accion As Action) As String
        Dim texto As String = Nothing
        Dim reloj As New Timer With {.Interval = 50}
        AddHandler reloj.Tick, Sub()
                                   Dim caja As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.GetType().Name = "MessageBoxForm")
                                   If caja Is Nothing Then Return
                                   reloj.Stop()
                                   ' Mono keeps the message in this field of its message box.
                                   texto = caja.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(caja)
                                   caja.Close()
                               End Sub
        reloj.Start()
        accion()
        reloj.Dispose()
        Return texto
    End Function

    ''' <summary>
    ''' Raises an event as the user's click or key does, through the control's own On... method:
    ''' OnButtonClick of a toolbar, OnLinkClicked of a link, OnKeyDown.
    ''' </summary>
    Sub Provocar(ByVal control As Control, ByVal metodo As String, ByVal e As EventArgs)
        control.GetType().GetMethod(metodo, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {e})
    End Sub

End Module
