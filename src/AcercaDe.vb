''' <summary>
''' Fixed dialog showing the program's title and assembly version, closed with OK by Aceptar or
''' Enter.
''' </summary>
Public Class AcercaDe
    Inherits System.Windows.Forms.Form

    Friend WithEvents lb_Programa As System.Windows.Forms.Label
    Friend WithEvents lb_Version As System.Windows.Forms.Label
    Friend WithEvents bt_Aceptar As System.Windows.Forms.Button

    Public Sub New()
        MyBase.New()

        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.lb_Programa = New System.Windows.Forms.Label
        Me.lb_Version = New System.Windows.Forms.Label
        Me.bt_Aceptar = New System.Windows.Forms.Button
        '
        'lb_Programa
        '
        Me.lb_Programa.Location = New System.Drawing.Point(16, 16)
        Me.lb_Programa.Name = "lb_Programa"
        Me.lb_Programa.Size = New System.Drawing.Size(240, 16)
        Me.lb_Programa.Text = "Cálculo del ángulo horario"
        '
        'lb_Version
        '
        Me.lb_Version.Location = New System.Drawing.Point(16, 40)
        Me.lb_Version.Name = "lb_Version"
        Me.lb_Version.Size = New System.Drawing.Size(240, 16)
        Me.lb_Version.Text = "Versión " & My.Application.Info.Version.ToString()
        '
        'bt_Aceptar
        '
        Me.bt_Aceptar.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.bt_Aceptar.Location = New System.Drawing.Point(96, 72)
        Me.bt_Aceptar.Name = "bt_Aceptar"
        Me.bt_Aceptar.Size = New System.Drawing.Size(80, 24)
        Me.bt_Aceptar.Text = "Aceptar"
        '
        'AcercaDe
        '
        Me.AcceptButton = Me.bt_Aceptar
        Me.ClientSize = New System.Drawing.Size(272, 112)
        Me.Controls.Add(Me.lb_Programa)
        Me.Controls.Add(Me.lb_Version)
        Me.Controls.Add(Me.bt_Aceptar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AcercaDe"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Acerca de"
    End Sub
End Class
