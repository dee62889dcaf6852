''' <summary>
''' Drives the hour-angle window through its controls as a user would and checks what it shows.
''' Abrir opens a window, Rellenar writes the nine text fields in a fixed order, and a click on
''' bt_ValidarDatos fills the hour-angle and transit labels. ConVentanaModal closes any dialog the
''' window opens modally, so that the blocking call can return. Disparar raises protected events
''' that have no public trigger. Values saved when a window closes carry over to the next window
''' opened.
''' </summary>
Public Class CalculoAnguloHorarioTests

    ' The window as Main creates it, shown so that Load runs.
    Private Function Abrir() As CalAngHo.CalculoAnguloHorario
        Dim f As New CalAngHo.CalculoAnguloHorario
        f.Show()
        ' Show raises Load, and DoEvents then handles the queued messages so the window is fully
        ' shown before its controls are read.
        Application.DoEvents()
        Return f
    End Function

    Private Sub Rellenar(ByVal f As Form, ByVal valores As String())
        Dim campos As String() = {"tb_gradosLong_", "tb_minutosLong_", "tb_diaObserv_", "tb_mesObserv_", "tb_annoObserv_", _
                                  "tb_horasTU_", "tb_minutosTU_", "tb_horasAR_", "tb_minutosAR_"}
        ' valores needs at least nine entries in the order of campos: longitude degrees and
        ' minutes, then day, month and year, then universal-time hour and minutes, then
        ' right-ascension hour and minutes.
        For i As Integer = 0 To campos.Length - 1
            f.Controls(campos(i)).Text = valores(i)
        Next
    End Sub

    ' Runs accion while a timer hands the modal window that it opens to alCerrar, which must close it.
    Private Sub ConVentanaModal(ByVal accion As Action, ByVal alCerrar As Action(Of Form))
        ' This Windows Forms timer ticks on the UI thread, and the modal loop of ShowDialog keeps
        ' pumping messages, so ticks still arrive while accion is blocked.
        Dim reloj As New Timer With {.Interval = 100}
        AddHandler reloj.Tick, Sub()
                                   ' Only windows opened by ShowDialog have Modal set, so the main
                                   ' window is skipped. A dialog that alCerrar leaves open is
                                   ' handed over again on the next tick.
                                   Dim ventana = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(v) v.Modal)
                                   If ventana IsNot Nothing Then alCerrar(ventana)
                               End Sub
        reloj.Start()
        Try
            accion()
        Finally
            ' The timer is stopped here even if accion throws, which keeps its ticks out of later
            ' tests.
            reloj.Dispose()
        End Try
    End Sub

    ' Raises an event of a control through its protected On method, as a click or a key press does.
    Private Sub Disparar(ByVal control As Control, ByVal metodo As String, ByVal e As EventArgs)
        ' Invoking Control's protected method still reaches any override and its event handlers.
        ' Afterwards the caller can read fields of e, such as Handled.
        GetType(Control).GetMethod(metodo, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, New Object() {e})
    End Sub

    ''' <summary>
    ''' The expected values satisfy transit = observation time + (24h − hour angle), wrapped to one
    ''' day. In the first row, 24h − 21h 3m = 2h 57m, and 20h 0m + 2h 57m = 22h 57m; in the second,
    ''' 22h 15m + 2h 9m gives 0h 24m. A zero hour angle shows the transit text instead of a time.
    ''' Orientation 0 is east and 1 is west.
    ''' </summary>
    <Theory>
    <InlineData("16", "30", 1, "15", "1", "2024", "20", "0", "5", "30", "21h 3m", "22h 57m")>
    <InlineData("3", "41", 0, "20", "6", "2025", "22", "15", "18", "36", "21h 51m", "0h 24m")>
    <InlineData("3", "41", 0, "20", "6", "2025", "22", "15", "18", "27.4", "22h 0m", "0h 15m")>
    <InlineData("16", "30", 1, "15", "1", "2024", "20", "0", "2", "33.2", "0h 0m", "Objeto celeste en tránsito")>
    <InlineData("16", "30", 1, "15", "3", "1500", "20", "0", "5", "30", "1h 35m", "18h 25m")>
    <InlineData("150", "0", 0, "15", "9", "2024", "0", "0", "0", "0", "9h 38m", "14h 22m")>
    <InlineData("150", "0", 1, "15", "1", "2024", "0", "0", "23", "0", "22h 36m", "1h 24m")>
    Public Sub Calcular_DaAnguloHorarioYTransito(ByVal grados As String, ByVal minutos As String, ByVal orientacion As Integer, _
            ByVal dia As String, ByVal mes As String, ByVal anno As String, ByVal horaTU As String, ByVal minutosTU As String, _
            ByVal horaAR As String, ByVal minutosAR As String, ByVal anguloHorario As String, ByVal transito As String)
        Dim f = Abrir()
        Rellenar(f, {grados, minutos, dia, mes, anno, horaTU, minutosTU, horaAR, minutosAR})
        CType(f.Controls("cb_orientacion_"), ComboBox).SelectedIndex = orientacion
        CType(f.Controls("bt_ValidarDatos"), Button).PerformClick()
        Assert.Equal(anguloHorario, f.Controls("lb_AnguloHorario_").Text)
        Assert.Equal(transito, f.Controls("lb_transito_").Text)
        f.Dispose()
    End Sub

    <Theory>
    <InlineData(0, "181", "'Grados' del punto de observación")>
    <InlineData(1, "60", "'Minutos' del punto de observación")>
    <InlineData(2, "0", "'Día' de la fecha")>
    <InlineData(3, "13", "'Mes' de la fecha")>
    <InlineData(5, "24", "'Hora' de la hora de observación")>
    <InlineData(6, "60", "'Minutos' de la hora de observación")>
    <InlineData(7, "24", "'Hora' de la Ascención Recta")>
    <InlineData(8, "60", "'Minutos' de la Ascención Recta")>
    Public Sub CampoFueraDeRango_AvisaYNoCalcula(ByVal campo As Integer, ByVal valor As String, ByVal nombre As String)
        Dim f = Abrir()
        Dim valores As String() = {"16", "30", "15", "1", "2024", "20", "0", "5", "30"}
        Rellenar(f, valores)
        ' This valid run leaves 21h 3m and 22h 57m in the labels, and the asserts below expect
        ' them to survive the rejected input.
        CType(f.Controls("bt_ValidarDatos"), Button).PerformClick()
        valores(campo) = valor
        Rellenar(f, valores)
        Dim aviso As String = Nothing
        ConVentanaModal(Sub() CType(f.Controls("bt_ValidarDatos"), Button).PerformClick(), _
                        Sub(caja)
                            ' The dialog's text comes from its private msgbox_text field, read by
                            ' reflection, and closing the dialog lets the click return.
                            aviso = caja.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(caja)
                            caja.Close()
                        End Sub)
        Assert.Contains(nombre, aviso)
        Assert.Equal("21h 3m", f.Controls("lb_AnguloHorario_").Text)
        Assert.Equal("22h 57m", f.Controls("lb_transito_").Text)
        f.Dispose()
    End Sub

    ' Fills a window, closes it, and returns the longitude and right ascension that a new window loads.
    Private Function CerrarYReabrir(ByVal valores As String(), ByVal orientacion As Integer) As String()
        Dim f = Abrir()
        Rellenar(f, valores)
        CType(f.Controls("cb_orientacion_"), ComboBox).SelectedIndex = orientacion
        ' Close is used rather than Dispose, since closing is what stores the longitude and right
        ' ascension that the second Abrir loads.
        f.Close()
        f = Abrir()
        Dim cargados = {f.Controls("tb_gradosLong_").Text, f.Controls("tb_minutosLong_").Text, f.Controls("cb_orientacion_").Text, _
                        f.Controls("tb_horasAR_").Text, f.Controls("tb_minutosAR_").Text}
        f.Dispose()
        Return cargados
    End Function

    <Fact>
    Public Sub Cerrar_GuardaLongitudYAscensionRecta()
        Assert.Equal({"100", "45", "Este", "7", "12"}, CerrarYReabrir({"100", "45", "1", "1", "2024", "0", "0", "7", "12"}, 0))
        ' A zero entry is not saved, and west is kept as well as east.
        Assert.Equal({"100", "45", "Oeste", "7", "12"}, CerrarYReabrir({"0", "0", "1", "1", "2024", "0", "0", "0", "0"}, 1))
        Dim f = Abrir()
        ' The date is not restored: a new window shows today's UTC date, and New Date converts the
        ' three field texts to numbers for the comparison.
        Assert.Equal(Date.UtcNow.Date, New Date(f.Controls("tb_annoObserv_").Text, f.Controls("tb_mesObserv_").Text, f.Controls("tb_diaObserv_").Text))
        f.Dispose()
    End Sub

    <Fact>
    Public Sub Teclear_SoloAdmiteDigitos()
        Dim f = Abrir()
        Dim pulsar = Function(tecla As Char)
                         Dim e As New KeyPressEventArgs(tecla)
                         Disparar(f.Controls("tb_gradosLong_"), "OnKeyPress", e)
                         Return e.Handled
                     End Function
        ' Handled set to True means the key is discarded, so letters never reach the box while
        ' digits do.
        Assert.True(pulsar("a"c))
        Assert.False(pulsar("5"c))
        f.Dispose()
    End Sub

    <Fact>
    Public Sub PulsarLogo_AbreAcercaDeYAceptarLaCierra()
        Dim f = Abrir()
        Dim acerca As Form = Nothing
        ConVentanaModal(Sub() Disparar(f.Controls("imgLogo"), "OnClick", EventArgs.Empty), _
                        Sub(ventana)
                            acerca = ventana
                            CType(ventana.Controls("bt_Aceptar"), Button).PerformClick()
                        End Sub)
        Assert.IsType(Of CalAngHo.AcercaDe)(acerca)
        ' bt_Aceptar carries DialogResult OK, so its click ends ShowDialog and hides the dialog.
        Assert.False(acerca.Visible)
        f.Dispose()
    End Sub
End Class
