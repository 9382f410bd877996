Public Class frmChat
    Inherits System.Windows.Forms.Form

#Region " Código generado por el Diseñador de Windows Forms "

    Public Sub New()
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()

        'Agregar cualquier inicialización después de la llamada a InitializeComponent()

    End Sub

#End Region

    Private Sub frmChat_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.wbChat.Navigate(My.Application.Info.DirectoryPath & "/recursos/latv.htm")
    End Sub

    ''' <summary>
    ''' Any attempt by the page to open a new window closes the chat.
    ''' </summary>
    Private Sub wbChat_NewWindow2(ByVal sender As Object, ByVal e As AxSHDocVw.DWebBrowserEvents2_NewWindow2Event) Handles wbChat.NewWindow2
        Me.Close()
    End Sub
End Class
