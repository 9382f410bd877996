Partial Class frmRadio
    Inherits System.Windows.Forms.Form

    'ADVERTENCIA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Puede modificarse utilizando el Diseñador de Windows Forms. 
    'No lo modifique con el editor de código.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents mpRadio As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblEmisora As System.Windows.Forms.Label
    Friend WithEvents lblGenero As System.Windows.Forms.Label
    Friend WithEvents lblPais As System.Windows.Forms.Label
    Friend WithEvents lblURL As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents lblMP As System.Windows.Forms.Label
    Friend WithEvents timBuffer As System.Windows.Forms.Timer
    Friend WithEvents lblVolumen As System.Windows.Forms.TextBox
    Friend WithEvents lblClip As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents lblMute As System.Windows.Forms.Label
    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Puede modificarse utilizando el Diseñador de Windows Forms. 
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmRadio))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.lblURL = New System.Windows.Forms.Label
        Me.lblPais = New System.Windows.Forms.Label
        Me.lblGenero = New System.Windows.Forms.Label
        Me.lblEmisora = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.mpRadio = New AxWMPLib.AxWindowsMediaPlayer
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.lblClip = New System.Windows.Forms.Label
        Me.lblMP = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.TrackBar1 = New System.Windows.Forms.TrackBar
        Me.lblVolumen = New System.Windows.Forms.TextBox
        Me.timBuffer = New System.Windows.Forms.Timer(Me.components)
        Me.Button3 = New System.Windows.Forms.Button
        Me.lblMute = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.mpRadio, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ListBox1)
        Me.GroupBox1.Controls.Add(Me.ComboBox1)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(8, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(280, 120)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Emisora"
        '
        'ListBox1
        '
        Me.ListBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox1.ItemHeight = 15
        Me.ListBox1.Location = New System.Drawing.Point(113, 18)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(160, 92)
        Me.ListBox1.Sorted = True
        Me.ListBox1.TabIndex = 1
        '
        'ComboBox1
        '
        Me.ComboBox1.Location = New System.Drawing.Point(3, 18)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(109, 23)
        Me.ComboBox1.Sorted = True
        Me.ComboBox1.TabIndex = 0
        Me.ComboBox1.Text = "Paises"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lblURL)
        Me.GroupBox2.Controls.Add(Me.lblPais)
        Me.GroupBox2.Controls.Add(Me.lblGenero)
        Me.GroupBox2.Controls.Add(Me.lblEmisora)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(8, 134)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(280, 112)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Información"
        '
        'lblURL
        '
        Me.lblURL.BackColor = System.Drawing.Color.Moccasin
        Me.lblURL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblURL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblURL.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.lblURL.Location = New System.Drawing.Point(46, 81)
        Me.lblURL.Name = "lblURL"
        Me.lblURL.Size = New System.Drawing.Size(224, 16)
        Me.lblURL.TabIndex = 7
        Me.lblURL.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblPais
        '
        Me.lblPais.BackColor = System.Drawing.Color.Moccasin
        Me.lblPais.Location = New System.Drawing.Point(184, 53)
        Me.lblPais.Name = "lblPais"
        Me.lblPais.Size = New System.Drawing.Size(88, 16)
        Me.lblPais.TabIndex = 6
        Me.lblPais.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblGenero
        '
        Me.lblGenero.BackColor = System.Drawing.Color.Moccasin
        Me.lblGenero.Location = New System.Drawing.Point(60, 53)
        Me.lblGenero.Name = "lblGenero"
        Me.lblGenero.Size = New System.Drawing.Size(92, 16)
        Me.lblGenero.TabIndex = 5
        Me.lblGenero.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblEmisora
        '
        Me.lblEmisora.BackColor = System.Drawing.Color.Moccasin
        Me.lblEmisora.Location = New System.Drawing.Point(72, 26)
        Me.lblEmisora.Name = "lblEmisora"
        Me.lblEmisora.Size = New System.Drawing.Size(200, 16)
        Me.lblEmisora.TabIndex = 4
        Me.lblEmisora.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label4.Location = New System.Drawing.Point(8, 80)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(33, 17)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "URL:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label3.Location = New System.Drawing.Point(152, 52)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(32, 17)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Pais:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label2.Location = New System.Drawing.Point(8, 52)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(49, 17)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Género:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label1.Location = New System.Drawing.Point(8, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Emisora:"
        '
        'mpRadio
        '
        Me.mpRadio.Enabled = True
        Me.mpRadio.Location = New System.Drawing.Point(296, 11)
        Me.mpRadio.Name = "mpRadio"
        Me.mpRadio.OcxState = CType(resources.GetObject("mpRadio.OcxState"), System.Windows.Forms.AxHost.State)
        Me.mpRadio.Size = New System.Drawing.Size(288, 149)
        Me.mpRadio.TabIndex = 2
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.lblClip)
        Me.GroupBox3.Controls.Add(Me.lblMP)
        Me.GroupBox3.Location = New System.Drawing.Point(296, 192)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(288, 56)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        '
        'lblClip
        '
        Me.lblClip.BackColor = System.Drawing.Color.Khaki
        Me.lblClip.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClip.ForeColor = System.Drawing.Color.Firebrick
        Me.lblClip.Location = New System.Drawing.Point(8, 31)
        Me.lblClip.Name = "lblClip"
        Me.lblClip.Size = New System.Drawing.Size(272, 16)
        Me.lblClip.TabIndex = 1
        Me.lblClip.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblMP
        '
        Me.lblMP.BackColor = System.Drawing.Color.Wheat
        Me.lblMP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMP.ForeColor = System.Drawing.Color.Firebrick
        Me.lblMP.Location = New System.Drawing.Point(8, 12)
        Me.lblMP.Name = "lblMP"
        Me.lblMP.Size = New System.Drawing.Size(272, 16)
        Me.lblMP.TabIndex = 0
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.White
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button1.Location = New System.Drawing.Point(296, 165)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(32, 28)
        Me.Button1.TabIndex = 4
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.White
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button2.Location = New System.Drawing.Point(328, 165)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(32, 28)
        Me.Button2.TabIndex = 5
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TrackBar1
        '
        Me.TrackBar1.AutoSize = False
        Me.TrackBar1.Location = New System.Drawing.Point(412, 165)
        Me.TrackBar1.Maximum = 100
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(128, 25)
        Me.TrackBar1.TabIndex = 7
        '
        'lblVolumen
        '
        Me.lblVolumen.BackColor = System.Drawing.Color.Wheat
        Me.lblVolumen.Enabled = False
        Me.lblVolumen.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVolumen.Location = New System.Drawing.Point(545, 166)
        Me.lblVolumen.Name = "lblVolumen"
        Me.lblVolumen.Size = New System.Drawing.Size(32, 21)
        Me.lblVolumen.TabIndex = 8
        Me.lblVolumen.Text = "0"
        Me.lblVolumen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'timBuffer
        '
        Me.timBuffer.Interval = 10
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.White
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button3.Image = CType(resources.GetObject("Button3.Image"), System.Drawing.Image)
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button3.Location = New System.Drawing.Point(360, 165)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(32, 28)
        Me.Button3.TabIndex = 9
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblMute
        '
        Me.lblMute.AutoSize = True
        Me.lblMute.BackColor = System.Drawing.Color.Black
        Me.lblMute.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.lblMute.Location = New System.Drawing.Point(548, 139)
        Me.lblMute.Name = "lblMute"
        Me.lblMute.Size = New System.Drawing.Size(29, 16)
        Me.lblMute.TabIndex = 10
        Me.lblMute.Text = "Mute"
        Me.lblMute.Visible = False
        '
        'frmRadio
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(592, 254)
        Me.Controls.Add(Me.lblMute)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.lblVolumen)
        Me.Controls.Add(Me.TrackBar1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.mpRadio)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmRadio"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Emisoras de Radio"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.mpRadio, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
