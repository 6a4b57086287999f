Partial Class WinPopup
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents Cerrar As System.Windows.Forms.PictureBox
    Friend WithEvents ImagenEncabezado As System.Windows.Forms.PictureBox
    Friend WithEvents Timer As System.Windows.Forms.Timer
    Friend WithEvents Titulo As System.Windows.Forms.Label
    Friend WithEvents Fondo As System.Windows.Forms.Label
    Friend WithEvents Elapset As System.Windows.Forms.Timer
    <DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(WinPopup))
        Me.Cerrar = New System.Windows.Forms.PictureBox
        Me.ImagenEncabezado = New System.Windows.Forms.PictureBox
        Me.Timer = New System.Windows.Forms.Timer(Me.components)
        Me.Titulo = New System.Windows.Forms.Label
        Me.Fondo = New System.Windows.Forms.Label
        Me.Elapset = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'Cerrar
        '
        Me.Cerrar.AccessibleDescription = resources.GetString("Cerrar.AccessibleDescription")
        Me.Cerrar.AccessibleName = resources.GetString("Cerrar.AccessibleName")
        Me.Cerrar.Anchor = CType(resources.GetObject("Cerrar.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Cerrar.BackgroundImage = CType(resources.GetObject("Cerrar.BackgroundImage"), System.Drawing.Image)
        Me.Cerrar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Cerrar.Dock = CType(resources.GetObject("Cerrar.Dock"), System.Windows.Forms.DockStyle)
        Me.Cerrar.Enabled = CType(resources.GetObject("Cerrar.Enabled"), Boolean)
        Me.Cerrar.Font = CType(resources.GetObject("Cerrar.Font"), System.Drawing.Font)
        Me.Cerrar.Image = CType(resources.GetObject("Cerrar.Image"), System.Drawing.Image)
        Me.Cerrar.ImeMode = CType(resources.GetObject("Cerrar.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Cerrar.Location = CType(resources.GetObject("Cerrar.Location"), System.Drawing.Point)
        Me.Cerrar.Name = "Cerrar"
        Me.Cerrar.RightToLeft = CType(resources.GetObject("Cerrar.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Cerrar.Size = CType(resources.GetObject("Cerrar.Size"), System.Drawing.Size)
        Me.Cerrar.SizeMode = CType(resources.GetObject("Cerrar.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.Cerrar.TabIndex = CType(resources.GetObject("Cerrar.TabIndex"), Integer)
        Me.Cerrar.TabStop = False
        Me.Cerrar.Text = resources.GetString("Cerrar.Text")
        Me.Cerrar.Visible = CType(resources.GetObject("Cerrar.Visible"), Boolean)
        '
        'ImagenEncabezado
        '
        Me.ImagenEncabezado.AccessibleDescription = resources.GetString("ImagenEncabezado.AccessibleDescription")
        Me.ImagenEncabezado.AccessibleName = resources.GetString("ImagenEncabezado.AccessibleName")
        Me.ImagenEncabezado.Anchor = CType(resources.GetObject("ImagenEncabezado.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ImagenEncabezado.BackgroundImage = CType(resources.GetObject("ImagenEncabezado.BackgroundImage"), System.Drawing.Image)
        Me.ImagenEncabezado.Dock = CType(resources.GetObject("ImagenEncabezado.Dock"), System.Windows.Forms.DockStyle)
        Me.ImagenEncabezado.Enabled = CType(resources.GetObject("ImagenEncabezado.Enabled"), Boolean)
        Me.ImagenEncabezado.Font = CType(resources.GetObject("ImagenEncabezado.Font"), System.Drawing.Font)
        Me.ImagenEncabezado.Image = CType(resources.GetObject("ImagenEncabezado.Image"), System.Drawing.Image)
        Me.ImagenEncabezado.ImeMode = CType(resources.GetObject("ImagenEncabezado.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ImagenEncabezado.Location = CType(resources.GetObject("ImagenEncabezado.Location"), System.Drawing.Point)
        Me.ImagenEncabezado.Name = "ImagenEncabezado"
        Me.ImagenEncabezado.RightToLeft = CType(resources.GetObject("ImagenEncabezado.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ImagenEncabezado.Size = CType(resources.GetObject("ImagenEncabezado.Size"), System.Drawing.Size)
        Me.ImagenEncabezado.SizeMode = CType(resources.GetObject("ImagenEncabezado.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.ImagenEncabezado.TabIndex = CType(resources.GetObject("ImagenEncabezado.TabIndex"), Integer)
        Me.ImagenEncabezado.TabStop = False
        Me.ImagenEncabezado.Text = resources.GetString("ImagenEncabezado.Text")
        Me.ImagenEncabezado.Visible = CType(resources.GetObject("ImagenEncabezado.Visible"), Boolean)
        '
        'Timer
        '
        Me.Timer.Interval = 25
        '
        'Titulo
        '
        Me.Titulo.AccessibleDescription = resources.GetString("Titulo.AccessibleDescription")
        Me.Titulo.AccessibleName = resources.GetString("Titulo.AccessibleName")
        Me.Titulo.Anchor = CType(resources.GetObject("Titulo.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Titulo.AutoSize = CType(resources.GetObject("Titulo.AutoSize"), Boolean)
        Me.Titulo.Dock = CType(resources.GetObject("Titulo.Dock"), System.Windows.Forms.DockStyle)
        Me.Titulo.Enabled = CType(resources.GetObject("Titulo.Enabled"), Boolean)
        Me.Titulo.Font = CType(resources.GetObject("Titulo.Font"), System.Drawing.Font)
        Me.Titulo.Image = CType(resources.GetObject("Titulo.Image"), System.Drawing.Image)
        Me.Titulo.ImageAlign = CType(resources.GetObject("Titulo.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Titulo.ImageIndex = CType(resources.GetObject("Titulo.ImageIndex"), Integer)
        Me.Titulo.ImeMode = CType(resources.GetObject("Titulo.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Titulo.Location = CType(resources.GetObject("Titulo.Location"), System.Drawing.Point)
        Me.Titulo.Name = "Titulo"
        Me.Titulo.RightToLeft = CType(resources.GetObject("Titulo.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Titulo.Size = CType(resources.GetObject("Titulo.Size"), System.Drawing.Size)
        Me.Titulo.TabIndex = CType(resources.GetObject("Titulo.TabIndex"), Integer)
        Me.Titulo.Text = resources.GetString("Titulo.Text")
        Me.Titulo.TextAlign = CType(resources.GetObject("Titulo.TextAlign"), System.Drawing.ContentAlignment)
        Me.Titulo.Visible = CType(resources.GetObject("Titulo.Visible"), Boolean)
        '
        'Fondo
        '
        Me.Fondo.AccessibleDescription = resources.GetString("Fondo.AccessibleDescription")
        Me.Fondo.AccessibleName = resources.GetString("Fondo.AccessibleName")
        Me.Fondo.Anchor = CType(resources.GetObject("Fondo.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Fondo.AutoSize = CType(resources.GetObject("Fondo.AutoSize"), Boolean)
        Me.Fondo.BackColor = System.Drawing.Color.Transparent
        Me.Fondo.Dock = CType(resources.GetObject("Fondo.Dock"), System.Windows.Forms.DockStyle)
        Me.Fondo.Enabled = CType(resources.GetObject("Fondo.Enabled"), Boolean)
        Me.Fondo.Font = CType(resources.GetObject("Fondo.Font"), System.Drawing.Font)
        Me.Fondo.Image = CType(resources.GetObject("Fondo.Image"), System.Drawing.Image)
        Me.Fondo.ImageAlign = CType(resources.GetObject("Fondo.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Fondo.ImageIndex = CType(resources.GetObject("Fondo.ImageIndex"), Integer)
        Me.Fondo.ImeMode = CType(resources.GetObject("Fondo.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Fondo.Location = CType(resources.GetObject("Fondo.Location"), System.Drawing.Point)
        Me.Fondo.Name = "Fondo"
        Me.Fondo.RightToLeft = CType(resources.GetObject("Fondo.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Fondo.Size = CType(resources.GetObject("Fondo.Size"), System.Drawing.Size)
        Me.Fondo.TabIndex = CType(resources.GetObject("Fondo.TabIndex"), Integer)
        Me.Fondo.Text = resources.GetString("Fondo.Text")
        Me.Fondo.TextAlign = CType(resources.GetObject("Fondo.TextAlign"), System.Drawing.ContentAlignment)
        Me.Fondo.Visible = CType(resources.GetObject("Fondo.Visible"), Boolean)
        '
        'Elapset
        '
        Me.Elapset.Interval = 5000
        '
        'WinPopup
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.Controls.Add(Me.Fondo)
        Me.Controls.Add(Me.Cerrar)
        Me.Controls.Add(Me.Titulo)
        Me.Controls.Add(Me.ImagenEncabezado)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.Name = "WinPopup"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Size = CType(resources.GetObject("$this.Size"), System.Drawing.Size)
        Me.ResumeLayout(False)

    End Sub

End Class
