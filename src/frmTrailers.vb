' A form that hosts a web browser control for viewing film trailer sites. On load, the browser
' shows a blank page and the combo box is filled with five site names. Choosing a name navigates
' to its page, and toolbar buttons move back, stop, move forward or refresh. The status bar and
' progress bar follow the browser's events, and closing the form shows a new Form1.
Imports System.ComponentModel
Public Class frmTrailers

    Public Sub New()
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()

        'Agregue cualquier inicialización después de la llamada a InitializeComponent()

    End Sub

    Private Sub frmTrailers_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing

        ' Closing is not cancelled, and each close creates and shows a fresh Form1 instance.
        Dim f As New Form1
        f.Show()


    End Sub

    Private Sub frmTrailers_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        wbTrailers.Navigate("about:blank")

        ' These labels must match the strings compared in ComboBox1_SelectedIndexChanged exactly,
        ' or choosing them navigates nowhere.
        ComboBox1.Items.Add("Terra")
        ComboBox1.Items.Add("Yahoo")
        ComboBox1.Items.Add("20th Century Fox")
        ComboBox1.Items.Add("Hollywood.com")
        ComboBox1.Items.Add("Trailers de Cine.com")

    End Sub
    Private Sub wbTrailers_StatusTextChange(ByVal sender As Object, ByVal e As AxSHDocVw.DWebBrowserEvents2_StatusTextChangeEvent) Handles wbTrailers.StatusTextChange

        StatusBarPanel2.Text = e.text

    End Sub

    Private Sub wbTrailers_ProgressChange(ByVal sender As Object, ByVal e As AxSHDocVw.DWebBrowserEvents2_ProgressChangeEvent) Handles wbTrailers.ProgressChange
        On Error Resume Next
        ' Maximum is set before Value so that Value is checked against the new range; any error
        ' from either assignment is skipped.
        pbTrailers.Maximum = e.progressMax
        pbTrailers.Value = e.progress
    End Sub

    Private Sub ToolBar1_ButtonClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick
        On Error Resume Next
        ' The action depends on button position (0 back, 1 stop, 2 forward, 3 refresh), so
        ' reordering the buttons changes what each one does.
        Select Case ToolBar1.Buttons.IndexOf(e.Button)
            Case 0
                wbTrailers.GoBack()
            Case 1
                wbTrailers.Stop()
            Case 2
                wbTrailers.GoForward()
            Case 3
                wbTrailers.Refresh2()
        End Select

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

        ' The site is chosen by the displayed text, and at most one branch matches because the
        ' five labels all differ.
        If ComboBox1.Text = "Hollywood.com" Then
            wbTrailers.Navigate("http://www.hollywood.com/movies/trailers.aspx")
        End If

        If ComboBox1.Text = "Terra" Then
            wbTrailers.Navigate("http://www.terra.es/cine/trailers/trailers.cfm?todas=true")
        End If

        If ComboBox1.Text = "Yahoo" Then
            wbTrailers.Navigate("http://es.movies.yahoo.com/trailers-cine/")
        End If

        If ComboBox1.Text = "20th Century Fox" Then
            wbTrailers.Navigate("http://www.fox.es/trailers/")
        End If

        If ComboBox1.Text = "Trailers de Cine.com" Then
            wbTrailers.Navigate("http://www.trailersdecine.com/")
        End If

    End Sub
End Class
