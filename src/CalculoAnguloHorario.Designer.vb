Partial Class CalculoAnguloHorario
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents bt_ValidarDatos As System.Windows.Forms.Button
    Friend WithEvents lb_HoraObs As System.Windows.Forms.Label
    Friend WithEvents lb_GradosLong As System.Windows.Forms.Label
    Friend WithEvents lb_MinutosLong As System.Windows.Forms.Label
    Friend WithEvents lb_OrientLong As System.Windows.Forms.Label
    Friend WithEvents lb_DiaObs As System.Windows.Forms.Label
    Friend WithEvents lb_MesObs As System.Windows.Forms.Label
    Friend WithEvents lb_AnnoObs As System.Windows.Forms.Label
    Friend WithEvents lb_HoraTUObs As System.Windows.Forms.Label
    Friend WithEvents lb_MinTUObs As System.Windows.Forms.Label
    Friend WithEvents lb_HoraAR As System.Windows.Forms.Label
    Friend WithEvents lb_MinAR As System.Windows.Forms.Label
    Friend WithEvents lb_LongObs As System.Windows.Forms.Label
    Friend WithEvents lb_FechaObs As System.Windows.Forms.Label
    Friend WithEvents lb_AscRect As System.Windows.Forms.Label
    Friend WithEvents lb_AnguloHorarioTrans As System.Windows.Forms.Label
    Friend WithEvents lb_HoraTrans As System.Windows.Forms.Label
    Friend WithEvents tb_minutosLong_ As System.Windows.Forms.TextBox
    Friend WithEvents cb_orientacion_ As System.Windows.Forms.ComboBox
    Friend WithEvents tb_gradosLong_ As System.Windows.Forms.TextBox
    Friend WithEvents tb_mesObserv_ As System.Windows.Forms.TextBox
    Friend WithEvents tb_annoObserv_ As System.Windows.Forms.TextBox
    Friend WithEvents tb_horasTU_ As System.Windows.Forms.TextBox
    Friend WithEvents tb_minutosTU_ As System.Windows.Forms.TextBox
    Friend WithEvents tb_horasAR_ As System.Windows.Forms.TextBox
    Friend WithEvents tb_minutosAR_ As System.Windows.Forms.TextBox
    Friend WithEvents tb_diaObserv_ As System.Windows.Forms.TextBox
    Friend WithEvents lb_AnguloHorario_ As System.Windows.Forms.Label
    Friend WithEvents lb_transito_ As System.Windows.Forms.Label
    Friend WithEvents imgLogo As System.Windows.Forms.PictureBox

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(CalculoAnguloHorario))
        Me.lb_GradosLong = New System.Windows.Forms.Label
        Me.tb_minutosLong_ = New System.Windows.Forms.TextBox
        Me.lb_MinutosLong = New System.Windows.Forms.Label
        Me.lb_OrientLong = New System.Windows.Forms.Label
        Me.lb_DiaObs = New System.Windows.Forms.Label
        Me.tb_mesObserv_ = New System.Windows.Forms.TextBox
        Me.lb_MesObs = New System.Windows.Forms.Label
        Me.tb_annoObserv_ = New System.Windows.Forms.TextBox
        Me.lb_AnnoObs = New System.Windows.Forms.Label
        Me.tb_horasTU_ = New System.Windows.Forms.TextBox
        Me.lb_HoraTUObs = New System.Windows.Forms.Label
        Me.tb_minutosTU_ = New System.Windows.Forms.TextBox
        Me.lb_MinTUObs = New System.Windows.Forms.Label
        Me.tb_horasAR_ = New System.Windows.Forms.TextBox
        Me.lb_HoraAR = New System.Windows.Forms.Label
        Me.tb_minutosAR_ = New System.Windows.Forms.TextBox
        Me.lb_MinAR = New System.Windows.Forms.Label
        Me.lb_AnguloHorario_ = New System.Windows.Forms.Label
        Me.lb_AnguloHorarioTrans = New System.Windows.Forms.Label
        Me.lb_transito_ = New System.Windows.Forms.Label
        Me.lb_HoraTrans = New System.Windows.Forms.Label
        Me.bt_ValidarDatos = New System.Windows.Forms.Button
        Me.cb_orientacion_ = New System.Windows.Forms.ComboBox
        Me.lb_LongObs = New System.Windows.Forms.Label
        Me.lb_FechaObs = New System.Windows.Forms.Label
        Me.tb_diaObserv_ = New System.Windows.Forms.TextBox
        Me.lb_HoraObs = New System.Windows.Forms.Label
        Me.lb_AscRect = New System.Windows.Forms.Label
        Me.tb_gradosLong_ = New System.Windows.Forms.TextBox
        Me.imgLogo = New System.Windows.Forms.PictureBox
        Me.SuspendLayout()
        '
        'lb_GradosLong
        '
        Me.lb_GradosLong.AccessibleDescription = resources.GetString("lb_GradosLong.AccessibleDescription")
        Me.lb_GradosLong.AccessibleName = resources.GetString("lb_GradosLong.AccessibleName")
        Me.lb_GradosLong.Anchor = CType(resources.GetObject("lb_GradosLong.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lb_GradosLong.AutoSize = CType(resources.GetObject("lb_GradosLong.AutoSize"), Boolean)
        Me.lb_GradosLong.BackColor = System.Drawing.Color.Transparent
        Me.lb_GradosLong.Dock = CType(resources.GetObject("lb_GradosLong.Dock"), System.Windows.Forms.DockStyle)
        Me.lb_GradosLong.Enabled = CType(resources.GetObject("lb_GradosLong.Enabled"), Boolean)
        Me.lb_GradosLong.Font = CType(resources.GetObject("lb_GradosLong.Font"), System.Drawing.Font)
        Me.lb_GradosLong.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.lb_GradosLong.Image = CType(resources.GetObject("lb_GradosLong.Image"), System.Drawing.Image)
        Me.lb_GradosLong.ImageAlign = CType(resources.GetObject("lb_GradosLong.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lb_GradosLong.ImageIndex = CType(resources.GetObject("lb_GradosLong.ImageIndex"), Integer)
        Me.lb_GradosLong.ImeMode = CType(resources.GetObject("lb_GradosLong.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lb_GradosLong.Location = CType(resources.GetObject("lb_GradosLong.Location"), System.Drawing.Point)
        Me.lb_GradosLong.Name = "lb_GradosLong"
        Me.lb_GradosLong.RightToLeft = CType(resources.GetObject("lb_GradosLong.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lb_GradosLong.Size = CType(resources.GetObject("lb_GradosLong.Size"), System.Drawing.Size)
        Me.lb_GradosLong.TabIndex = CType(resources.GetObject("lb_GradosLong.TabIndex"), Integer)
        Me.lb_GradosLong.Text = resources.GetString("lb_GradosLong.Text")
        Me.lb_GradosLong.TextAlign = CType(resources.GetObject("lb_GradosLong.TextAlign"), System.Drawing.ContentAlignment)
        Me.lb_GradosLong.Visible = CType(resources.GetObject("lb_GradosLong.Visible"), Boolean)
        '
        'tb_minutosLong_
        '
        Me.tb_minutosLong_.AccessibleDescription = resources.GetString("tb_minutosLong_.AccessibleDescription")
        Me.tb_minutosLong_.AccessibleName = resources.GetString("tb_minutosLong_.AccessibleName")
        Me.tb_minutosLong_.Anchor = CType(resources.GetObject("tb_minutosLong_.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.tb_minutosLong_.AutoSize = CType(resources.GetObject("tb_minutosLong_.AutoSize"), Boolean)
        Me.tb_minutosLong_.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.tb_minutosLong_.BackgroundImage = CType(resources.GetObject("tb_minutosLong_.BackgroundImage"), System.Drawing.Image)
        Me.tb_minutosLong_.Dock = CType(resources.GetObject("tb_minutosLong_.Dock"), System.Windows.Forms.DockStyle)
        Me.tb_minutosLong_.Enabled = CType(resources.GetObject("tb_minutosLong_.Enabled"), Boolean)
        Me.tb_minutosLong_.Font = CType(resources.GetObject("tb_minutosLong_.Font"), System.Drawing.Font)
        Me.tb_minutosLong_.ImeMode = CType(resources.GetObject("tb_minutosLong_.ImeMode"), System.Windows.Forms.ImeMode)
        Me.tb_minutosLong_.Location = CType(resources.GetObject("tb_minutosLong_.Location"), System.Drawing.Point)
        Me.tb_minutosLong_.MaxLength = CType(resources.GetObject("tb_minutosLong_.MaxLength"), Integer)
        Me.tb_minutosLong_.Multiline = CType(resources.GetObject("tb_minutosLong_.Multiline"), Boolean)
        Me.tb_minutosLong_.Name = "tb_minutosLong_"
        Me.tb_minutosLong_.PasswordChar = CType(resources.GetObject("tb_minutosLong_.PasswordChar"), Char)
        Me.tb_minutosLong_.RightToLeft = CType(resources.GetObject("tb_minutosLong_.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.tb_minutosLong_.ScrollBars = CType(resources.GetObject("tb_minutosLong_.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.tb_minutosLong_.Size = CType(resources.GetObject("tb_minutosLong_.Size"), System.Drawing.Size)
        Me.tb_minutosLong_.TabIndex = CType(resources.GetObject("tb_minutosLong_.TabIndex"), Integer)
        Me.tb_minutosLong_.Text = resources.GetString("tb_minutosLong_.Text")
        Me.tb_minutosLong_.TextAlign = CType(resources.GetObject("tb_minutosLong_.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.tb_minutosLong_.Visible = CType(resources.GetObject("tb_minutosLong_.Visible"), Boolean)
        Me.tb_minutosLong_.WordWrap = CType(resources.GetObject("tb_minutosLong_.WordWrap"), Boolean)
        '
        'lb_MinutosLong
        '
        Me.lb_MinutosLong.AccessibleDescription = resources.GetString("lb_MinutosLong.AccessibleDescription")
        Me.lb_MinutosLong.AccessibleName = resources.GetString("lb_MinutosLong.AccessibleName")
        Me.lb_MinutosLong.Anchor = CType(resources.GetObject("lb_MinutosLong.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lb_MinutosLong.AutoSize = CType(resources.GetObject("lb_MinutosLong.AutoSize"), Boolean)
        Me.lb_MinutosLong.BackColor = System.Drawing.Color.Transparent
        Me.lb_MinutosLong.Dock = CType(resources.GetObject("lb_MinutosLong.Dock"), System.Windows.Forms.DockStyle)
        Me.lb_MinutosLong.Enabled = CType(resources.GetObject("lb_MinutosLong.Enabled"), Boolean)
        Me.lb_MinutosLong.Font = CType(resources.GetObject("lb_MinutosLong.Font"), System.Drawing.Font)
        Me.lb_MinutosLong.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.lb_MinutosLong.Image = CType(resources.GetObject("lb_MinutosLong.Image"), System.Drawing.Image)
        Me.lb_MinutosLong.ImageAlign = CType(resources.GetObject("lb_MinutosLong.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lb_MinutosLong.ImageIndex = CType(resources.GetObject("lb_MinutosLong.ImageIndex"), Integer)
        Me.lb_MinutosLong.ImeMode = CType(resources.GetObject("lb_MinutosLong.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lb_MinutosLong.Location = CType(resources.GetObject("lb_MinutosLong.Location"), System.Drawing.Point)
        Me.lb_MinutosLong.Name = "lb_MinutosLong"
        Me.lb_MinutosLong.RightToLeft = CType(resources.GetObject("lb_MinutosLong.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lb_MinutosLong.Size = CType(resources.GetObject("lb_MinutosLong.Size"), System.Drawing.Size)
        Me.lb_MinutosLong.TabIndex = CType(resources.GetObject("lb_MinutosLong.TabIndex"), Integer)
        Me.lb_MinutosLong.Text = resources.GetString("lb_MinutosLong.Text")
        Me.lb_MinutosLong.TextAlign = CType(resources.GetObject("lb_MinutosLong.TextAlign"), System.Drawing.ContentAlignment)
        Me.lb_MinutosLong.Visible = CType(resources.GetObject("lb_MinutosLong.Visible"), Boolean)
        '
        'lb_OrientLong
        '
        Me.lb_OrientLong.AccessibleDescription = resources.GetString("lb_OrientLong.AccessibleDescription")
        Me.lb_OrientLong.AccessibleName = resources.GetString("lb_OrientLong.AccessibleName")
        Me.lb_OrientLong.Anchor = CType(resources.GetObject("lb_OrientLong.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lb_OrientLong.AutoSize = CType(resources.GetObject("lb_OrientLong.AutoSize"), Boolean)
        Me.lb_OrientLong.BackColor = System.Drawing.Color.Transparent
        Me.lb_OrientLong.Dock = CType(resources.GetObject("lb_OrientLong.Dock"), System.Windows.Forms.DockStyle)
        Me.lb_OrientLong.Enabled = CType(resources.GetObject("lb_OrientLong.Enabled"), Boolean)
        Me.lb_OrientLong.Font = CType(resources.GetObject("lb_OrientLong.Font"), System.Drawing.Font)
        Me.lb_OrientLong.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.lb_OrientLong.Image = CType(resources.GetObject("lb_OrientLong.Image"), System.Drawing.Image)
        Me.lb_OrientLong.ImageAlign = CType(resources.GetObject("lb_OrientLong.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lb_OrientLong.ImageIndex = CType(resources.GetObject("lb_OrientLong.ImageIndex"), Integer)
        Me.lb_OrientLong.ImeMode = CType(resources.GetObject("lb_OrientLong.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lb_OrientLong.Location = CType(resources.GetObject("lb_OrientLong.Location"), System.Drawing.Point)
        Me.lb_OrientLong.Name = "lb_OrientLong"
        Me.lb_OrientLong.RightToLeft = CType(resources.GetObject("lb_OrientLong.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lb_OrientLong.Size = CType(resources.GetObject("lb_OrientLong.Size"), System.Drawing.Size)
        Me.lb_OrientLong.TabIndex = CType(resources.GetObject("lb_OrientLong.TabIndex"), Integer)
        Me.lb_OrientLong.Text = resources.GetString("lb_OrientLong.Text")
        Me.lb_OrientLong.TextAlign = CType(resources.GetObject("lb_OrientLong.TextAlign"), System.Drawing.ContentAlignment)
        Me.lb_OrientLong.Visible = CType(resources.GetObject("lb_OrientLong.Visible"), Boolean)
        '
        'lb_DiaObs
        '
        Me.lb_DiaObs.AccessibleDescription = resources.GetString("lb_DiaObs.AccessibleDescription")
        Me.lb_DiaObs.AccessibleName = resources.GetString("lb_DiaObs.AccessibleName")
        Me.lb_DiaObs.Anchor = CType(resources.GetObject("lb_DiaObs.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lb_DiaObs.AutoSize = CType(resources.GetObject("lb_DiaObs.AutoSize"), Boolean)
        Me.lb_DiaObs.BackColor = System.Drawing.Color.Transparent
        Me.lb_DiaObs.Dock = CType(resources.GetObject("lb_DiaObs.Dock"), System.Windows.Forms.DockStyle)
        Me.lb_DiaObs.Enabled = CType(resources.GetObject("lb_DiaObs.Enabled"), Boolean)
        Me.lb_DiaObs.Font = CType(resources.GetObject("lb_DiaObs.Font"), System.Drawing.Font)
        Me.lb_DiaObs.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.lb_DiaObs.Image = CType(resources.GetObject("lb_DiaObs.Image"), System.Drawing.Image)
        Me.lb_DiaObs.ImageAlign = CType(resources.GetObject("lb_DiaObs.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lb_DiaObs.ImageIndex = CType(resources.GetObject("lb_DiaObs.ImageIndex"), Integer)
        Me.lb_DiaObs.ImeMode = CType(resources.GetObject("lb_DiaObs.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lb_DiaObs.Location = CType(resources.GetObject("lb_DiaObs.Location"), System.Drawing.Point)
        Me.lb_DiaObs.Name = "lb_DiaObs"
        Me.lb_DiaObs.RightToLeft = CType(resources.GetObject("lb_DiaObs.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lb_DiaObs.Size = CType(resources.GetObject("lb_DiaObs.Size"), System.Drawing.Size)
        Me.lb_DiaObs.TabIndex = CType(resources.GetObject("lb_DiaObs.TabIndex"), Integer)
        Me.lb_DiaObs.Text = resources.GetString("lb_DiaObs.Text")
        Me.lb_DiaObs.TextAlign = CType(resources.GetObject("lb_DiaObs.TextAlign"), System.Drawing.ContentAlignment)
        Me.lb_DiaObs.Visible = CType(resources.GetObject("lb_DiaObs.Visible"), Boolean)
        '
        'tb_mesObserv_
        '
        Me.tb_mesObserv_.AccessibleDescription = resources.GetString("tb_mesObserv_.AccessibleDescription")
        Me.tb_mesObserv_.AccessibleName = resources.GetString("tb_mesObserv_.AccessibleName")
        Me.tb_mesObserv_.Anchor = CType(resources.GetObject("tb_mesObserv_.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.tb_mesObserv_.AutoSize = CType(resources.GetObject("tb_mesObserv_.AutoSize"), Boolean)
        Me.tb_mesObserv_.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.tb_mesObserv_.BackgroundImage = CType(resources.GetObject("tb_mesObserv_.BackgroundImage"), System.Drawing.Image)
        Me.tb_mesObserv_.Dock = CType(resources.GetObject("tb_mesObserv_.Dock"), System.Windows.Forms.DockStyle)
        Me.tb_mesObserv_.Enabled = CType(resources.GetObject("tb_mesObserv_.Enabled"), Boolean)
        Me.tb_mesObserv_.Font = CType(resources.GetObject("tb_mesObserv_.Font"), System.Drawing.Font)
        Me.tb_mesObserv_.ImeMode = CType(resources.GetObject("tb_mesObserv_.ImeMode"), System.Windows.Forms.ImeMode)
        Me.tb_mesObserv_.Location = CType(resources.GetObject("tb_mesObserv_.Location"), System.Drawing.Point)
        Me.tb_mesObserv_.MaxLength = CType(resources.GetObject("tb_mesObserv_.MaxLength"), Integer)
        Me.tb_mesObserv_.Multiline = CType(resources.GetObject("tb_mesObserv_.Multiline"), Boolean)
        Me.tb_mesObserv_.Name = "tb_mesObserv_"
        Me.tb_mesObserv_.PasswordChar = CType(resources.GetObject("tb_mesObserv_.PasswordChar"), Char)
        Me.tb_mesObserv_.RightToLeft = CType(resources.GetObject("tb_mesObserv_.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.tb_mesObserv_.ScrollBars = CType(resources.GetObject("tb_mesObserv_.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.tb_mesObserv_.Size = CType(resources.GetObject("tb_mesObserv_.Size"), System.Drawing.Size)
        Me.tb_mesObserv_.TabIndex = CType(resources.GetObject("tb_mesObserv_.TabIndex"), Integer)
        Me.tb_mesObserv_.Text = resources.GetString("tb_mesObserv_.Text")
        Me.tb_mesObserv_.TextAlign = CType(resources.GetObject("tb_mesObserv_.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.tb_mesObserv_.Visible = CType(resources.GetObject("tb_mesObserv_.Visible"), Boolean)
        Me.tb_mesObserv_.WordWrap = CType(resources.GetObject("tb_mesObserv_.WordWrap"), Boolean)
        '
        'lb_MesObs
        '
        Me.lb_MesObs.AccessibleDescription = resources.GetString("lb_MesObs.AccessibleDescription")
        Me.lb_MesObs.AccessibleName = resources.GetString("lb_MesObs.AccessibleName")
        Me.lb_MesObs.Anchor = CType(resources.GetObject("lb_MesObs.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lb_MesObs.AutoSize = CType(resources.GetObject("lb_MesObs.AutoSize"), Boolean)
        Me.lb_MesObs.BackColor = System.Drawing.Color.Transparent
        Me.lb_MesObs.Dock = CType(resources.GetObject("lb_MesObs.Dock"), System.Windows.Forms.DockStyle)
        Me.lb_MesObs.Enabled = CType(resources.GetObject("lb_MesObs.Enabled"), Boolean)
        Me.lb_MesObs.Font = CType(resources.GetObject("lb_MesObs.Font"), System.Drawing.Font)
        Me.lb_MesObs.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.lb_MesObs.Image = CType(resources.GetObject("lb_MesObs.Image"), System.Drawing.Image)
        Me.lb_MesObs.ImageAlign = CType(resources.GetObject("lb_MesObs.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lb_MesObs.ImageIndex = CType(resources.GetObject("lb_MesObs.ImageIndex"), Integer)
        Me.lb_MesObs.ImeMode = CType(resources.GetObject("lb_MesObs.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lb_MesObs.Location = CType(resources.GetObject("lb_MesObs.Location"), System.Drawing.Point)
        Me.lb_MesObs.Name = "lb_MesObs"
        Me.lb_MesObs.RightToLeft = CType(resources.GetObject("lb_MesObs.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lb_MesObs.Size = CType(resources.GetObject("lb_MesObs.Size"), System.Drawing.Size)
        Me.lb_MesObs.TabIndex = CType(resources.GetObject("lb_MesObs.TabIndex"), Integer)
        Me.lb_MesObs.Text = resources.GetString("lb_MesObs.Text")
        Me.lb_MesObs.TextAlign = CType(resources.GetObject("lb_MesObs.TextAlign"), System.Drawing.ContentAlignment)
        Me.lb_MesObs.Visible = CType(resources.GetObject("lb_MesObs.Visible"), Boolean)
        '
        'tb_annoObserv_
        '
        Me.tb_annoObserv_.AccessibleDescription = resources.GetString("tb_annoObserv_.AccessibleDescription")
        Me.tb_annoObserv_.AccessibleName = resources.GetString("tb_annoObserv_.AccessibleName")
        Me.tb_annoObserv_.Anchor = CType(resources.GetObject("tb_annoObserv_.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.tb_annoObserv_.AutoSize = CType(resources.GetObject("tb_annoObserv_.AutoSize"), Boolean)
        Me.tb_annoObserv_.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.tb_annoObserv_.BackgroundImage = CType(resources.GetObject("tb_annoObserv_.BackgroundImage"), System.Drawing.Image)
        Me.tb_annoObserv_.Dock = CType(resources.GetObject("tb_annoObserv_.Dock"), System.Windows.Forms.DockStyle)
        Me.tb_annoObserv_.Enabled = CType(resources.GetObject("tb_annoObserv_.Enabled"), Boolean)
        Me.tb_annoObserv_.Font = CType(resources.GetObject("tb_annoObserv_.Font"), System.Drawing.Font)
        Me.tb_annoObserv_.ImeMode = CType(resources.GetObject("tb_annoObserv_.ImeMode"), System.Windows.Forms.ImeMode)
        Me.tb_annoObserv_.Location = CType(resources.GetObject("tb_annoObserv_.Location"), System.Drawing.Point)
        Me.tb_annoObserv_.MaxLength = CType(resources.GetObject("tb_annoObserv_.MaxLength"), Integer)
        Me.tb_annoObserv_.Multiline = CType(resources.GetObject("tb_annoObserv_.Multiline"), Boolean)
        Me.tb_annoObserv_.Name = "tb_annoObserv_"
        Me.tb_annoObserv_.PasswordChar = CType(resources.GetObject("tb_annoObserv_.PasswordChar"), Char)
        Me.tb_annoObserv_.RightToLeft = CType(resources.GetObject("tb_annoObserv_.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.tb_annoObserv_.ScrollBars = CType(resources.GetObject("tb_annoObserv_.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.tb_annoObserv_.Size = CType(resources.GetObject("tb_annoObserv_.Size"), System.Drawing.Size)
        Me.tb_annoObserv_.TabIndex = CType(resources.GetObject("tb_annoObserv_.TabIndex"), Integer)
        Me.tb_annoObserv_.Text = resources.GetString("tb_annoObserv_.Text")
        Me.tb_annoObserv_.TextAlign = CType(resources.GetObject("tb_annoObserv_.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.tb_annoObserv_.Visible = CType(resources.GetObject("tb_annoObserv_.Visible"), Boolean)
        Me.tb_annoObserv_.WordWrap = CType(resources.GetObject("tb_annoObserv_.WordWrap"), Boolean)
        '
        'lb_AnnoObs
        '
        Me.lb_AnnoObs.AccessibleDescription = resources.GetString("lb_AnnoObs.AccessibleDescription")
        Me.lb_AnnoObs.AccessibleName = resources.GetString("lb_AnnoObs.AccessibleName")
        Me.lb_AnnoObs.Anchor = CType(resources.GetObject("lb_AnnoObs.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lb_AnnoObs.AutoSize = CType(resources.GetObject("lb_AnnoObs.AutoSize"), Boolean)
        Me.lb_AnnoObs.BackColor = System.Drawing.Color.Transparent
        Me.lb_AnnoObs.Dock = CType(resources.GetObject("lb_AnnoObs.Dock"), System.Windows.Forms.DockStyle)
        Me.lb_AnnoObs.Enabled = CType(resources.GetObject("lb_AnnoObs.Enabled"), Boolean)
        Me.lb_AnnoObs.Font = CType(resources.GetObject("lb_AnnoObs.Font"), System.Drawing.Font)
        Me.lb_AnnoObs.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.lb_AnnoObs.Image = CType(resources.GetObject("lb_AnnoObs.Image"), System.Drawing.Image)
        Me.lb_AnnoObs.ImageAlign = CType(resources.GetObject("lb_AnnoObs.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lb_AnnoObs.ImageIndex = CType(resources.GetObject("lb_AnnoObs.ImageIndex"), Integer)
        Me.lb_AnnoObs.ImeMode = CType(resources.GetObject("lb_AnnoObs.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lb_AnnoObs.Location = CType(resources.GetObject("lb_AnnoObs.Location"), System.Drawing.Point)
        Me.lb_AnnoObs.Name = "lb_AnnoObs"
        Me.lb_AnnoObs.RightToLeft = CType(resources.GetObject("lb_AnnoObs.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lb_AnnoObs.Size = CType(resources.GetObject("lb_AnnoObs.Size"), System.Drawing.Size)
        Me.lb_AnnoObs.TabIndex = CType(resources.GetObject("lb_AnnoObs.TabIndex"), Integer)
        Me.lb_AnnoObs.Text = resources.GetString("lb_AnnoObs.Text")
        Me.lb_AnnoObs.TextAlign = CType(resources.GetObject("lb_AnnoObs.TextAlign"), System.Drawing.ContentAlignment)
        Me.lb_AnnoObs.Visible = CType(resources.GetObject("lb_AnnoObs.Visible"), Boolean)
        '
        'tb_horasTU_
        '
        Me.tb_horasTU_.AccessibleDescription = resources.GetString("tb_horasTU_.AccessibleDescription")
        Me.tb_horasTU_.AccessibleName = resources.GetString("tb_horasTU_.AccessibleName")
        Me.tb_horasTU_.Anchor = CType(resources.GetObject("tb_horasTU_.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.tb_horasTU_.AutoSize = CType(resources.GetObject("tb_horasTU_.AutoSize"), Boolean)
        Me.tb_horasTU_.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.tb_horasTU_.BackgroundImage = CType(resources.GetObject("tb_horasTU_.BackgroundImage"), System.Drawing.Image)
        Me.tb_horasTU_.Dock = CType(resources.GetObject("tb_horasTU_.Dock"), System.Windows.Forms.DockStyle)
        Me.tb_horasTU_.Enabled = CType(resources.GetObject("tb_horasTU_.Enabled"), Boolean)
        Me.tb_horasTU_.Font = CType(resources.GetObject("tb_horasTU_.Font"), System.Drawing.Font)
        Me.tb_horasTU_.ImeMode = CType(resources.GetObject("tb_horasTU_.ImeMode"), System.Windows.Forms.ImeMode)
        Me.tb_horasTU_.Location = CType(resources.GetObject("tb_horasTU_.Location"), System.Drawing.Point)
        Me.tb_horasTU_.MaxLength = CType(resources.GetObject("tb_horasTU_.MaxLength"), Integer)
        Me.tb_horasTU_.Multiline = CType(resources.GetObject("tb_horasTU_.Multiline"), Boolean)
        Me.tb_horasTU_.Name = "tb_horasTU_"
        Me.tb_horasTU_.PasswordChar = CType(resources.GetObject("tb_horasTU_.PasswordChar"), Char)
        Me.tb_horasTU_.RightToLeft = CType(resources.GetObject("tb_horasTU_.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.tb_horasTU_.ScrollBars = CType(resources.GetObject("tb_horasTU_.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.tb_horasTU_.Size = CType(resources.GetObject("tb_horasTU_.Size"), System.Drawing.Size)
        Me.tb_horasTU_.TabIndex = CType(resources.GetObject("tb_horasTU_.TabIndex"), Integer)
        Me.tb_horasTU_.Text = resources.GetString("tb_horasTU_.Text")
        Me.tb_horasTU_.TextAlign = CType(resources.GetObject("tb_horasTU_.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.tb_horasTU_.Visible = CType(resources.GetObject("tb_horasTU_.Visible"), Boolean)
        Me.tb_horasTU_.WordWrap = CType(resources.GetObject("tb_horasTU_.WordWrap"), Boolean)
        '
        'lb_HoraTUObs
        '
        Me.lb_HoraTUObs.AccessibleDescription = resources.GetString("lb_HoraTUObs.AccessibleDescription")
        Me.lb_HoraTUObs.AccessibleName = resources.GetString("lb_HoraTUObs.AccessibleName")
        Me.lb_HoraTUObs.Anchor = CType(resources.GetObject("lb_HoraTUObs.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lb_HoraTUObs.AutoSize = CType(resources.GetObject("lb_HoraTUObs.AutoSize"), Boolean)
        Me.lb_HoraTUObs.BackColor = System.Drawing.Color.Transparent
        Me.lb_HoraTUObs.Dock = CType(resources.GetObject("lb_HoraTUObs.Dock"), System.Windows.Forms.DockStyle)
        Me.lb_HoraTUObs.Enabled = CType(resources.GetObject("lb_HoraTUObs.Enabled"), Boolean)
        Me.lb_HoraTUObs.Font = CType(resources.GetObject("lb_HoraTUObs.Font"), System.Drawing.Font)
        Me.lb_HoraTUObs.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.lb_HoraTUObs.Image = CType(resources.GetObject("lb_HoraTUObs.Image"), System.Drawing.Image)
        Me.lb_HoraTUObs.ImageAlign = CType(resources.GetObject("lb_HoraTUObs.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lb_HoraTUObs.ImageIndex = CType(resources.GetObject("lb_HoraTUObs.ImageIndex"), Integer)
        Me.lb_HoraTUObs.ImeMode = CType(resources.GetObject("lb_HoraTUObs.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lb_HoraTUObs.Location = CType(resources.GetObject("lb_HoraTUObs.Location"), System.Drawing.Point)
        Me.lb_HoraTUObs.Name = "lb_HoraTUObs"
        Me.lb_HoraTUObs.RightToLeft = CType(resources.GetObject("lb_HoraTUObs.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lb_HoraTUObs.Size = CType(resources.GetObject("lb_HoraTUObs.Size"), System.Drawing.Size)
        Me.lb_HoraTUObs.TabIndex = CType(resources.GetObject("lb_HoraTUObs.TabIndex"), Integer)
        Me.lb_HoraTUObs.Text = resources.GetString("lb_HoraTUObs.Text")
        Me.lb_HoraTUObs.TextAlign = CType(resources.GetObject("lb_HoraTUObs.TextAlign"), System.Drawing.ContentAlignment)
        Me.lb_HoraTUObs.Visible = CType(resources.GetObject("lb_HoraTUObs.Visible"), Boolean)
        '
        'tb_minutosTU_
        '
        Me.tb_minutosTU_.AccessibleDescription = resources.GetString("tb_minutosTU_.AccessibleDescription")
        Me.tb_minutosTU_.AccessibleName = resources.GetString("tb_minutosTU_.AccessibleName")
        Me.tb_minutosTU_.Anchor = CType(resources.GetObject("tb_minutosTU_.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.tb_minutosTU_.AutoSize = CType(resources.GetObject("tb_minutosTU_.AutoSize"), Boolean)
        Me.tb_minutosTU_.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.tb_minutosTU_.BackgroundImage = CType(resources.GetObject("tb_minutosTU_.BackgroundImage"), System.Drawing.Image)
        Me.tb_minutosTU_.Dock = CType(resources.GetObject("tb_minutosTU_.Dock"), System.Windows.Forms.DockStyle)
        Me.tb_minutosTU_.Enabled = CType(resources.GetObject("tb_minutosTU_.Enabled"), Boolean)
        Me.tb_minutosTU_.Font = CType(resources.GetObject("tb_minutosTU_.Font"), System.Drawing.Font)
        Me.tb_minutosTU_.ImeMode = CType(resources.GetObject("tb_minutosTU_.ImeMode"), System.Windows.Forms.ImeMode)
        Me.tb_minutosTU_.Location = CType(resources.GetObject("tb_minutosTU_.Location"), System.Drawing.Point)
        Me.tb_minutosTU_.MaxLength = CType(resources.GetObject("tb_minutosTU_.MaxLength"), Integer)
        Me.tb_minutosTU_.Multiline = CType(resources.GetObject("tb_minutosTU_.Multiline"), Boolean)
        Me.tb_minutosTU_.Name = "tb_minutosTU_"
        Me.tb_minutosTU_.PasswordChar = CType(resources.GetObject("tb_minutosTU_.PasswordChar"), Char)
        Me.tb_minutosTU_.RightToLeft = CType(resources.GetObject("tb_minutosTU_.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.tb_minutosTU_.ScrollBars = CType(resources.GetObject("tb_minutosTU_.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.tb_minutosTU_.Size = CType(resources.GetObject("tb_minutosTU_.Size"), System.Drawing.Size)
        Me.tb_minutosTU_.TabIndex = CType(resources.GetObject("tb_minutosTU_.TabIndex"), Integer)
        Me.tb_minutosTU_.Text = resources.GetString("tb_minutosTU_.Text")
        Me.tb_minutosTU_.TextAlign = CType(resources.GetObject("tb_minutosTU_.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.tb_minutosTU_.Visible = CType(resources.GetObject("tb_minutosTU_.Visible"), Boolean)
        Me.tb_minutosTU_.WordWrap = CType(resources.GetObject("tb_minutosTU_.WordWrap"), Boolean)
        '
        'lb_MinTUObs
        '
        Me.lb_MinTUObs.AccessibleDescription = resources.GetString("lb_MinTUObs.AccessibleDescription")
        Me.lb_MinTUObs.AccessibleName = resources.GetString("lb_MinTUObs.AccessibleName")
        Me.lb_MinTUObs.Anchor = CType(resources.GetObject("lb_MinTUObs.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lb_MinTUObs.AutoSize = CType(resources.GetObject("lb_MinTUObs.AutoSize"), Boolean)
        Me.lb_MinTUObs.BackColor = System.Drawing.Color.Transparent
        Me.lb_MinTUObs.Dock = CType(resources.GetObject("lb_MinTUObs.Dock"), System.Windows.Forms.DockStyle)
        Me.lb_MinTUObs.Enabled = CType(resources.GetObject("lb_MinTUObs.Enabled"), Boolean)
        Me.lb_MinTUObs.Font = CType(resources.GetObject("lb_MinTUObs.Font"), System.Drawing.Font)
        Me.lb_MinTUObs.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.lb_MinTUObs.Image = CType(resources.GetObject("lb_MinTUObs.Image"), System.Drawing.Image)
        Me.lb_MinTUObs.ImageAlign = CType(resources.GetObject("lb_MinTUObs.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lb_MinTUObs.ImageIndex = CType(resources.GetObject("lb_MinTUObs.ImageIndex"), Integer)
        Me.lb_MinTUObs.ImeMode = CType(resources.GetObject("lb_MinTUObs.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lb_MinTUObs.Location = CType(resources.GetObject("lb_MinTUObs.Location"), System.Drawing.Point)
        Me.lb_MinTUObs.Name = "lb_MinTUObs"
        Me.lb_MinTUObs.RightToLeft = CType(resources.GetObject("lb_MinTUObs.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lb_MinTUObs.Size = CType(resources.GetObject("lb_MinTUObs.Size"), System.Drawing.Size)
        Me.lb_MinTUObs.TabIndex = CType(resources.GetObject("lb_MinTUObs.TabIndex"), Integer)
        Me.lb_MinTUObs.Text = resources.GetString("lb_MinTUObs.Text")
        Me.lb_MinTUObs.TextAlign = CType(resources.GetObject("lb_MinTUObs.TextAlign"), System.Drawing.ContentAlignment)
        Me.lb_MinTUObs.Visible = CType(resources.GetObject("lb_MinTUObs.Visible"), Boolean)
        '
        'tb_horasAR_
        '
        Me.tb_horasAR_.AccessibleDescription = resources.GetString("tb_horasAR_.AccessibleDescription")
        Me.tb_horasAR_.AccessibleName = resources.GetString("tb_horasAR_.AccessibleName")
        Me.tb_horasAR_.Anchor = CType(resources.GetObject("tb_horasAR_.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.tb_horasAR_.AutoSize = CType(resources.GetObject("tb_horasAR_.AutoSize"), Boolean)
        Me.tb_horasAR_.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.tb_horasAR_.BackgroundImage = CType(resources.GetObject("tb_horasAR_.BackgroundImage"), System.Drawing.Image)
        Me.tb_horasAR_.Dock = CType(resources.GetObject("tb_horasAR_.Dock"), System.Windows.Forms.DockStyle)
        Me.tb_horasAR_.Enabled = CType(resources.GetObject("tb_horasAR_.Enabled"), Boolean)
        Me.tb_horasAR_.Font = CType(resources.GetObject("tb_horasAR_.Font"), System.Drawing.Font)
        Me.tb_horasAR_.ImeMode = CType(resources.GetObject("tb_horasAR_.ImeMode"), System.Windows.Forms.ImeMode)
        Me.tb_horasAR_.Location = CType(resources.GetObject("tb_horasAR_.Location"), System.Drawing.Point)
        Me.tb_horasAR_.MaxLength = CType(resources.GetObject("tb_horasAR_.MaxLength"), Integer)
        Me.tb_horasAR_.Multiline = CType(resources.GetObject("tb_horasAR_.Multiline"), Boolean)
        Me.tb_horasAR_.Name = "tb_horasAR_"
        Me.tb_horasAR_.PasswordChar = CType(resources.GetObject("tb_horasAR_.PasswordChar"), Char)
        Me.tb_horasAR_.RightToLeft = CType(resources.GetObject("tb_horasAR_.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.tb_horasAR_.ScrollBars = CType(resources.GetObject("tb_horasAR_.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.tb_horasAR_.Size = CType(resources.GetObject("tb_horasAR_.Size"), System.Drawing.Size)
        Me.tb_horasAR_.TabIndex = CType(resources.GetObject("tb_horasAR_.TabIndex"), Integer)
        Me.tb_horasAR_.Text = resources.GetString("tb_horasAR_.Text")
        Me.tb_horasAR_.TextAlign = CType(resources.GetObject("tb_horasAR_.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.tb_horasAR_.Visible = CType(resources.GetObject("tb_horasAR_.Visible"), Boolean)
        Me.tb_horasAR_.WordWrap = CType(resources.GetObject("tb_horasAR_.WordWrap"), Boolean)
        '
        'lb_HoraAR
        '
        Me.lb_HoraAR.AccessibleDescription = resources.GetString("lb_HoraAR.AccessibleDescription")
        Me.lb_HoraAR.AccessibleName = resources.GetString("lb_HoraAR.AccessibleName")
        Me.lb_HoraAR.Anchor = CType(resources.GetObject("lb_HoraAR.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lb_HoraAR.AutoSize = CType(resources.GetObject("lb_HoraAR.AutoSize"), Boolean)
        Me.lb_HoraAR.BackColor = System.Drawing.Color.Transparent
        Me.lb_HoraAR.Dock = CType(resources.GetObject("lb_HoraAR.Dock"), System.Windows.Forms.DockStyle)
        Me.lb_HoraAR.Enabled = CType(resources.GetObject("lb_HoraAR.Enabled"), Boolean)
        Me.lb_HoraAR.Font = CType(resources.GetObject("lb_HoraAR.Font"), System.Drawing.Font)
        Me.lb_HoraAR.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.lb_HoraAR.Image = CType(resources.GetObject("lb_HoraAR.Image"), System.Drawing.Image)
        Me.lb_HoraAR.ImageAlign = CType(resources.GetObject("lb_HoraAR.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lb_HoraAR.ImageIndex = CType(resources.GetObject("lb_HoraAR.ImageIndex"), Integer)
        Me.lb_HoraAR.ImeMode = CType(resources.GetObject("lb_HoraAR.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lb_HoraAR.Location = CType(resources.GetObject("lb_HoraAR.Location"), System.Drawing.Point)
        Me.lb_HoraAR.Name = "lb_HoraAR"
        Me.lb_HoraAR.RightToLeft = CType(resources.GetObject("lb_HoraAR.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lb_HoraAR.Size = CType(resources.GetObject("lb_HoraAR.Size"), System.Drawing.Size)
        Me.lb_HoraAR.TabIndex = CType(resources.GetObject("lb_HoraAR.TabIndex"), Integer)
        Me.lb_HoraAR.Text = resources.GetString("lb_HoraAR.Text")
        Me.lb_HoraAR.TextAlign = CType(resources.GetObject("lb_HoraAR.TextAlign"), System.Drawing.ContentAlignment)
        Me.lb_HoraAR.Visible = CType(resources.GetObject("lb_HoraAR.Visible"), Boolean)
        '
        'tb_minutosAR_
        '
        Me.tb_minutosAR_.AccessibleDescription = resources.GetString("tb_minutosAR_.AccessibleDescription")
        Me.tb_minutosAR_.AccessibleName = resources.GetString("tb_minutosAR_.AccessibleName")
        Me.tb_minutosAR_.Anchor = CType(resources.GetObject("tb_minutosAR_.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.tb_minutosAR_.AutoSize = CType(resources.GetObject("tb_minutosAR_.AutoSize"), Boolean)
        Me.tb_minutosAR_.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.tb_minutosAR_.BackgroundImage = CType(resources.GetObject("tb_minutosAR_.BackgroundImage"), System.Drawing.Image)
        Me.tb_minutosAR_.Dock = CType(resources.GetObject("tb_minutosAR_.Dock"), System.Windows.Forms.DockStyle)
        Me.tb_minutosAR_.Enabled = CType(resources.GetObject("tb_minutosAR_.Enabled"), Boolean)
        Me.tb_minutosAR_.Font = CType(resources.GetObject("tb_minutosAR_.Font"), System.Drawing.Font)
        Me.tb_minutosAR_.ImeMode = CType(resources.GetObject("tb_minutosAR_.ImeMode"), System.Windows.Forms.ImeMode)
        Me.tb_minutosAR_.Location = CType(resources.GetObject("tb_minutosAR_.Location"), System.Drawing.Point)
        Me.tb_minutosAR_.MaxLength = CType(resources.GetObject("tb_minutosAR_.MaxLength"), Integer)
        Me.tb_minutosAR_.Multiline = CType(resources.GetObject("tb_minutosAR_.Multiline"), Boolean)
        Me.tb_minutosAR_.Name = "tb_minutosAR_"
        Me.tb_minutosAR_.PasswordChar = CType(resources.GetObject("tb_minutosAR_.PasswordChar"), Char)
        Me.tb_minutosAR_.RightToLeft = CType(resources.GetObject("tb_minutosAR_.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.tb_minutosAR_.ScrollBars = CType(resources.GetObject("tb_minutosAR_.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.tb_minutosAR_.Size = CType(resources.GetObject("tb_minutosAR_.Size"), System.Drawing.Size)
        Me.tb_minutosAR_.TabIndex = CType(resources.GetObject("tb_minutosAR_.TabIndex"), Integer)
        Me.tb_minutosAR_.Text = resources.GetString("tb_minutosAR_.Text")
        Me.tb_minutosAR_.TextAlign = CType(resources.GetObject("tb_minutosAR_.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.tb_minutosAR_.Visible = CType(resources.GetObject("tb_minutosAR_.Visible"), Boolean)
        Me.tb_minutosAR_.WordWrap = CType(resources.GetObject("tb_minutosAR_.WordWrap"), Boolean)
        '
        'lb_MinAR
        '
        Me.lb_MinAR.AccessibleDescription = resources.GetString("lb_MinAR.AccessibleDescription")
        Me.lb_MinAR.AccessibleName = resources.GetString("lb_MinAR.AccessibleName")
        Me.lb_MinAR.Anchor = CType(resources.GetObject("lb_MinAR.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lb_MinAR.AutoSize = CType(resources.GetObject("lb_MinAR.AutoSize"), Boolean)
        Me.lb_MinAR.BackColor = System.Drawing.Color.Transparent
        Me.lb_MinAR.Dock = CType(resources.GetObject("lb_MinAR.Dock"), System.Windows.Forms.DockStyle)
        Me.lb_MinAR.Enabled = CType(resources.GetObject("lb_MinAR.Enabled"), Boolean)
        Me.lb_MinAR.Font = CType(resources.GetObject("lb_MinAR.Font"), System.Drawing.Font)
        Me.lb_MinAR.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.lb_MinAR.Image = CType(resources.GetObject("lb_MinAR.Image"), System.Drawing.Image)
        Me.lb_MinAR.ImageAlign = CType(resources.GetObject("lb_MinAR.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lb_MinAR.ImageIndex = CType(resources.GetObject("lb_MinAR.ImageIndex"), Integer)
        Me.lb_MinAR.ImeMode = CType(resources.GetObject("lb_MinAR.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lb_MinAR.Location = CType(resources.GetObject("lb_MinAR.Location"), System.Drawing.Point)
        Me.lb_MinAR.Name = "lb_MinAR"
        Me.lb_MinAR.RightToLeft = CType(resources.GetObject("lb_MinAR.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lb_MinAR.Size = CType(resources.GetObject("lb_MinAR.Size"), System.Drawing.Size)
        Me.lb_MinAR.TabIndex = CType(resources.GetObject("lb_MinAR.TabIndex"), Integer)
        Me.lb_MinAR.Text = resources.GetString("lb_MinAR.Text")
        Me.lb_MinAR.TextAlign = CType(resources.GetObject("lb_MinAR.TextAlign"), System.Drawing.ContentAlignment)
        Me.lb_MinAR.Visible = CType(resources.GetObject("lb_MinAR.Visible"), Boolean)
        '
        'lb_AnguloHorario_
        '
        Me.lb_AnguloHorario_.AccessibleDescription = resources.GetString("lb_AnguloHorario_.AccessibleDescription")
        Me.lb_AnguloHorario_.AccessibleName = resources.GetString("lb_AnguloHorario_.AccessibleName")
        Me.lb_AnguloHorario_.Anchor = CType(resources.GetObject("lb_AnguloHorario_.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lb_AnguloHorario_.AutoSize = CType(resources.GetObject("lb_AnguloHorario_.AutoSize"), Boolean)
        Me.lb_AnguloHorario_.BackColor = System.Drawing.Color.Transparent
        Me.lb_AnguloHorario_.Dock = CType(resources.GetObject("lb_AnguloHorario_.Dock"), System.Windows.Forms.DockStyle)
        Me.lb_AnguloHorario_.Enabled = CType(resources.GetObject("lb_AnguloHorario_.Enabled"), Boolean)
        Me.lb_AnguloHorario_.Font = CType(resources.GetObject("lb_AnguloHorario_.Font"), System.Drawing.Font)
        Me.lb_AnguloHorario_.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.lb_AnguloHorario_.Image = CType(resources.GetObject("lb_AnguloHorario_.Image"), System.Drawing.Image)
        Me.lb_AnguloHorario_.ImageAlign = CType(resources.GetObject("lb_AnguloHorario_.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lb_AnguloHorario_.ImageIndex = CType(resources.GetObject("lb_AnguloHorario_.ImageIndex"), Integer)
        Me.lb_AnguloHorario_.ImeMode = CType(resources.GetObject("lb_AnguloHorario_.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lb_AnguloHorario_.Location = CType(resources.GetObject("lb_AnguloHorario_.Location"), System.Drawing.Point)
        Me.lb_AnguloHorario_.Name = "lb_AnguloHorario_"
        Me.lb_AnguloHorario_.RightToLeft = CType(resources.GetObject("lb_AnguloHorario_.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lb_AnguloHorario_.Size = CType(resources.GetObject("lb_AnguloHorario_.Size"), System.Drawing.Size)
        Me.lb_AnguloHorario_.TabIndex = CType(resources.GetObject("lb_AnguloHorario_.TabIndex"), Integer)
        Me.lb_AnguloHorario_.Text = resources.GetString("lb_AnguloHorario_.Text")
        Me.lb_AnguloHorario_.TextAlign = CType(resources.GetObject("lb_AnguloHorario_.TextAlign"), System.Drawing.ContentAlignment)
        Me.lb_AnguloHorario_.Visible = CType(resources.GetObject("lb_AnguloHorario_.Visible"), Boolean)
        '
        'lb_AnguloHorarioTrans
        '
        Me.lb_AnguloHorarioTrans.AccessibleDescription = resources.GetString("lb_AnguloHorarioTrans.AccessibleDescription")
        Me.lb_AnguloHorarioTrans.AccessibleName = resources.GetString("lb_AnguloHorarioTrans.AccessibleName")
        Me.lb_AnguloHorarioTrans.Anchor = CType(resources.GetObject("lb_AnguloHorarioTrans.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lb_AnguloHorarioTrans.AutoSize = CType(resources.GetObject("lb_AnguloHorarioTrans.AutoSize"), Boolean)
        Me.lb_AnguloHorarioTrans.BackColor = System.Drawing.Color.Transparent
        Me.lb_AnguloHorarioTrans.Dock = CType(resources.GetObject("lb_AnguloHorarioTrans.Dock"), System.Windows.Forms.DockStyle)
        Me.lb_AnguloHorarioTrans.Enabled = CType(resources.GetObject("lb_AnguloHorarioTrans.Enabled"), Boolean)
        Me.lb_AnguloHorarioTrans.Font = CType(resources.GetObject("lb_AnguloHorarioTrans.Font"), System.Drawing.Font)
        Me.lb_AnguloHorarioTrans.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.lb_AnguloHorarioTrans.Image = CType(resources.GetObject("lb_AnguloHorarioTrans.Image"), System.Drawing.Image)
        Me.lb_AnguloHorarioTrans.ImageAlign = CType(resources.GetObject("lb_AnguloHorarioTrans.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lb_AnguloHorarioTrans.ImageIndex = CType(resources.GetObject("lb_AnguloHorarioTrans.ImageIndex"), Integer)
        Me.lb_AnguloHorarioTrans.ImeMode = CType(resources.GetObject("lb_AnguloHorarioTrans.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lb_AnguloHorarioTrans.Location = CType(resources.GetObject("lb_AnguloHorarioTrans.Location"), System.Drawing.Point)
        Me.lb_AnguloHorarioTrans.Name = "lb_AnguloHorarioTrans"
        Me.lb_AnguloHorarioTrans.RightToLeft = CType(resources.GetObject("lb_AnguloHorarioTrans.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lb_AnguloHorarioTrans.Size = CType(resources.GetObject("lb_AnguloHorarioTrans.Size"), System.Drawing.Size)
        Me.lb_AnguloHorarioTrans.TabIndex = CType(resources.GetObject("lb_AnguloHorarioTrans.TabIndex"), Integer)
        Me.lb_AnguloHorarioTrans.Text = resources.GetString("lb_AnguloHorarioTrans.Text")
        Me.lb_AnguloHorarioTrans.TextAlign = CType(resources.GetObject("lb_AnguloHorarioTrans.TextAlign"), System.Drawing.ContentAlignment)
        Me.lb_AnguloHorarioTrans.Visible = CType(resources.GetObject("lb_AnguloHorarioTrans.Visible"), Boolean)
        '
        'lb_transito_
        '
        Me.lb_transito_.AccessibleDescription = resources.GetString("lb_transito_.AccessibleDescription")
        Me.lb_transito_.AccessibleName = resources.GetString("lb_transito_.AccessibleName")
        Me.lb_transito_.Anchor = CType(resources.GetObject("lb_transito_.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lb_transito_.AutoSize = CType(resources.GetObject("lb_transito_.AutoSize"), Boolean)
        Me.lb_transito_.BackColor = System.Drawing.Color.Transparent
        Me.lb_transito_.Dock = CType(resources.GetObject("lb_transito_.Dock"), System.Windows.Forms.DockStyle)
        Me.lb_transito_.Enabled = CType(resources.GetObject("lb_transito_.Enabled"), Boolean)
        Me.lb_transito_.Font = CType(resources.GetObject("lb_transito_.Font"), System.Drawing.Font)
        Me.lb_transito_.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.lb_transito_.Image = CType(resources.GetObject("lb_transito_.Image"), System.Drawing.Image)
        Me.lb_transito_.ImageAlign = CType(resources.GetObject("lb_transito_.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lb_transito_.ImageIndex = CType(resources.GetObject("lb_transito_.ImageIndex"), Integer)
        Me.lb_transito_.ImeMode = CType(resources.GetObject("lb_transito_.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lb_transito_.Location = CType(resources.GetObject("lb_transito_.Location"), System.Drawing.Point)
        Me.lb_transito_.Name = "lb_transito_"
        Me.lb_transito_.RightToLeft = CType(resources.GetObject("lb_transito_.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lb_transito_.Size = CType(resources.GetObject("lb_transito_.Size"), System.Drawing.Size)
        Me.lb_transito_.TabIndex = CType(resources.GetObject("lb_transito_.TabIndex"), Integer)
        Me.lb_transito_.Text = resources.GetString("lb_transito_.Text")
        Me.lb_transito_.TextAlign = CType(resources.GetObject("lb_transito_.TextAlign"), System.Drawing.ContentAlignment)
        Me.lb_transito_.Visible = CType(resources.GetObject("lb_transito_.Visible"), Boolean)
        '
        'lb_HoraTrans
        '
        Me.lb_HoraTrans.AccessibleDescription = resources.GetString("lb_HoraTrans.AccessibleDescription")
        Me.lb_HoraTrans.AccessibleName = resources.GetString("lb_HoraTrans.AccessibleName")
        Me.lb_HoraTrans.Anchor = CType(resources.GetObject("lb_HoraTrans.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lb_HoraTrans.AutoSize = CType(resources.GetObject("lb_HoraTrans.AutoSize"), Boolean)
        Me.lb_HoraTrans.BackColor = System.Drawing.Color.Transparent
        Me.lb_HoraTrans.Dock = CType(resources.GetObject("lb_HoraTrans.Dock"), System.Windows.Forms.DockStyle)
        Me.lb_HoraTrans.Enabled = CType(resources.GetObject("lb_HoraTrans.Enabled"), Boolean)
        Me.lb_HoraTrans.Font = CType(resources.GetObject("lb_HoraTrans.Font"), System.Drawing.Font)
        Me.lb_HoraTrans.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.lb_HoraTrans.Image = CType(resources.GetObject("lb_HoraTrans.Image"), System.Drawing.Image)
        Me.lb_HoraTrans.ImageAlign = CType(resources.GetObject("lb_HoraTrans.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lb_HoraTrans.ImageIndex = CType(resources.GetObject("lb_HoraTrans.ImageIndex"), Integer)
        Me.lb_HoraTrans.ImeMode = CType(resources.GetObject("lb_HoraTrans.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lb_HoraTrans.Location = CType(resources.GetObject("lb_HoraTrans.Location"), System.Drawing.Point)
        Me.lb_HoraTrans.Name = "lb_HoraTrans"
        Me.lb_HoraTrans.RightToLeft = CType(resources.GetObject("lb_HoraTrans.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lb_HoraTrans.Size = CType(resources.GetObject("lb_HoraTrans.Size"), System.Drawing.Size)
        Me.lb_HoraTrans.TabIndex = CType(resources.GetObject("lb_HoraTrans.TabIndex"), Integer)
        Me.lb_HoraTrans.Text = resources.GetString("lb_HoraTrans.Text")
        Me.lb_HoraTrans.TextAlign = CType(resources.GetObject("lb_HoraTrans.TextAlign"), System.Drawing.ContentAlignment)
        Me.lb_HoraTrans.Visible = CType(resources.GetObject("lb_HoraTrans.Visible"), Boolean)
        '
        'bt_ValidarDatos
        '
        Me.bt_ValidarDatos.AccessibleDescription = resources.GetString("bt_ValidarDatos.AccessibleDescription")
        Me.bt_ValidarDatos.AccessibleName = resources.GetString("bt_ValidarDatos.AccessibleName")
        Me.bt_ValidarDatos.Anchor = CType(resources.GetObject("bt_ValidarDatos.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.bt_ValidarDatos.BackColor = System.Drawing.Color.Transparent
        Me.bt_ValidarDatos.BackgroundImage = CType(resources.GetObject("bt_ValidarDatos.BackgroundImage"), System.Drawing.Image)
        Me.bt_ValidarDatos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bt_ValidarDatos.Dock = CType(resources.GetObject("bt_ValidarDatos.Dock"), System.Windows.Forms.DockStyle)
        Me.bt_ValidarDatos.Enabled = CType(resources.GetObject("bt_ValidarDatos.Enabled"), Boolean)
        Me.bt_ValidarDatos.FlatStyle = CType(resources.GetObject("bt_ValidarDatos.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.bt_ValidarDatos.Font = CType(resources.GetObject("bt_ValidarDatos.Font"), System.Drawing.Font)
        Me.bt_ValidarDatos.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.bt_ValidarDatos.Image = CType(resources.GetObject("bt_ValidarDatos.Image"), System.Drawing.Image)
        Me.bt_ValidarDatos.ImageAlign = CType(resources.GetObject("bt_ValidarDatos.ImageAlign"), System.Drawing.ContentAlignment)
        Me.bt_ValidarDatos.ImageIndex = CType(resources.GetObject("bt_ValidarDatos.ImageIndex"), Integer)
        Me.bt_ValidarDatos.ImeMode = CType(resources.GetObject("bt_ValidarDatos.ImeMode"), System.Windows.Forms.ImeMode)
        Me.bt_ValidarDatos.Location = CType(resources.GetObject("bt_ValidarDatos.Location"), System.Drawing.Point)
        Me.bt_ValidarDatos.Name = "bt_ValidarDatos"
        Me.bt_ValidarDatos.RightToLeft = CType(resources.GetObject("bt_ValidarDatos.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.bt_ValidarDatos.Size = CType(resources.GetObject("bt_ValidarDatos.Size"), System.Drawing.Size)
        Me.bt_ValidarDatos.TabIndex = CType(resources.GetObject("bt_ValidarDatos.TabIndex"), Integer)
        Me.bt_ValidarDatos.Text = resources.GetString("bt_ValidarDatos.Text")
        Me.bt_ValidarDatos.TextAlign = CType(resources.GetObject("bt_ValidarDatos.TextAlign"), System.Drawing.ContentAlignment)
        Me.bt_ValidarDatos.Visible = CType(resources.GetObject("bt_ValidarDatos.Visible"), Boolean)
        '
        'cb_orientacion_
        '
        Me.cb_orientacion_.AccessibleDescription = resources.GetString("cb_orientacion_.AccessibleDescription")
        Me.cb_orientacion_.AccessibleName = resources.GetString("cb_orientacion_.AccessibleName")
        Me.cb_orientacion_.AccessibleRole = System.Windows.Forms.AccessibleRole.MenuBar
        Me.cb_orientacion_.Anchor = CType(resources.GetObject("cb_orientacion_.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cb_orientacion_.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.cb_orientacion_.BackgroundImage = CType(resources.GetObject("cb_orientacion_.BackgroundImage"), System.Drawing.Image)
        Me.cb_orientacion_.Dock = CType(resources.GetObject("cb_orientacion_.Dock"), System.Windows.Forms.DockStyle)
        Me.cb_orientacion_.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cb_orientacion_.Enabled = CType(resources.GetObject("cb_orientacion_.Enabled"), Boolean)
        Me.cb_orientacion_.Font = CType(resources.GetObject("cb_orientacion_.Font"), System.Drawing.Font)
        Me.cb_orientacion_.ImeMode = CType(resources.GetObject("cb_orientacion_.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cb_orientacion_.IntegralHeight = CType(resources.GetObject("cb_orientacion_.IntegralHeight"), Boolean)
        Me.cb_orientacion_.ItemHeight = CType(resources.GetObject("cb_orientacion_.ItemHeight"), Integer)
        Me.cb_orientacion_.Items.AddRange(New Object() {resources.GetString("cb_orientacion_.Items"), resources.GetString("cb_orientacion_.Items1")})
        Me.cb_orientacion_.Location = CType(resources.GetObject("cb_orientacion_.Location"), System.Drawing.Point)
        Me.cb_orientacion_.MaxDropDownItems = CType(resources.GetObject("cb_orientacion_.MaxDropDownItems"), Integer)
        Me.cb_orientacion_.MaxLength = CType(resources.GetObject("cb_orientacion_.MaxLength"), Integer)
        Me.cb_orientacion_.Name = "cb_orientacion_"
        Me.cb_orientacion_.RightToLeft = CType(resources.GetObject("cb_orientacion_.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cb_orientacion_.Size = CType(resources.GetObject("cb_orientacion_.Size"), System.Drawing.Size)
        Me.cb_orientacion_.TabIndex = CType(resources.GetObject("cb_orientacion_.TabIndex"), Integer)
        Me.cb_orientacion_.Text = resources.GetString("cb_orientacion_.Text")
        Me.cb_orientacion_.Visible = CType(resources.GetObject("cb_orientacion_.Visible"), Boolean)
        '
        'lb_LongObs
        '
        Me.lb_LongObs.AccessibleDescription = resources.GetString("lb_LongObs.AccessibleDescription")
        Me.lb_LongObs.AccessibleName = resources.GetString("lb_LongObs.AccessibleName")
        Me.lb_LongObs.Anchor = CType(resources.GetObject("lb_LongObs.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lb_LongObs.AutoSize = CType(resources.GetObject("lb_LongObs.AutoSize"), Boolean)
        Me.lb_LongObs.BackColor = System.Drawing.Color.Transparent
        Me.lb_LongObs.Dock = CType(resources.GetObject("lb_LongObs.Dock"), System.Windows.Forms.DockStyle)
        Me.lb_LongObs.Enabled = CType(resources.GetObject("lb_LongObs.Enabled"), Boolean)
        Me.lb_LongObs.Font = CType(resources.GetObject("lb_LongObs.Font"), System.Drawing.Font)
        Me.lb_LongObs.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.lb_LongObs.Image = CType(resources.GetObject("lb_LongObs.Image"), System.Drawing.Image)
        Me.lb_LongObs.ImageAlign = CType(resources.GetObject("lb_LongObs.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lb_LongObs.ImageIndex = CType(resources.GetObject("lb_LongObs.ImageIndex"), Integer)
        Me.lb_LongObs.ImeMode = CType(resources.GetObject("lb_LongObs.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lb_LongObs.Location = CType(resources.GetObject("lb_LongObs.Location"), System.Drawing.Point)
        Me.lb_LongObs.Name = "lb_LongObs"
        Me.lb_LongObs.RightToLeft = CType(resources.GetObject("lb_LongObs.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lb_LongObs.Size = CType(resources.GetObject("lb_LongObs.Size"), System.Drawing.Size)
        Me.lb_LongObs.TabIndex = CType(resources.GetObject("lb_LongObs.TabIndex"), Integer)
        Me.lb_LongObs.Text = resources.GetString("lb_LongObs.Text")
        Me.lb_LongObs.TextAlign = CType(resources.GetObject("lb_LongObs.TextAlign"), System.Drawing.ContentAlignment)
        Me.lb_LongObs.Visible = CType(resources.GetObject("lb_LongObs.Visible"), Boolean)
        '
        'lb_FechaObs
        '
        Me.lb_FechaObs.AccessibleDescription = resources.GetString("lb_FechaObs.AccessibleDescription")
        Me.lb_FechaObs.AccessibleName = resources.GetString("lb_FechaObs.AccessibleName")
        Me.lb_FechaObs.Anchor = CType(resources.GetObject("lb_FechaObs.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lb_FechaObs.AutoSize = CType(resources.GetObject("lb_FechaObs.AutoSize"), Boolean)
        Me.lb_FechaObs.BackColor = System.Drawing.Color.Transparent
        Me.lb_FechaObs.Dock = CType(resources.GetObject("lb_FechaObs.Dock"), System.Windows.Forms.DockStyle)
        Me.lb_FechaObs.Enabled = CType(resources.GetObject("lb_FechaObs.Enabled"), Boolean)
        Me.lb_FechaObs.Font = CType(resources.GetObject("lb_FechaObs.Font"), System.Drawing.Font)
        Me.lb_FechaObs.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.lb_FechaObs.Image = CType(resources.GetObject("lb_FechaObs.Image"), System.Drawing.Image)
        Me.lb_FechaObs.ImageAlign = CType(resources.GetObject("lb_FechaObs.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lb_FechaObs.ImageIndex = CType(resources.GetObject("lb_FechaObs.ImageIndex"), Integer)
        Me.lb_FechaObs.ImeMode = CType(resources.GetObject("lb_FechaObs.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lb_FechaObs.Location = CType(resources.GetObject("lb_FechaObs.Location"), System.Drawing.Point)
        Me.lb_FechaObs.Name = "lb_FechaObs"
        Me.lb_FechaObs.RightToLeft = CType(resources.GetObject("lb_FechaObs.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lb_FechaObs.Size = CType(resources.GetObject("lb_FechaObs.Size"), System.Drawing.Size)
        Me.lb_FechaObs.TabIndex = CType(resources.GetObject("lb_FechaObs.TabIndex"), Integer)
        Me.lb_FechaObs.Text = resources.GetString("lb_FechaObs.Text")
        Me.lb_FechaObs.TextAlign = CType(resources.GetObject("lb_FechaObs.TextAlign"), System.Drawing.ContentAlignment)
        Me.lb_FechaObs.Visible = CType(resources.GetObject("lb_FechaObs.Visible"), Boolean)
        '
        'tb_diaObserv_
        '
        Me.tb_diaObserv_.AccessibleDescription = resources.GetString("tb_diaObserv_.AccessibleDescription")
        Me.tb_diaObserv_.AccessibleName = resources.GetString("tb_diaObserv_.AccessibleName")
        Me.tb_diaObserv_.Anchor = CType(resources.GetObject("tb_diaObserv_.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.tb_diaObserv_.AutoSize = CType(resources.GetObject("tb_diaObserv_.AutoSize"), Boolean)
        Me.tb_diaObserv_.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.tb_diaObserv_.BackgroundImage = CType(resources.GetObject("tb_diaObserv_.BackgroundImage"), System.Drawing.Image)
        Me.tb_diaObserv_.Dock = CType(resources.GetObject("tb_diaObserv_.Dock"), System.Windows.Forms.DockStyle)
        Me.tb_diaObserv_.Enabled = CType(resources.GetObject("tb_diaObserv_.Enabled"), Boolean)
        Me.tb_diaObserv_.Font = CType(resources.GetObject("tb_diaObserv_.Font"), System.Drawing.Font)
        Me.tb_diaObserv_.ImeMode = CType(resources.GetObject("tb_diaObserv_.ImeMode"), System.Windows.Forms.ImeMode)
        Me.tb_diaObserv_.Location = CType(resources.GetObject("tb_diaObserv_.Location"), System.Drawing.Point)
        Me.tb_diaObserv_.MaxLength = CType(resources.GetObject("tb_diaObserv_.MaxLength"), Integer)
        Me.tb_diaObserv_.Multiline = CType(resources.GetObject("tb_diaObserv_.Multiline"), Boolean)
        Me.tb_diaObserv_.Name = "tb_diaObserv_"
        Me.tb_diaObserv_.PasswordChar = CType(resources.GetObject("tb_diaObserv_.PasswordChar"), Char)
        Me.tb_diaObserv_.RightToLeft = CType(resources.GetObject("tb_diaObserv_.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.tb_diaObserv_.ScrollBars = CType(resources.GetObject("tb_diaObserv_.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.tb_diaObserv_.Size = CType(resources.GetObject("tb_diaObserv_.Size"), System.Drawing.Size)
        Me.tb_diaObserv_.TabIndex = CType(resources.GetObject("tb_diaObserv_.TabIndex"), Integer)
        Me.tb_diaObserv_.Text = resources.GetString("tb_diaObserv_.Text")
        Me.tb_diaObserv_.TextAlign = CType(resources.GetObject("tb_diaObserv_.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.tb_diaObserv_.Visible = CType(resources.GetObject("tb_diaObserv_.Visible"), Boolean)
        Me.tb_diaObserv_.WordWrap = CType(resources.GetObject("tb_diaObserv_.WordWrap"), Boolean)
        '
        'lb_HoraObs
        '
        Me.lb_HoraObs.AccessibleDescription = resources.GetString("lb_HoraObs.AccessibleDescription")
        Me.lb_HoraObs.AccessibleName = resources.GetString("lb_HoraObs.AccessibleName")
        Me.lb_HoraObs.Anchor = CType(resources.GetObject("lb_HoraObs.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lb_HoraObs.AutoSize = CType(resources.GetObject("lb_HoraObs.AutoSize"), Boolean)
        Me.lb_HoraObs.BackColor = System.Drawing.Color.Transparent
        Me.lb_HoraObs.Dock = CType(resources.GetObject("lb_HoraObs.Dock"), System.Windows.Forms.DockStyle)
        Me.lb_HoraObs.Enabled = CType(resources.GetObject("lb_HoraObs.Enabled"), Boolean)
        Me.lb_HoraObs.Font = CType(resources.GetObject("lb_HoraObs.Font"), System.Drawing.Font)
        Me.lb_HoraObs.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.lb_HoraObs.Image = CType(resources.GetObject("lb_HoraObs.Image"), System.Drawing.Image)
        Me.lb_HoraObs.ImageAlign = CType(resources.GetObject("lb_HoraObs.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lb_HoraObs.ImageIndex = CType(resources.GetObject("lb_HoraObs.ImageIndex"), Integer)
        Me.lb_HoraObs.ImeMode = CType(resources.GetObject("lb_HoraObs.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lb_HoraObs.Location = CType(resources.GetObject("lb_HoraObs.Location"), System.Drawing.Point)
        Me.lb_HoraObs.Name = "lb_HoraObs"
        Me.lb_HoraObs.RightToLeft = CType(resources.GetObject("lb_HoraObs.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lb_HoraObs.Size = CType(resources.GetObject("lb_HoraObs.Size"), System.Drawing.Size)
        Me.lb_HoraObs.TabIndex = CType(resources.GetObject("lb_HoraObs.TabIndex"), Integer)
        Me.lb_HoraObs.Text = resources.GetString("lb_HoraObs.Text")
        Me.lb_HoraObs.TextAlign = CType(resources.GetObject("lb_HoraObs.TextAlign"), System.Drawing.ContentAlignment)
        Me.lb_HoraObs.Visible = CType(resources.GetObject("lb_HoraObs.Visible"), Boolean)
        '
        'lb_AscRect
        '
        Me.lb_AscRect.AccessibleDescription = resources.GetString("lb_AscRect.AccessibleDescription")
        Me.lb_AscRect.AccessibleName = resources.GetString("lb_AscRect.AccessibleName")
        Me.lb_AscRect.Anchor = CType(resources.GetObject("lb_AscRect.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lb_AscRect.AutoSize = CType(resources.GetObject("lb_AscRect.AutoSize"), Boolean)
        Me.lb_AscRect.BackColor = System.Drawing.Color.Transparent
        Me.lb_AscRect.Dock = CType(resources.GetObject("lb_AscRect.Dock"), System.Windows.Forms.DockStyle)
        Me.lb_AscRect.Enabled = CType(resources.GetObject("lb_AscRect.Enabled"), Boolean)
        Me.lb_AscRect.Font = CType(resources.GetObject("lb_AscRect.Font"), System.Drawing.Font)
        Me.lb_AscRect.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.lb_AscRect.Image = CType(resources.GetObject("lb_AscRect.Image"), System.Drawing.Image)
        Me.lb_AscRect.ImageAlign = CType(resources.GetObject("lb_AscRect.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lb_AscRect.ImageIndex = CType(resources.GetObject("lb_AscRect.ImageIndex"), Integer)
        Me.lb_AscRect.ImeMode = CType(resources.GetObject("lb_AscRect.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lb_AscRect.Location = CType(resources.GetObject("lb_AscRect.Location"), System.Drawing.Point)
        Me.lb_AscRect.Name = "lb_AscRect"
        Me.lb_AscRect.RightToLeft = CType(resources.GetObject("lb_AscRect.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lb_AscRect.Size = CType(resources.GetObject("lb_AscRect.Size"), System.Drawing.Size)
        Me.lb_AscRect.TabIndex = CType(resources.GetObject("lb_AscRect.TabIndex"), Integer)
        Me.lb_AscRect.Text = resources.GetString("lb_AscRect.Text")
        Me.lb_AscRect.TextAlign = CType(resources.GetObject("lb_AscRect.TextAlign"), System.Drawing.ContentAlignment)
        Me.lb_AscRect.Visible = CType(resources.GetObject("lb_AscRect.Visible"), Boolean)
        '
        'tb_gradosLong_
        '
        Me.tb_gradosLong_.AccessibleDescription = resources.GetString("tb_gradosLong_.AccessibleDescription")
        Me.tb_gradosLong_.AccessibleName = resources.GetString("tb_gradosLong_.AccessibleName")
        Me.tb_gradosLong_.Anchor = CType(resources.GetObject("tb_gradosLong_.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.tb_gradosLong_.AutoSize = CType(resources.GetObject("tb_gradosLong_.AutoSize"), Boolean)
        Me.tb_gradosLong_.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.tb_gradosLong_.BackgroundImage = CType(resources.GetObject("tb_gradosLong_.BackgroundImage"), System.Drawing.Image)
        Me.tb_gradosLong_.Dock = CType(resources.GetObject("tb_gradosLong_.Dock"), System.Windows.Forms.DockStyle)
        Me.tb_gradosLong_.Enabled = CType(resources.GetObject("tb_gradosLong_.Enabled"), Boolean)
        Me.tb_gradosLong_.Font = CType(resources.GetObject("tb_gradosLong_.Font"), System.Drawing.Font)
        Me.tb_gradosLong_.ImeMode = CType(resources.GetObject("tb_gradosLong_.ImeMode"), System.Windows.Forms.ImeMode)
        Me.tb_gradosLong_.Location = CType(resources.GetObject("tb_gradosLong_.Location"), System.Drawing.Point)
        Me.tb_gradosLong_.MaxLength = CType(resources.GetObject("tb_gradosLong_.MaxLength"), Integer)
        Me.tb_gradosLong_.Multiline = CType(resources.GetObject("tb_gradosLong_.Multiline"), Boolean)
        Me.tb_gradosLong_.Name = "tb_gradosLong_"
        Me.tb_gradosLong_.PasswordChar = CType(resources.GetObject("tb_gradosLong_.PasswordChar"), Char)
        Me.tb_gradosLong_.RightToLeft = CType(resources.GetObject("tb_gradosLong_.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.tb_gradosLong_.ScrollBars = CType(resources.GetObject("tb_gradosLong_.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.tb_gradosLong_.Size = CType(resources.GetObject("tb_gradosLong_.Size"), System.Drawing.Size)
        Me.tb_gradosLong_.TabIndex = CType(resources.GetObject("tb_gradosLong_.TabIndex"), Integer)
        Me.tb_gradosLong_.Text = resources.GetString("tb_gradosLong_.Text")
        Me.tb_gradosLong_.TextAlign = CType(resources.GetObject("tb_gradosLong_.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.tb_gradosLong_.Visible = CType(resources.GetObject("tb_gradosLong_.Visible"), Boolean)
        Me.tb_gradosLong_.WordWrap = CType(resources.GetObject("tb_gradosLong_.WordWrap"), Boolean)
        '
        'imgLogo
        '
        Me.imgLogo.AccessibleDescription = resources.GetString("imgLogo.AccessibleDescription")
        Me.imgLogo.AccessibleName = resources.GetString("imgLogo.AccessibleName")
        Me.imgLogo.Anchor = CType(resources.GetObject("imgLogo.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.imgLogo.BackColor = System.Drawing.Color.Transparent
        Me.imgLogo.BackgroundImage = CType(resources.GetObject("imgLogo.BackgroundImage"), System.Drawing.Image)
        Me.imgLogo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.imgLogo.Dock = CType(resources.GetObject("imgLogo.Dock"), System.Windows.Forms.DockStyle)
        Me.imgLogo.Enabled = CType(resources.GetObject("imgLogo.Enabled"), Boolean)
        Me.imgLogo.Font = CType(resources.GetObject("imgLogo.Font"), System.Drawing.Font)
        Me.imgLogo.Image = CType(resources.GetObject("imgLogo.Image"), System.Drawing.Image)
        Me.imgLogo.ImeMode = CType(resources.GetObject("imgLogo.ImeMode"), System.Windows.Forms.ImeMode)
        Me.imgLogo.Location = CType(resources.GetObject("imgLogo.Location"), System.Drawing.Point)
        Me.imgLogo.Name = "imgLogo"
        Me.imgLogo.RightToLeft = CType(resources.GetObject("imgLogo.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.imgLogo.Size = CType(resources.GetObject("imgLogo.Size"), System.Drawing.Size)
        Me.imgLogo.SizeMode = CType(resources.GetObject("imgLogo.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.imgLogo.TabIndex = CType(resources.GetObject("imgLogo.TabIndex"), Integer)
        Me.imgLogo.TabStop = False
        Me.imgLogo.Text = resources.GetString("imgLogo.Text")
        Me.imgLogo.Visible = CType(resources.GetObject("imgLogo.Visible"), Boolean)
        '
        'CalculoAnguloHorario
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.AutoScale = False
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackColor = System.Drawing.Color.Navy
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.imgLogo)
        Me.Controls.Add(Me.tb_gradosLong_)
        Me.Controls.Add(Me.tb_annoObserv_)
        Me.Controls.Add(Me.tb_mesObserv_)
        Me.Controls.Add(Me.tb_minutosAR_)
        Me.Controls.Add(Me.tb_horasAR_)
        Me.Controls.Add(Me.tb_horasTU_)
        Me.Controls.Add(Me.tb_minutosLong_)
        Me.Controls.Add(Me.tb_diaObserv_)
        Me.Controls.Add(Me.tb_minutosTU_)
        Me.Controls.Add(Me.lb_MinutosLong)
        Me.Controls.Add(Me.lb_GradosLong)
        Me.Controls.Add(Me.lb_LongObs)
        Me.Controls.Add(Me.lb_AnnoObs)
        Me.Controls.Add(Me.lb_MesObs)
        Me.Controls.Add(Me.cb_orientacion_)
        Me.Controls.Add(Me.bt_ValidarDatos)
        Me.Controls.Add(Me.lb_HoraTrans)
        Me.Controls.Add(Me.lb_transito_)
        Me.Controls.Add(Me.lb_AnguloHorarioTrans)
        Me.Controls.Add(Me.lb_AnguloHorario_)
        Me.Controls.Add(Me.lb_MinAR)
        Me.Controls.Add(Me.lb_HoraAR)
        Me.Controls.Add(Me.lb_HoraTUObs)
        Me.Controls.Add(Me.lb_DiaObs)
        Me.Controls.Add(Me.lb_OrientLong)
        Me.Controls.Add(Me.lb_FechaObs)
        Me.Controls.Add(Me.lb_HoraObs)
        Me.Controls.Add(Me.lb_AscRect)
        Me.Controls.Add(Me.lb_MinTUObs)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximizeBox = False
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "CalculoAnguloHorario"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.ResumeLayout(False)

    End Sub
End Class
