Partial Public Class frmWebcam
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    Friend WithEvents Abrir As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents mpWebcam As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LabelPais As System.Windows.Forms.Label
    Friend WithEvents LabelGenero As System.Windows.Forms.Label
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmWebcam))
        Me.Abrir = New System.Windows.Forms.OpenFileDialog()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.mpWebcam = New AxWMPLib.AxWindowsMediaPlayer()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.LabelGenero = New System.Windows.Forms.Label()
        Me.LabelPais = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TreeView1 = New System.Windows.Forms.TreeView()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.mpWebcam, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.LinkLabel1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Location = New System.Drawing.Point(216, -320)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(328, 309)
        Me.Panel1.TabIndex = 2
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.BackColor = System.Drawing.Color.White
        Me.LinkLabel1.Location = New System.Drawing.Point(211, 237)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(97, 16)
        Me.LinkLabel1.TabIndex = 3
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Pantalla Completa"
        Me.LinkLabel1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.Firebrick
        Me.Label2.Location = New System.Drawing.Point(6, 272)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(282, 16)
        Me.Label2.TabIndex = 2
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(298, 267)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(24, 24)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = ">"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.mpWebcam)
        Me.GroupBox1.Location = New System.Drawing.Point(208, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(424, 320)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        '
        'mpWebcam
        '
        Me.mpWebcam.ContainingControl = Me
        Me.mpWebcam.Enabled = True
        Me.mpWebcam.Location = New System.Drawing.Point(16, 16)
        Me.mpWebcam.Name = "mpWebcam"
        Me.mpWebcam.OcxState = CType(resources.GetObject("mpWebcam.OcxState"), System.Windows.Forms.AxHost.State)
        Me.mpWebcam.Size = New System.Drawing.Size(392, 288)
        Me.mpWebcam.TabIndex = 1
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.LabelGenero)
        Me.GroupBox2.Controls.Add(Me.LabelPais)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Location = New System.Drawing.Point(208, 336)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(424, 88)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        '
        'LabelGenero
        '
        Me.LabelGenero.BackColor = System.Drawing.Color.Gold
        Me.LabelGenero.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGenero.ForeColor = System.Drawing.Color.Firebrick
        Me.LabelGenero.Location = New System.Drawing.Point(91, 56)
        Me.LabelGenero.Name = "LabelGenero"
        Me.LabelGenero.Size = New System.Drawing.Size(325, 16)
        Me.LabelGenero.TabIndex = 3
        '
        'LabelPais
        '
        Me.LabelPais.BackColor = System.Drawing.Color.Gold
        Me.LabelPais.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPais.ForeColor = System.Drawing.Color.Firebrick
        Me.LabelPais.Location = New System.Drawing.Point(88, 24)
        Me.LabelPais.Name = "LabelPais"
        Me.LabelPais.Size = New System.Drawing.Size(328, 16)
        Me.LabelPais.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(8, 56)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(88, 16)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Género:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "País:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TreeView1
        '
        Me.TreeView1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TreeView1.ImageList = Me.ImageList1
        Me.TreeView1.Location = New System.Drawing.Point(8, 14)
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.Nodes.AddRange(New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("Alemania [2]", 1, 1, New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("Internetradio.de"), New System.Windows.Forms.TreeNode("Munchen")}), New System.Windows.Forms.TreeNode("Australia [1]", 2, 2, New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("Bojangles")}), New System.Windows.Forms.TreeNode("Belgica [1]", 3, 3, New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("Donna")}), New System.Windows.Forms.TreeNode("Brasil [2]", 4, 4, New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("Nativa FM"), New System.Windows.Forms.TreeNode("Radio ABC FM")}), New System.Windows.Forms.TreeNode("España [1]", 5, 5, New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("DGT Madrid")}), New System.Windows.Forms.TreeNode("Estonia [1]", 7, 7, New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("Ring FM")}), New System.Windows.Forms.TreeNode("Grecia [1]", 8, 8, New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("106.9 FM")}), New System.Windows.Forms.TreeNode("Holanda [1]", 11, 11, New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("ZeeZicht1")}), New System.Windows.Forms.TreeNode("Israel [1]", 9, 9, New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("Glz")}), New System.Windows.Forms.TreeNode("Japon [1]", 10, 10, New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("Style FM")}), New System.Windows.Forms.TreeNode("Rumania [1]", 13, 13, New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("Paring")}), New System.Windows.Forms.TreeNode("UK [1]", 12, 12, New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("Tenby")}), New System.Windows.Forms.TreeNode("USA [6]", 6, 6, New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("Blue Mountain Ski Area"), New System.Windows.Forms.TreeNode("Camelback Ski Area"), New System.Windows.Forms.TreeNode("Hog's Bar Cam"), New System.Windows.Forms.TreeNode("Honolulu Traffic Cams"), New System.Windows.Forms.TreeNode("KFHX"), New System.Windows.Forms.TreeNode("SunDiegoLive.com")})})
        Me.TreeView1.Size = New System.Drawing.Size(192, 408)
        Me.TreeView1.Sorted = True
        Me.TreeView1.TabIndex = 5
        '
        'ImageList1
        '
        Me.ImageList1.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'frmWebcam
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(650, 432)
        Me.Controls.Add(Me.TreeView1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmWebcam"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "WebCams"
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.mpWebcam, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
