''' <summary>
''' Computes the hour angle of a celestial object from an observer's longitude, a universal-time
''' date and hour, and the object's right ascension, and shows whether the object is near transit.
''' The Load handler fills the inputs from settings stored under "CalAngHo" and from the current UTC
''' clock. The Closing handler writes longitude, orientation and right ascension back, so those
''' values persist between runs. The validate button's handler checks each field's range and
''' converts the date to a Julian day. It derives Greenwich sidereal time at 0h, shifts it by
''' longitude and sidereal-scaled UT, subtracts right ascension and writes two labels, while
''' KeyPress handlers limit what can be typed into each box.
''' </summary>
Public Class CalculoAnguloHorario

    Public Sub New()
        MyBase.New()

        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Windows Forms needs a single-threaded apartment on the UI thread; Application.Run then shows
    ''' this form and runs its message loop until it closes.
    ''' </summary>
    <STAThread()> _
    Public Shared Sub Main()
        Application.Run(New CalculoAnguloHorario)
    End Sub

    Private Sub CalculoAnguloHorario_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Stored strings are used as saved; the last argument applies only when nothing was stored
        ' under that section and key.
        tb_gradosLong_.Text = GetSetting("CalAngHo", "Longitud", "Grados", "16")
        tb_minutosLong_.Text = GetSetting("CalAngHo", "Longitud", "Minutos", "30")
        ' The comparison ignores case, so any stored value other than este selects index 1, which
        ' the rest of the form treats as west.
        If LCase(GetSetting("CalAngHo", "Longitud", "Orientacion", "Oeste")) = "este" Then
            cb_orientacion_.SelectedIndex = 0
        Else
            cb_orientacion_.SelectedIndex = 1
        End If

        ' Date and time fields start at the current UTC time, matching the universal-time inputs
        ' the calculation expects; seconds are dropped.
        Dim fecha_actual As Date = Date.UtcNow()

        tb_diaObserv_.Text = fecha_actual.Day
        tb_mesObserv_.Text = fecha_actual.Month
        tb_annoObserv_.Text = fecha_actual.Year

        tb_horasTU_.Text = fecha_actual.Hour
        tb_minutosTU_.Text = fecha_actual.Minute

        tb_horasAR_.Text = GetSetting("CalAngHo", "AR", "Horas", "0")
        tb_minutosAR_.Text = GetSetting("CalAngHo", "AR", "Minutos", "0")
    End Sub

    Private Sub CalculoAnguloHorario_Closing(ByVal sender As Object, _
    ByVal e As System.ComponentModel.CancelEventArgs) _
    Handles MyBase.Closing


        ' A field whose Val is 0, including an empty one, is not saved, so the previously stored
        ' value survives; orientation on the next line is always saved.
        If Val(tb_gradosLong_.Text) <> 0 Then SaveSetting("CalAngHo", "Longitud", "Grados", tb_gradosLong_.Text)
        If Val(tb_minutosLong_.Text) <> 0 Then SaveSetting("CalAngHo", "Longitud", "Minutos", tb_minutosLong_.Text)
        If cb_orientacion_.SelectedIndex = 0 Then SaveSetting("CalAngHo", "Longitud", "Orientacion", "Este") Else SaveSetting("CalAngHo", "Longitud", "Orientacion", "Oeste")

        If Val(tb_horasAR_.Text) <> 0 Then SaveSetting("CalAngHo", "AR", "Horas", tb_horasAR_.Text)
        If Val(tb_minutosAR_.Text) <> 0 Then SaveSetting("CalAngHo", "AR", "Minutos", tb_minutosAR_.Text)

    End Sub

    Private Sub bt_ValidarDatos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_ValidarDatos.Click

        'Coordenadas del punto de observación
        Dim gradosLongitud, minutosLongitud As Decimal
        Dim orientacion As String
        'Fecha de la observación
        Dim dia_obs, mes_obs_num, ano_obs As Integer
        'Hora de la observación (TU)
        Dim horas_TU_obs, minutos_TU_obs As Integer
        'Ascensión recta del astro
        Dim hora_AR, minutos_AR As Decimal

        ' Val reads leading numeric text with '.' as the decimal point and returns 0 for empty
        ' text, so blank fields pass these checks as zero. The day check allows 1 to 31 for every
        ' month, and the year is not range-checked.
        If Val(tb_gradosLong_.Text) > 180 Then
            MessageBox.Show("El campo 'Grados' del punto de observación es erróneo", "ERROR", _
                              MessageBoxButtons.OK, MessageBoxIcon.Warning)
            tb_gradosLong_.Focus()
            tb_gradosLong_.SelectAll()
            Return
        End If

        If Val(tb_minutosLong_.Text) >= 60 Or Val(tb_minutosLong_.Text) < 0 Then
            MessageBox.Show("El campo 'Minutos' del punto de observación es erróneo", "ERROR", _
                              MessageBoxButtons.OK, MessageBoxIcon.Warning)
            tb_minutosLong_.Focus()
            tb_minutosLong_.SelectAll()
            Return
        End If

        If Val(tb_diaObserv_.Text) > 31 Or Val(tb_diaObserv_.Text) < 1 Then
            MessageBox.Show("El campo 'Día' de la fecha de observación es erróneo", "ERROR", _
                              MessageBoxButtons.OK, MessageBoxIcon.Warning)
            tb_diaObserv_.Focus()
            tb_diaObserv_.SelectAll()
            Return
        End If

        If Val(tb_mesObserv_.Text) > 12 Or Val(tb_mesObserv_.Text) < 1 Then
            MessageBox.Show("El campo 'Mes' de la fecha de observación es erróneo", "ERROR", _
                              MessageBoxButtons.OK, MessageBoxIcon.Warning)
            tb_mesObserv_.Focus()
            tb_mesObserv_.SelectAll()
            Return
        End If

        If Val(tb_horasTU_.Text) > 23 Then
            MessageBox.Show("El campo 'Hora' de la hora de observación es erróneo", "ERROR", _
                              MessageBoxButtons.OK, MessageBoxIcon.Warning)
            tb_horasTU_.Focus()
            tb_horasTU_.SelectAll()
            Return
        End If

        If Val(tb_minutosTU_.Text) > 59 Then
            MessageBox.Show("El campo 'Minutos' de la hora de observación es erróneo", "ERROR", _
                              MessageBoxButtons.OK, MessageBoxIcon.Warning)
            tb_minutosTU_.Focus()
            tb_minutosTU_.SelectAll()
            Return
        End If

        If Val(tb_horasAR_.Text) > 23 Then
            MessageBox.Show("El campo 'Hora' de la Ascención Recta es erróneo", "ERROR", _
                              MessageBoxButtons.OK, MessageBoxIcon.Warning)
            tb_horasAR_.Focus()
            tb_horasAR_.SelectAll()
            Return
        End If

        If Val(tb_minutosAR_.Text) >= 60 Or Val(tb_minutosAR_.Text) < 0 Then
            MessageBox.Show("El campo 'Minutos' de la Ascención Recta es erróneo", "ERROR", _
                              MessageBoxButtons.OK, MessageBoxIcon.Warning)
            tb_minutosAR_.Focus()
            tb_minutosAR_.SelectAll()
            Return
        End If

        gradosLongitud = Val(tb_gradosLong_.Text)
        minutosLongitud = Val(tb_minutosLong_.Text)
        horas_TU_obs = Val(tb_horasTU_.Text)
        minutos_TU_obs = Val(tb_minutosTU_.Text)
        hora_AR = Val(tb_horasAR_.Text)
        minutos_AR = Val(tb_minutosAR_.Text)
        dia_obs = Val(tb_diaObserv_.Text)
        mes_obs_num = Val(tb_mesObserv_.Text)
        ano_obs = Val(tb_annoObserv_.Text)
        ' Orientation is read from the combo's display text, so the later sign choice depends on
        ' it matching "Este" or "Oeste" exactly.
        orientacion = cb_orientacion_.Text


        Dim dia_observ_def As Decimal
        Dim segundo_TU As Integer
        Dim GAE, GA0, GAH As Decimal
        Dim TS0, T As Decimal
        Dim AH_TU_decimal, AR_decimal, AH0_decimal As Decimal
        Dim AH As Decimal
        Dim aniobisiesto, EX As Decimal
        Dim HORAS, HORAS1, HH, MM As Decimal

        AH0_decimal = (gradosLongitud + (minutosLongitud / 60)) / 15

        'Paso 2: Determinar el valor decimal del dia de observación

        dia_observ_def = dia_obs + (horas_TU_obs / 24) + (minutos_TU_obs / 1440) + (segundo_TU / 86400)

        ' Hours of at most 23 and minutes of at most 59 add less than one day, so this truncation
        ' returns the whole day; the time of day enters separately through AH_TU_decimal.
        dia_obs = Int(dia_observ_def)

        ' January and February count as months 13 and 14 of the previous year, which the
        ' Julian-day formula below assumes.
        If mes_obs_num = 1 Or mes_obs_num = 2 Then
            ano_obs -= 1
            mes_obs_num += 12
        End If

        ' Year, month/100 and day/10000 form one sortable number, compared with 1582 October 15,
        ' the first Gregorian date. For 2000-01-01 the shifted year 1999 gives 2 - 19 + 4 = -13.
        If (ano_obs + (mes_obs_num / 100) + (dia_obs / 10000)) >= 1582.1015 Then
            aniobisiesto = (2 - Int(ano_obs / 100) + Int(Int(ano_obs / 100) / 4))
        Else
            aniobisiesto = 0
        End If

        'Paso 4: Calculo del tiempo sidereo en Greenwich a 0 horas TU del dia de observación.

        EX = (Int(365.25 * ano_obs) + Int(30.6001 * (mes_obs_num + 1)) + dia_obs + 1720994.5 + aniobisiesto)

        ' EX is the Julian day at 0h UT. For 2000-01-01 it is 730134 + 428 + 1 + 1720994.5 - 13 =
        ' 2451544.5, so T = 36524.5 / 36525, about 0.99999 Julian centuries counted from JD
        ' 2415020.
        T = (EX - 2415020) / 36525

        ' TS0 is Greenwich sidereal time at 0h UT in hours, not yet reduced; the example gives
        ' about 2406.664.
        TS0 = 6.6460656 + (2400.051 * T) + (2.581E-05 * T * T)

        ' Keeps only the fraction of a 24-hour day, so 2406.664 becomes about 6.664 h.
        GAE = ((TS0 / 24) - (Int(TS0 / 24))) * 24

        'Paso 5: Calculo del ángulo horario desde Greenwich (GA0) a horas 0 del dia de observación.

        'El signo del Angulo horario de Greenwich al este es positivo.

        AH0_decimal = (gradosLongitud + (minutosLongitud / 60)) / 15

        'El signo del Angulo horario de Greenwich al oeste es negativo.

        If orientacion = "Este" Then AH0_decimal = AH0_decimal
        ' Longitude converts to hours at 15 degrees per hour, so 16° 30' gives 1.1 h, negated for
        ' west.
        If orientacion = "Oeste" Then AH0_decimal = -AH0_decimal

        'Paso 6: Calcular el tiempo sidereo a Greenwich (GAH) en el momento de la observación.

        AH_TU_decimal = horas_TU_obs + (minutos_TU_obs / 60)

        '1 Hora sidérea = 1.0027379027 Horas solares

        GAH = GAE + AH0_decimal + (AH_TU_decimal * 1.0027379027)

        ' Right ascension in decimal hours, so 5h 30m gives 5.5.
        AR_decimal = hora_AR + (minutos_AR / 60)

        'Paso 7: Calcular el ángulo horario del objeto celeste.

        'Ángulo horario = Tiempo sidereo de Gaw. a las 0h - AR

        AH = GAH - AR_decimal - 24

        ' Both branches yield GA0 = UT - AH; if AH is exactly 0, neither runs and GA0 keeps its
        ' default of 0.
        If AH < 0 Then
            GA0 = AH_TU_decimal + Math.Abs(AH)
        End If

        If AH > 0 Then
            GA0 = AH_TU_decimal - Math.Abs(AH)
        End If

        ' GA0 is wrapped by 24 h into 0–24 h: it can fall below 0 or above 48.
        Do While GA0 < 0
            GA0 = GA0 + 24
        Loop

        Do While GA0 > 24
            GA0 = GA0 - 24
        Loop

        ' 0.1166 h is about 7 minutes; within that distance between the entered UT and GA0 the
        ' object is reported as in transit.
        If Math.Abs(AH_TU_decimal - GA0) <= 0.1166 Then
            lb_transito_.Text = "Objeto celeste en tránsito"
        ElseIf Math.Abs(AH_TU_decimal - GA0) > 0.1166 Then
            ' Rounds to the nearest minute. GA0 = 3.75 gives "3h 45m".
            ' Rounding up to 60 minutes carries into the hour, as for the hour angle below.
            lb_transito_.Text = Int(GA0 + 0.5 / 60) Mod 24 & "h " & Int((Math.Abs(GA0) - Int(GA0)) * 60 + 0.5) Mod 60 & "m"
        End If

        AH_TU_decimal = horas_TU_obs + (minutos_TU_obs / 60)

        ' Values below 13 gain 24 h so both lie in 13 to 37 h; their difference then stays within
        ' one day and the branches below can turn it into a positive angle.
        If GA0 < 13 Then
            GA0 = GA0 + 24
        End If

        If AH_TU_decimal < 13 Then
            AH_TU_decimal = AH_TU_decimal + 24
        End If

        ' If the two are equal, neither branch sets HORAS1, which stays 0.
        If AH_TU_decimal < GA0 Then
            HORAS1 = GA0 - AH_TU_decimal
        End If

        If AH_TU_decimal > GA0 Then
            HORAS1 = AH_TU_decimal - GA0
        End If

        ' HORAS is UT - GA0 reduced into 0 to 24 h: UT 20 and GA0 18 give 2, while UT 20 and GA0
        ' 22 give 24 - 2 = 22.
        If AH_TU_decimal < GA0 Then
            HORAS = 24 - HORAS1
        Else
            HORAS = HORAS1

        End If
        HH = Int(HORAS)
        ' Int floors, so with HH - HORAS negative this rounds the fraction to the nearest minute:
        ' HORAS 2.5 gives Int(-29.5) = -30 and MM = 30, while HORAS 2.999 gives MM = 60, carried
        ' into the hour next.
        MM = Math.Abs(Int((HH - HORAS) * 60 + 0.5))

        If MM = 60 Then
            HH = HH + 1
        End If

        If MM = 60 Then
            MM = 0
        End If

        ' A carry from 23h 60m becomes 0h.
        If HH = 24 Then
            HH = 0
        End If

        lb_AnguloHorario_.Text = HH & "h " & MM & "m"

    End Sub

    Private Sub imgLogo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgLogo.Click
        ' Shown modally, so the main form waits until it closes.
        Dim form_ace As New AcercaDe
        form_ace.ShowDialog()
    End Sub

    Private Sub tb_gradosLong__KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tb_gradosLong_.KeyPress
        ' Only digits and control keys such as Backspace are accepted, so a minus sign or decimal
        ' point cannot be typed here.
        If Not (Char.IsNumber(e.KeyChar) Or Char.IsControl(e.KeyChar)) Then
            e.Handled = True
        End If
    End Sub

    Private Sub tb_minutosLong__KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tb_minutosLong_.KeyPress
        ' Punctuation is also allowed so fractional minutes can be typed; Val reads '.' as the
        ' decimal point.
        If Not (Char.IsNumber(e.KeyChar) Or Char.IsControl(e.KeyChar) Or Char.IsPunctuation(e.KeyChar)) Then
            e.Handled = True
        End If
    End Sub

    Private Sub tb_diaObserv__KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tb_diaObserv_.KeyPress
        If Not (Char.IsNumber(e.KeyChar) Or Char.IsControl(e.KeyChar)) Then
            e.Handled = True
        End If
    End Sub

    Private Sub tb_mesObserv__KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tb_mesObserv_.KeyPress
        If Not (Char.IsNumber(e.KeyChar) Or Char.IsControl(e.KeyChar)) Then
            e.Handled = True
        End If
    End Sub

    Private Sub tb_annoObserv__KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tb_annoObserv_.KeyPress
        If Not (Char.IsNumber(e.KeyChar) Or Char.IsControl(e.KeyChar)) Then
            e.Handled = True
        End If
    End Sub

    Private Sub tb_horasTU__KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tb_horasTU_.KeyPress
        If Not (Char.IsNumber(e.KeyChar) Or Char.IsControl(e.KeyChar)) Then
            e.Handled = True
        End If
    End Sub

    Private Sub tb_minutosTU__KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tb_minutosTU_.KeyPress
        If Not (Char.IsNumber(e.KeyChar) Or Char.IsControl(e.KeyChar)) Then
            e.Handled = True
        End If
    End Sub

    Private Sub tb_horasAR__KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tb_horasAR_.KeyPress
        If Not (Char.IsNumber(e.KeyChar) Or Char.IsControl(e.KeyChar)) Then
            e.Handled = True
        End If
    End Sub

    Private Sub tb_minutosAR__KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tb_minutosAR_.KeyPress
        ' Like longitude minutes, right-ascension minutes accept punctuation for fractions.
        If Not (Char.IsNumber(e.KeyChar) Or Char.IsControl(e.KeyChar) Or Char.IsPunctuation(e.KeyChar)) Then
            e.Handled = True
        End If
    End Sub
End Class
