#Region " Imports "

Imports System.IO 'Input-output namespace from I/O
Imports System.Xml 'XML namespace
Imports System.Data 'Database namespace
Imports System.Net.Sockets
Imports System.Threading
Imports System.Windows.Forms.AxHost
Imports WMPLib
Imports System.Runtime.InteropServices

#End Region


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Tells PlaySound that the first argument is a file path rather than an alias or resource
    ''' name.
    ''' </summary>
    Private Const SND_FILENAME As Integer = 131072

    ''' <summary>
    ''' Auto marshals the string as Unicode on Windows NT-based systems, binding the wide-character
    ''' entry point. hModule is used only for resource sounds, so 0 is passed.
    ''' </summary>
    Private Declare Auto Function PlaySound Lib "winmm.dll" (ByVal lpszSoundName As String, ByVal hModule As Integer, ByVal dwFlags As Integer) As Integer

    ''' <summary>
    ''' ActiveX wrappers such as the web browsers and the media player need a single-threaded
    ''' apartment, so this attribute must stay on the entry point.
    ''' </summary>
    <STAThread()> _
    Public Shared Sub Main()
        ' Application.Run shows this form and runs the message loop on the calling thread. It
        ' returns only after this form closes, so the form created here is the main window for the
        ' application's lifetime.
        Application.Run(New Form1())
    End Sub

    ''' <summary>
    ''' Plays a WAV file and returns True only when PlaySound reports success. Only SND_FILENAME is
    ''' passed, without an asynchronous flag, so the call blocks the calling thread until the sound
    ''' finishes.
    ''' </summary>
    Public Function PlayWav(ByVal fileFullPath As String) As Boolean
        ' Starts at 0 so that a thrown exception or a failed call both make the function return
        ' False.
        Dim result As Integer = 0
        ' A failure to load or bind winmm.dll is swallowed here and reported only as False.
        Try
            result = PlaySound(fileFullPath, 0, SND_FILENAME)
        Catch c As Exception
        End Try
        ' Any nonzero value from PlaySound counts as success, so callers get a Boolean instead of
        ' the raw integer.
        Return result <> 0
    End Function

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' InitializeComponent must run before any WithEvents control below is touched, since it
    ''' creates and assigns them.
    ''' </summary>
    Public Sub New()
        ' The base Form constructor runs first, so the form's Controls and Menu members exist
        ' before InitializeComponent fills them.
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' The designer components are released only on an explicit dispose. The base form is disposed
    ''' in both cases.
    ''' </summary>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is False on the finalizer path, where other managed objects may already be
        ' finalized, so only the base call runs then.
        If disposing Then
            ' The check covers a form whose container was never created because
            ' InitializeComponent did not run to its end.
            If Not (components Is Nothing) Then
                ' Both timers were built with Me.components, so disposing the container also
                ' disposes timBuffer and timContador.
                components.Dispose()
            End If
        End If
        ' The base call comes after the container, so the timers are released before Form disposes
        ' its child controls, including the ActiveX hosts.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' InitializeComponent assigns this menu to Me.Menu with five top-level entries, in the order
    ''' given to AddRange.
    ''' </summary>
    Friend WithEvents mnuPrincipal As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ToolBar1 As System.Windows.Forms.ToolBar
    ''' <summary>
    ''' The browser fills a 184 by 408 strip on the right edge of the 792-wide client area.
    ''' </summary>
    Friend WithEvents wbControl As AxSHDocVw.AxWebBrowser
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    ''' <summary>
    ''' InitializeComponent creates this timer enabled with a 1000 ms interval, so its Tick fires
    ''' about once a second from the moment the form shows.
    ''' </summary>
    Friend WithEvents timContador As System.Windows.Forms.Timer
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem8 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem9 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem10 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem12 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' The box is read-only and starts at "0", so only code can change the value it shows.
    ''' </summary>
    Friend WithEvents txtContador As System.Windows.Forms.TextBox
    Friend WithEvents MenuItem14 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem15 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem16 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem17 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem18 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem19 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem20 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem21 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem22 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem23 As System.Windows.Forms.MenuItem
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Sorted is True, so countries and the channels under each one are ordered alphabetically,
    ''' whatever order they were added in. The count in brackets is literal text, not computed:
    ''' "Alemania [2]" has two children, 3Sat and N24. Adding a channel means editing that number by
    ''' hand.
    ''' </summary>
    Friend WithEvents Arbol As System.Windows.Forms.TreeView
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' ContainingControl is set to the form itself, which the ActiveX host needs for focus and
    ''' activation. The player fills 384 by 272 inside GroupBox1.
    ''' </summary>
    Friend WithEvents WMP As AxWMPLib.AxWindowsMediaPlayer
    ''' <summary>
    ''' The range is 0 to 100, since the default Minimum of 0 is kept. LargeChange and TickFrequency
    ''' are both 10, so Page Up or Page Down moves one tick, for example from 40 to 50.
    ''' </summary>
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lblStatus As System.Windows.Forms.Label

    Friend WithEvents btnPlay As System.Windows.Forms.Button
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents btnFull As System.Windows.Forms.Button
    Friend WithEvents lblVolumen As System.Windows.Forms.Label

    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblPais As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblNombre As System.Windows.Forms.Label
    Friend WithEvents lblGenero As System.Windows.Forms.Label
    Friend WithEvents lblOnline As System.Windows.Forms.Label
    Friend WithEvents lblClip As System.Windows.Forms.Label
    Friend WithEvents btnMute As System.Windows.Forms.Button
    Friend WithEvents btnStop As System.Windows.Forms.Button
    ''' <summary>
    ''' The label starts hidden, with Firebrick text, so it appears only when code sets Visible to
    ''' True.
    ''' </summary>
    Friend WithEvents lblMute As System.Windows.Forms.Label
    Friend WithEvents ToolBarButton12 As System.Windows.Forms.ToolBarButton
    Friend WithEvents pnReal As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents WB As AxSHDocVw.AxWebBrowser
    Friend WithEvents txt1 As System.Windows.Forms.RichTextBox
    Friend WithEvents txt2 As System.Windows.Forms.RichTextBox
    Friend WithEvents txt3 As System.Windows.Forms.RichTextBox
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem11 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem13 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' This timer has a 10 ms interval but starts disabled. It ticks only after code enables or
    ''' starts it.
    ''' </summary>
    Friend WithEvents timBuffer As System.Windows.Forms.Timer
    Friend WithEvents ToolBarButton9 As System.Windows.Forms.ToolBarButton
    Friend WithEvents MenuItem26 As System.Windows.Forms.MenuItem
    Friend WithEvents ToolBarButton11 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ImageList2 As System.Windows.Forms.ImageList
    Friend WithEvents ToolBarButton2 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton3 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton4 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton5 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton6 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton7 As System.Windows.Forms.ToolBarButton
    ''' <summary>
    ''' ToolBarButton8 is a separator. Its place in the AddRange array puts it between the six view
    ''' buttons and the four playback buttons, and button indexes follow that array order.
    ''' </summary>
    Friend WithEvents ToolBarButton8 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton10 As System.Windows.Forms.ToolBarButton

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.mnuPrincipal = New System.Windows.Forms.MainMenu()
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.MenuItem2 = New System.Windows.Forms.MenuItem()
        Me.MenuItem9 = New System.Windows.Forms.MenuItem()
        Me.MenuItem10 = New System.Windows.Forms.MenuItem()
        Me.MenuItem3 = New System.Windows.Forms.MenuItem()
        Me.MenuItem4 = New System.Windows.Forms.MenuItem()
        Me.MenuItem5 = New System.Windows.Forms.MenuItem()
        Me.MenuItem6 = New System.Windows.Forms.MenuItem()
        Me.MenuItem7 = New System.Windows.Forms.MenuItem()
        Me.MenuItem11 = New System.Windows.Forms.MenuItem()
        Me.MenuItem13 = New System.Windows.Forms.MenuItem()
        Me.MenuItem12 = New System.Windows.Forms.MenuItem()
        Me.MenuItem14 = New System.Windows.Forms.MenuItem()
        Me.MenuItem16 = New System.Windows.Forms.MenuItem()
        Me.MenuItem18 = New System.Windows.Forms.MenuItem()
        Me.MenuItem19 = New System.Windows.Forms.MenuItem()
        Me.MenuItem20 = New System.Windows.Forms.MenuItem()
        Me.MenuItem21 = New System.Windows.Forms.MenuItem()
        Me.MenuItem23 = New System.Windows.Forms.MenuItem()
        Me.MenuItem22 = New System.Windows.Forms.MenuItem()
        Me.MenuItem26 = New System.Windows.Forms.MenuItem()
        Me.ToolBar1 = New System.Windows.Forms.ToolBar()
        Me.ToolBarButton2 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton3 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton4 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton5 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton6 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton7 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton8 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton9 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton10 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton11 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton12 = New System.Windows.Forms.ToolBarButton()
        Me.Arbol = New System.Windows.Forms.TreeView()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.WMP = New AxWMPLib.AxWindowsMediaPlayer()
        Me.btnPlay = New System.Windows.Forms.Button()
        Me.btnStop = New System.Windows.Forms.Button()
        Me.btnMute = New System.Windows.Forms.Button()
        Me.btnFull = New System.Windows.Forms.Button()
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.lblVolumen = New System.Windows.Forms.Label()
        Me.lblMute = New System.Windows.Forms.Label()
        Me.wbControl = New AxSHDocVw.AxWebBrowser()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblNombre = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblPais = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblGenero = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblClip = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtContador = New System.Windows.Forms.TextBox()
        Me.timBuffer = New System.Windows.Forms.Timer(Me.components)
        Me.timContador = New System.Windows.Forms.Timer(Me.components)
        CType(Me.WMP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.wbControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'mnuPrincipal
        '
        Me.mnuPrincipal.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1, Me.MenuItem10, Me.MenuItem13, Me.MenuItem19, Me.MenuItem22})
        Me.MenuItem1.Text = "Archivo"
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem2, Me.MenuItem9})
        Me.MenuItem2.Text = "Registrar"
        Me.MenuItem9.Text = "Salir"
        Me.MenuItem10.Text = "Ver"
        Me.MenuItem10.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem3, Me.MenuItem4, Me.MenuItem5, Me.MenuItem6, Me.MenuItem7, Me.MenuItem11})
        Me.MenuItem3.Text = "Radio"
        Me.MenuItem4.Text = "WebCams"
        Me.MenuItem5.Text = "Trailers"
        Me.MenuItem6.Text = "VideoClips"
        Me.MenuItem7.Text = "TeleTexto"
        Me.MenuItem11.Text = "Chat"
        Me.MenuItem13.Text = "Reproducción"
        Me.MenuItem13.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem12, Me.MenuItem14, Me.MenuItem16, Me.MenuItem18})
        Me.MenuItem12.Text = "Reproducir"
        Me.MenuItem14.Text = "Detener"
        Me.MenuItem16.Text = "Silencio"
        Me.MenuItem18.Text = "Pantalla completa"
        Me.MenuItem19.Text = "Opciones"
        Me.MenuItem19.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem20, Me.MenuItem21, Me.MenuItem23})
        Me.MenuItem20.Text = "Subir volumen"
        Me.MenuItem21.Text = "Bajar volumen"
        Me.MenuItem23.Text = "Siempre visible"
        Me.MenuItem22.Text = "Ayuda"
        Me.MenuItem22.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem26})
        Me.MenuItem26.Text = "Acerca de VeoTV Pro"
        '
        'ToolBar1
        '
        Me.ToolBar1.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.ToolBarButton2, Me.ToolBarButton3, Me.ToolBarButton4, Me.ToolBarButton5, Me.ToolBarButton6, Me.ToolBarButton7, Me.ToolBarButton8, Me.ToolBarButton9, Me.ToolBarButton10, Me.ToolBarButton11, Me.ToolBarButton12})
        Me.ToolBar1.Name = "ToolBar1"
        Me.ToolBarButton2.Text = "Radio"
        Me.ToolBarButton3.Text = "WebCams"
        Me.ToolBarButton4.Text = "Trailers"
        Me.ToolBarButton5.Text = "VideoClips"
        Me.ToolBarButton6.Text = "TeleTexto"
        Me.ToolBarButton7.Text = "Chat"
        Me.ToolBarButton8.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        Me.ToolBarButton9.Text = "Reproducir"
        Me.ToolBarButton10.Text = "Detener"
        Me.ToolBarButton11.Text = "Silencio"
        Me.ToolBarButton12.Text = "Pantalla completa"
        Me.ToolBar1.ButtonSize = New System.Drawing.Size(72, 34)
        Me.ToolBar1.Wrappable = False
        '
        'Arbol
        '
        Me.Arbol.Location = New System.Drawing.Point(8, 52)
        Me.Arbol.Name = "Arbol"
        Me.Arbol.Nodes.AddRange(New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("Alemania [2]", New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("3Sat"), New System.Windows.Forms.TreeNode("N24")}), New System.Windows.Forms.TreeNode("España [3]", New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("Antena 3"), New System.Windows.Forms.TreeNode("Telemadrid"), New System.Windows.Forms.TreeNode("TVE")}), New System.Windows.Forms.TreeNode("Portugal [1]", New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("RTP")})})
        Me.Arbol.Size = New System.Drawing.Size(176, 408)
        Me.Arbol.Sorted = True
        Me.Arbol.TabIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.WMP)
        Me.GroupBox1.Controls.Add(Me.btnPlay)
        Me.GroupBox1.Controls.Add(Me.btnStop)
        Me.GroupBox1.Controls.Add(Me.btnMute)
        Me.GroupBox1.Controls.Add(Me.btnFull)
        Me.GroupBox1.Controls.Add(Me.TrackBar1)
        Me.GroupBox1.Controls.Add(Me.lblVolumen)
        Me.GroupBox1.Controls.Add(Me.lblMute)
        Me.GroupBox1.Location = New System.Drawing.Point(192, 48)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(400, 352)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "TV"
        '
        'WMP
        '
        Me.WMP.ContainingControl = Me
        Me.WMP.Location = New System.Drawing.Point(8, 16)
        Me.WMP.Name = "WMP"
        Me.WMP.Size = New System.Drawing.Size(384, 272)
        Me.WMP.TabIndex = 0
        '
        'btnPlay, btnStop, btnMute, btnFull
        '
        Me.btnPlay.Location = New System.Drawing.Point(8, 296)
        Me.btnPlay.Name = "btnPlay"
        Me.btnPlay.Size = New System.Drawing.Size(40, 24)
        Me.btnPlay.TabIndex = 1
        Me.btnPlay.Text = ">"
        Me.btnStop.Location = New System.Drawing.Point(52, 296)
        Me.btnStop.Name = "btnStop"
        Me.btnStop.Size = New System.Drawing.Size(40, 24)
        Me.btnStop.TabIndex = 2
        Me.btnStop.Text = "[]"
        Me.btnMute.Location = New System.Drawing.Point(96, 296)
        Me.btnMute.Name = "btnMute"
        Me.btnMute.Size = New System.Drawing.Size(56, 24)
        Me.btnMute.TabIndex = 3
        Me.btnMute.Text = "Silencio"
        Me.btnFull.Location = New System.Drawing.Point(156, 296)
        Me.btnFull.Name = "btnFull"
        Me.btnFull.Size = New System.Drawing.Size(72, 24)
        Me.btnFull.TabIndex = 4
        Me.btnFull.Text = "Completa"
        '
        'TrackBar1
        '
        Me.TrackBar1.Location = New System.Drawing.Point(232, 292)
        Me.TrackBar1.Maximum = 100
        Me.TrackBar1.LargeChange = 10
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(160, 45)
        Me.TrackBar1.TabIndex = 5
        Me.TrackBar1.TickFrequency = 10
        '
        'lblVolumen, lblMute
        '
        Me.lblVolumen.Location = New System.Drawing.Point(160, 328)
        Me.lblVolumen.Name = "lblVolumen"
        Me.lblVolumen.Size = New System.Drawing.Size(96, 16)
        Me.lblMute.ForeColor = System.Drawing.Color.Firebrick
        Me.lblMute.Location = New System.Drawing.Point(8, 328)
        Me.lblMute.Name = "lblMute"
        Me.lblMute.Size = New System.Drawing.Size(48, 16)
        Me.lblMute.Text = "Mute"
        Me.lblMute.Visible = False
        '
        'wbControl
        '
        Me.wbControl.Location = New System.Drawing.Point(600, 52)
        Me.wbControl.Name = "wbControl"
        Me.wbControl.Size = New System.Drawing.Size(184, 408)
        Me.wbControl.TabIndex = 3
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label2, Me.lblNombre, Me.Label3, Me.lblPais, Me.Label4, Me.lblGenero, Me.Label5, Me.lblStatus, Me.Label6, Me.lblClip, Me.Label7, Me.txtContador})
        Me.GroupBox2.Location = New System.Drawing.Point(192, 404)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(400, 96)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Información"
        Me.Label2.Location = New System.Drawing.Point(8, 20)
        Me.Label2.Size = New System.Drawing.Size(56, 16)
        Me.Label2.Text = "Canal:"
        Me.lblNombre.Location = New System.Drawing.Point(64, 20)
        Me.lblNombre.Name = "lblNombre"
        Me.lblNombre.Size = New System.Drawing.Size(128, 16)
        Me.Label3.Location = New System.Drawing.Point(8, 44)
        Me.Label3.Size = New System.Drawing.Size(56, 16)
        Me.Label3.Text = "País:"
        Me.lblPais.Location = New System.Drawing.Point(64, 44)
        Me.lblPais.Name = "lblPais"
        Me.lblPais.Size = New System.Drawing.Size(128, 16)
        Me.Label4.Location = New System.Drawing.Point(8, 68)
        Me.Label4.Size = New System.Drawing.Size(56, 16)
        Me.Label4.Text = "Género:"
        Me.lblGenero.Location = New System.Drawing.Point(64, 68)
        Me.lblGenero.Name = "lblGenero"
        Me.lblGenero.Size = New System.Drawing.Size(128, 16)
        Me.Label5.Location = New System.Drawing.Point(200, 20)
        Me.Label5.Size = New System.Drawing.Size(56, 16)
        Me.Label5.Text = "Estado:"
        Me.lblStatus.Location = New System.Drawing.Point(256, 20)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(136, 16)
        Me.Label6.Location = New System.Drawing.Point(200, 44)
        Me.Label6.Size = New System.Drawing.Size(56, 16)
        Me.Label6.Text = "Clip:"
        Me.lblClip.Location = New System.Drawing.Point(256, 44)
        Me.lblClip.Name = "lblClip"
        Me.lblClip.Size = New System.Drawing.Size(136, 16)
        Me.Label7.Location = New System.Drawing.Point(200, 68)
        Me.Label7.Size = New System.Drawing.Size(56, 16)
        Me.Label7.Text = "Tiempo:"
        Me.txtContador.Location = New System.Drawing.Point(256, 66)
        Me.txtContador.Name = "txtContador"
        Me.txtContador.ReadOnly = True
        Me.txtContador.Size = New System.Drawing.Size(64, 20)
        Me.txtContador.Text = "0"
        '
        'timBuffer, timContador
        '
        Me.timBuffer.Interval = 10
        Me.timContador.Enabled = True
        Me.timContador.Interval = 1000
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(792, 508)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.wbControl)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Arbol)
        Me.Controls.Add(Me.ToolBar1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Menu = Me.mnuPrincipal
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "VeoTV Pro"
        CType(Me.WMP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.wbControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub


#End Region

End Class
