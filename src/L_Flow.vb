' Calculates the pressure loss of a liquid flowing through a pipe and shows every intermediate
' result on this form. calcular reads flow, density, dynamic viscosity, diameter, roughness,
' length and elevation from text boxes and converts them to m3/h, kg/m3 and Pa·s. It then derives
' velocity, Reynolds number, friction factor, the loss per metre, the loss over the straight
' length, the elevation loss and the total loss, showing pressures in the units chosen in the
' combo boxes. Calcular_Accesorios sums the fitting losses in the grid into
' Public_PCargaAccesorios, which calcular reads after calling it. Many events rerun these
' calculations, and Public_AdvertenciaZonacrítica limits the transition-zone dialog to one showing
' per Reynolds value.
Imports System.Globalization
Public Class L_Flow

    ''' <summary>
    ''' Recomputes every result from the current inputs. All outputs and Public_ values are cleared
    ''' first, so any stage whose inputs are missing shows blank or zero instead of an old value.
    ''' Each later stage runs only when the earlier values it needs are nonzero: velocity needs Q
    ''' and diameter, Reynolds needs velocity, viscosity and density, and the losses need the
    ''' friction factor.
    ''' </summary>
    Public Function calcular()

        Dim diametro As Double
        Dim NumReynolds As Double
        Dim V As Double
        Dim PCargaMetro As Double
        Dim ValorRugosidad As Double
        Dim Pcarga_Tuberia_m As Double
        Dim PCargaLongitud As Double
        Dim PCargaLongitud_m As Double
        Dim ValorLongitud As Double
        Dim ValorElevacion As Double
        Dim ValorPCargaAccesorios As Double

        ' Elevation keys are filtered less strictly than the other inputs, so for example a lone
        ' "-" can get through. Clearing non-numeric text here keeps CDbl(Elevacion.Text) below
        ' from raising an error.
        If IsNumeric(Me.Elevacion.Text) = False Then
            Me.Elevacion.Text = ""
        End If
        Velocidad.Text = ""
        ' Clearing Reynolds would raise Reynolds_TextChanged, which resets the warning flag, and
        ' the transition-zone dialog would then reopen on every recalculation. So the box is
        ' cleared only while the warning has not been shown.
        If Public_AdvertenciaZonacrítica = False Then
            Reynolds.Text = ""
        End If
        FactorFriccion.Text = ""
        Label30.Text = ""
        Label9.Text = "" 'Pérdida de carga por metro (presión) de tubería recta
        Label6.Text = "" 'Pérdidas en longitud total de tubería recta  (metros)
        Label8.Text = ""  'Pérdida de carga calculada en longitud total de tubería recta (presión)
        PCdesnivel.Text = "" 'Pérdida de carga debida alas diferencias de cota
        PC_TOTAL_m.Text = ""
        PC_TOTAL.Text = ""
        Label18.Text = ""
        ' These shared values are reset on each run. An empty input therefore leaves its value at
        ' 0, and the guards below use that 0 to skip dependent stages.
        Vdin = 0
        Vcin = 0
        dens = 0
        Public_Rugosidad = 0
        Public_diametro = 0
        Public_Reynolds = 0
        Public_Q = 0 'El caudal puesto tal cual esta en la Tabs. el usuario lo introduce en cualquier unidad. El valor utilizado para la app es el caudal en m3/h. Esa conversión se hce en la variable Público "Public_Q"
        Public_V = 0 'Velocidad en m/s.
        Public_ffriccion = 0
        Public_PCargaMetro = 0
        GraficoSeleccionado = 0

        If Q.Text <> "" Then Public_Q = UdsConversion_Caudal(CDbl(Q.Text), ComboBox1.Text, "m3/h") 'Los valores del caudal (Q) siempre se convierten a m3/h como nivel intermedio para realizar los cálculos

        If Densidad.Text <> "" Then dens = UdsConversion_Densidad(CDbl(Densidad.Text), ComboBox2.Text, "kg/m3")

        If ViscosidadDinamica.Text <> "" Then Vdin = UdsConversion_ViscosidadDinamica(CDbl(ViscosidadDinamica.Text), UdsViscosidadDinamica.Text, "Pa·s")


        ' An empty diameter leaves both diametro and Public_diametro at 0, which stops velocity,
        ' Reynolds, friction and every loss from being computed.
        If Me.Diametro.Text <> "" Then
            diametro = CDbl(Me.Diametro.Text)
            Public_diametro = diametro
        End If

        If Rugosidad.Text <> "" Then ValorRugosidad = CDbl(Rugosidad.Text)
        If Elevacion.Text <> "" Then ValorElevacion = CDbl(Elevacion.Text)

        ' ValorRugosidad and Public_Rugosidad hold the same number. The local one feeds the
        ' general friction estimate and the public one feeds the turbulent row of the transition
        ' dialog.
        If Rugosidad.Text <> "" Then Public_Rugosidad = CDbl(Rugosidad.Text)

        ' V stays 0 unless both Q and diameter are filled in, and a zero V later blocks the
        ' Reynolds calculation.
        If Q.Text <> "" And Me.Diametro.Text <> "" Then
            V = FUNCION_VELOCIDAD(diametro, Public_Q)
            Velocidad.Text = FuncionesVariasGenerales.FORMATEA_NUMERO_TOTALDIGITOS(V, 3)
            Public_V = V
        End If

        'Ojo. En rigor la formula es Vcin = Vdin / dens. La Viscosidad cinemática es la viscosidad dinámica dividida entre la densidad.
        If dens > 0 Then Vcin = Vdin / dens 'Viscosidad cinemática (m2/sg). Viscosidad dinámica (kg/ms = Pa·s) suele utilizarse en unidades.
        ' The flow-type caption and its colour are reset so that a previous classification does
        ' not stay on screen when the Reynolds number cannot be computed.
        TipoFlujo.Text = ""
        TipoFlujo.ForeColor = Color.Black
        ' Re of 2000 or less counts as laminar and 4000 or more as turbulent. Anything strictly
        ' between is the transition zone and is shown in LightCoral. For example, Re = 3000 is
        ' transition, Re = 2000 is laminar and Re = 4000 is turbulent.
        If Vcin > 0 And V > 0 And diametro > 0 Then 'para calcular el flujo consideramos la viscosidad cinemática       
            NumReynolds = FUNCION_REYNOLDS(V, diametro, Vcin) 'Hemos dejado la viscosidad dinámica en kg/m. (Lo usamos kg/ms)
            Public_Reynolds = NumReynolds
            ' Writing a different value here raises Reynolds_TextChanged, which sets
            ' Public_AdvertenciaZonacrítica to False. The dialog check further down therefore sees
            ' a fresh flag whenever the Reynolds number changes.
            Me.Reynolds.Text = FuncionesVariasGenerales.FORMATEA_NUMERO_TOTALDIGITOS(NumReynolds, 4)
            If NumReynolds >= 4000 Then TipoFlujo.Text = "Flujo Turbulento"
            If NumReynolds <= 2000 Then TipoFlujo.Text = "Flujo Laminar"
            If NumReynolds > 2000 And NumReynolds < 4000 Then
                TipoFlujo.Text = "Zona de transición"
                TipoFlujo.ForeColor = Color.LightCoral
            End If
        End If


        ' The general friction function is used for any Re above 2000, but only with a nonzero
        ' roughness. With empty or zero roughness this branch is skipped and Public_ffriccion
        ' stays 0.
        If NumReynolds > 2000 And ValorRugosidad <> 0 And diametro <> 0 Then
            Public_ffriccion = FUNCION_factorf_general(ValorRugosidad, diametro, NumReynolds)

            ' In the transition zone the user gets three candidates, each with its friction factor
            ' and loss per metre: laminar (64/Re), turbulent, and the general estimate. For
            ' example, at Re = 3200 the laminar factor is 64/3200 = 0.02.
            If NumReynolds > 2000 And NumReynolds < 4000 Then
                If Public_AdvertenciaZonacrítica = False Then          'Zona crítica
                    SeleccionTipoFlujo.Show()
                    SeleccionTipoFlujo.Reynolds.Text = FuncionesVariasGenerales.FORMATEA_NUMERO_TOTALDIGITOS(NumReynolds, 5)
                    SeleccionTipoFlujo.DataGridView1.Rows.Clear()

                    SeleccionTipoFlujo.DataGridView1.Rows.Add("Laminar", FuncionesVariasGenerales.FORMATEA_NUMERO_TOTALDIGITOS(64 / NumReynolds, 5), FuncionesVariasGenerales.FORMATEA_NUMERO_TOTALDIGITOS(FUNCION_Pcarga_metro(64 / NumReynolds, diametro, dens, V), 4))
                    SeleccionTipoFlujo.DataGridView1.Rows.Add("Turbulent", FuncionesVariasGenerales.FORMATEA_NUMERO_TOTALDIGITOS(FUNCION_factorf_turbulento(Public_Rugosidad, Public_diametro, Public_Reynolds), 5), FuncionesVariasGenerales.FORMATEA_NUMERO_TOTALDIGITOS(FUNCION_PCarga_por_tRecto_turbulento(Public_Q, dens, Vdin, Public_diametro, Public_Rugosidad, 1), 4))
                    SeleccionTipoFlujo.DataGridView1.Rows.Add("Estimate", FuncionesVariasGenerales.FORMATEA_NUMERO_TOTALDIGITOS(Public_ffriccion, 4), FuncionesVariasGenerales.FORMATEA_NUMERO_TOTALDIGITOS(FUNCION_Pcarga_metro(Public_ffriccion, diametro, dens, V), 4))
                    SeleccionTipoFlujo.DataGridView1.ClearSelection()
                    ' Row 2 is the "Estimate" row, so the value already stored in Public_ffriccion
                    ' starts out as the selected option.
                    SeleccionTipoFlujo.DataGridView1.Rows(2).Selected = True
                    ' Setting the flag stops the dialog from reopening on later runs until the
                    ' Reynolds text changes again.
                    Public_AdvertenciaZonacrítica = True

                End If
            End If
            ' The form shows the general estimate whether or not the transition dialog was opened.
            Me.FactorFriccion.Text = FuncionesVariasGenerales.FORMATEA_NUMERO_TOTALDIGITOS(Public_ffriccion, 5)

        End If

        ' The laminar friction factor is 64/Re, so Re = 1000 gives f = 0.064. The lower bound of 1
        ' skips the case where Reynolds was never computed and NumReynolds is still 0, which would
        ' otherwise divide by zero.
        If NumReynolds <= 2000 And NumReynolds >= 1 Then
            Public_ffriccion = 64 / NumReynolds
            Me.FactorFriccion.Text = FuncionesVariasGenerales.FORMATEA_NUMERO_TOTALDIGITOS(Public_ffriccion, 5)

        End If

        ' FUNCION_Pcarga_metro returns mbar per metre, since that is the source unit given to the
        ' conversion. Label30 turns it into metres of liquid: mbar × 100 gives Pa, and dividing by
        ' rho·g gives head. For example, 10 mbar/m of water at 1000 kg/m3 gives 1000/9806.65 ≈
        ' 0.102 m per metre.
        If Public_diametro <> 0 And dens <> 0 And Public_V <> 0 Then
            If diametro <> 0 Then PCargaMetro = FUNCION_Pcarga_metro(Public_ffriccion, Public_diametro, dens, Public_V)
            Label9.Text = UdsConversion_Presion(FuncionesVariasGenerales.FORMATEA_NUMERO_TOTALDIGITOS(PCargaMetro, 5), "mbar", UdsPresion.Text)
            Label30.Text = FuncionesVariasGenerales.FORMATEA_NUMERO_TOTALDIGITOS(PCargaMetro * 100 / (dens * 9.80665), 6) 'Pérdida de carga por metro en metros.

        Else : Label9.Text = ""
        End If

        ' The straight-pipe loss is the loss per metre times the length, both as pressure and as
        ' head. For example, 2 mbar/m over 50 m gives 100 mbar, which is 100 × 100/(1000 ×
        ' 9.80665) ≈ 1.02 m of water.
        If Longitud.Text <> "" And PCargaMetro <> 0 Then
            PCargaLongitud = PCargaMetro * CDbl(Longitud.Text)
            Label8.Text = FuncionesVariasGenerales.FORMATEA_NUMERO_TOTALDIGITOS(UdsConversion_Presion(PCargaLongitud, "mbar", ComboBox3.Text), 4)
            Pcarga_Tuberia_m = (CDbl(Longitud.Text) * PCargaMetro * 100) / (dens * 9.80665)
            Label6.Text = FuncionesVariasGenerales.FORMATEA_NUMERO_TOTALDIGITOS(Pcarga_Tuberia_m, 5)


        End If

        ' The elevation loss needs only density and elevation, so it is shown even when flow data
        ' are missing. A negative elevation is possible because Elevacion_KeyPress accepts "-".
        If dens > 0 Then
            PCdesnivel.Text = FuncionesVariasGenerales.FORMATEA_NUMERO_TOTALDIGITOS(UdsConversion_Presion(FUNCION_Pcarga_desnivel(dens, ValorElevacion), "mbar", ComboBox4.Text), 6)
        End If


        ' This call must come before the totals. It refreshes PCargaAccesorios.Text and
        ' Public_PCargaAccesorios, which the next block reads. If it fails, both are left empty or
        ' 0, and the fittings then add nothing to the total.
        Calcular_Accesorios()

        ' The total head in metres is elevation + fitting head + straight-pipe head. The total
        ' pressure passes that head through the same elevation-to-pressure function. For example,
        ' 5 m + 0.8 m + 1.02 m gives 6.82 m.
        If dens > 0 Then
            If Elevacion.Text <> "" Then
                ValorElevacion = CDbl(Elevacion.Text)
            Else : ValorElevacion = 0
            End If

            If PCargaAccesorios.Text <> "" Then
                ValorPCargaAccesorios = Public_PCargaAccesorios
            Else : ValorPCargaAccesorios = 0
            End If

            ' The density floor keeps the division by dens × 9.80665 away from zero. If the length
            ' is not numeric, the straight-pipe head stays 0 in the total.
            If IsNumeric(Longitud.Text) And IsNumeric(PCargaMetro) And dens > 0.0001 Then
                ValorLongitud = CDbl(Longitud.Text)
                PCargaLongitud_m = ValorLongitud * PCargaMetro 'pérdida de carga en la longitud de tubería  recta en metros.
                PCargaLongitud_m = (PCargaLongitud_m) * 100 / (dens * 9.80665)
            End If

            PC_TOTAL_m.Text = FuncionesVariasGenerales.FORMATEA_NUMERO_TOTALDIGITOS((ValorElevacion + ValorPCargaAccesorios + PCargaLongitud_m), 5)
            PC_TOTAL.Text = FuncionesVariasGenerales.FORMATEA_NUMERO_TOTALDIGITOS(UdsConversion_Presion(FUNCION_Pcarga_desnivel(dens, (ValorElevacion + ValorPCargaAccesorios + PCargaLongitud_m)), "mbar", ComboBox6.Text), 4)

        End If

        ' Runs after every recalculation so that the chart buttons and the fittings tab follow the
        ' current inputs.
        HabilitarBotones()

    End Function



    ''' <summary>
    ''' Computes a head loss in metres of liquid for each grid row and writes the sum. A row with a
    ''' code above 0 gets K from FUNCION_FactorK, looked up by code and diameter, and writes it to
    ''' column 3. A row with code 0 uses the K typed in column 3 and the Kv typed in column 4.
    ''' Column 2 is the quantity and column 5 receives the row loss. The velocity is rebuilt from
    ''' the text boxes, so the method works when grid or tab events call it without calcular.
    ''' </summary>
    Public Function Calcular_Accesorios()


        Dim CantidadAccesorio As Double
        Dim KFactor, ValorKv As Double
        Dim CodAccesorio As Integer
        Dim PCargaAccesorio As Double
        Dim PCargaTotalAccesorios As Double

        ' The totals are cleared first. Any runtime error, such as an empty Q or Diametro, jumps
        ' to the end, so they stay empty instead of keeping their previous values.
        PCargaAccesorios.Text = ""
        Label18.Text = ""
        Public_PCargaAccesorios = 0
        On Error GoTo salir

        Dim conta, NumRegistros As Integer

        NumRegistros = DataGridView1.Rows.Count


        For conta = 0 To NumRegistros - 1
            ' Comparing the cell text with "" is true only for a non-empty cell. An empty code
            ' falls to the manual K/Kv path.
            If CStr(DataGridView1.Rows(conta).Cells(0).Value) > "" Then CodAccesorio = DataGridView1.Rows(conta).Cells(0).Value Else CodAccesorio = 0
            CantidadAccesorio = DataGridView1.Rows(conta).Cells(2).Value
            Dim VelocidadAccesorio As Double
            ' Every row uses the same pipe velocity. Empty Q or diameter text makes this
            ' conversion fail, which jumps straight to salir.
            VelocidadAccesorio = FUNCION_VELOCIDAD(Diametro.Text, UdsConversion_Caudal(Q.Text, ComboBox1.Text, "m3/h"))

            If CodAccesorio > 0 Then 'Recupera el K Factor de la base de datos siempre y cuando el código del accesorio sea > 0.

                KFactor = FUNCION_FactorK(CodAccesorio, Diametro.Text)
                Me.DataGridView1.Rows(conta).Cells(3).Value = FuncionesVariasGenerales.FORMATEA_NUMERO_TOTALDIGITOS(KFactor, 4) 'Escribe el factor K en la tabla de la forma.

            Else

                ' A manual row may contain both K and Kv. The Kv block runs second and overwrites
                ' PCargaAccesorio, so Kv takes precedence.
                If DataGridView1.Rows(conta).Cells(3).Value > "" Then KFactor = DataGridView1.Rows(conta).Cells(3).Value
                If DataGridView1.Rows(conta).Cells(4).Value > "" Then
                    ValorKv = CDbl(DataGridView1.Rows(conta).Cells(4).Value)
                End If

            End If


            ' This is the K method: h = K·v²/(2g) × quantity. For example, K = 0.5, v = 2 m/s and
            ' 2 fittings give 0.5 × 4/19.62 × 2 ≈ 0.204 m.
            If KFactor > 0 Then
                PCargaAccesorio = KFactor * VelocidadAccesorio ^ 2 / (2 * 9.81) * CantidadAccesorio
            End If


            ' This is the Kv method: (Q/Kv)² gives bar for water, rho/1000 scales it by specific
            ' gravity, and ×100000/(rho·g) turns bar into metres of liquid. For example, Q = 10
            ' m3/h, Kv = 20 and water with 1 fitting give 0.25 bar ≈ 2.55 m.
            If ValorKv > 0 Then
                PCargaAccesorio = (UdsConversion_Caudal(Q.Text, ComboBox1.Text, "m3/h") ^ 2 / ValorKv ^ 2) * (UdsConversion_Densidad(Densidad.Text, ComboBox2.Text, "kg/m3") * CantidadAccesorio / 1000) * (100000 / (UdsConversion_Densidad(Densidad.Text, ComboBox2.Text, "kg/m3") * 9.81))
            End If


            DataGridView1.Rows(conta).Cells(5).Value = FuncionesVariasGenerales.FORMATEA_NUMERO_TOTALDIGITOS(PCargaAccesorio, 4)
            PCargaTotalAccesorios = PCargaTotalAccesorios + PCargaAccesorio
            ' K, Kv and the loss are cleared for each row. A manual row with empty cells, or the
            ' new-row placeholder, does not assign them, so without this it would reuse the previous
            ' row's values.
            KFactor = 0
            ValorKv = 0
            PCargaAccesorio = 0

        Next
        ' The total is a head in metres. Label18 turns it into pressure as h·g·rho in Pa, so 2.55
        ' m of water gives about 25016 Pa, and then converts that to the ComboBox5 unit.
        PCargaAccesorios.Text = FuncionesVariasGenerales.FORMATEA_NUMERO_TOTALDIGITOS(PCargaTotalAccesorios, 4)
        Label18.Text = FuncionesVariasGenerales.FORMATEA_NUMERO_TOTALDIGITOS(UdsConversion_Presion(PCargaTotalAccesorios * 9.81 * UdsConversion_Densidad(Densidad.Text, ComboBox2.Text, "kg/m3"), "Pa", ComboBox5.Text), 4)

        ' The shared total is set only after the whole loop has succeeded. An error during the
        ' loop leaves it at the 0 assigned above.
        Public_PCargaAccesorios = PCargaTotalAccesorios

salir:
    End Function


    ''' <summary>
    ''' The four chart buttons need all six flow inputs. Elevation is not required. The fittings tab
    ''' needs only Q and diameter, which are the inputs the fitting velocity uses.
    ''' </summary>
    Public Sub HabilitarBotones()

        If Q.Text <> "" And Densidad.Text <> "" And ViscosidadDinamica.Text <> "" And Diametro.Text <> "" And Rugosidad.Text <> "" And Longitud.Text <> "" Then
            Button_Diametro.Enabled = True
            Button_Caudal.Enabled = True
            Button_Rugosidad.Enabled = True
            Button_Viscosidad.Enabled = True
        Else
            Button_Diametro.Enabled = False
            Button_Caudal.Enabled = False
            Button_Rugosidad.Enabled = False
            Button_Viscosidad.Enabled = False
        End If


        If Q.Text <> "" And Diametro.Text <> "" Then
            Me.Tabs.TabPages.Item("Accesorios").Enabled = True
        Else
            Me.Tabs.TabPages.Item("Accesorios").Enabled = False
        End If


    End Sub

    ''' <summary>
    ''' Sets the default unit of each combo box, which is the unit the conversions in calcular read,
    ''' before the modal start-up dialog blocks.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.ComboBox1.Text = "m3/h" 'Caudal
        Me.ComboBox2.Text = "kg/m3" 'Densidad
        Me.UdsViscosidadDinamica.Text = "Pa·s" 'Viscosidad dinámica
        Me.UdsPresion.Text = "mbar"
        Me.ComboBox3.Text = "mbar"
        Me.ComboBox4.Text = "mbar"
        Me.ComboBox5.Text = "mbar"
        Me.ComboBox6.Text = "mbar"

        FormularioInicial.ShowDialog()

    End Sub

    Private Sub LabelQmin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Diametro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Diametro.Click
        If Diametro.ReadOnly = True Then
            MsgBox("Demo Version. Diameter cannot be changed")
        End If

    End Sub

    ''' <summary>
    ''' Allows digits, both decimal separators and backspace. Apart from backspace, a key is also
    ''' dropped when the text plus that key would not be numeric, so for example a second "." on
    ''' "1.5" is rejected. Then "," and "." are swapped to the current culture's decimal separator
    ''' so that CDbl parses the text.
    ''' </summary>
    Private Sub Q_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Diametro.KeyPress, Rugosidad.KeyPress, Q.KeyPress, Longitud.KeyPress, ViscosidadDinamica.KeyPress, Densidad.KeyPress
        If InStr(1, "0123456789,." & ChrW(8), e.KeyChar) = 0 Or (e.KeyChar <> Chr(8)) And (Not IsNumeric(sender.text & e.KeyChar)) Then
            e.KeyChar = Chr(0)
        End If

        Dim coma As String = ","

        coma = Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator

        If coma = "." And e.KeyChar = "," Then
            e.KeyChar = "."
        End If

        If coma = "," And e.KeyChar = "." Then
            e.KeyChar = ","
        End If
    End Sub

    ''' <summary>
    ''' Leaving any of the six main inputs triggers a full recalculation.
    ''' </summary>
    Private Sub Q_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Q.LostFocus, Diametro.LostFocus, Rugosidad.LostFocus, Longitud.LostFocus, ViscosidadDinamica.LostFocus, Densidad.LostFocus
        calcular()
    End Sub

    Private Sub VerificacionRangoCaudales(ByVal sender As Object, ByVal e As System.EventArgs) Handles Q.TextChanged

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        SeleccionLiquido.Show()
    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub

    Private Sub ComboBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBox1.KeyPress

    End Sub

    ''' <summary>
    ''' A change of flow, density, viscosity or pressure unit, or of ComboBox3, recomputes
    ''' everything. ComboBox4, ComboBox5 and ComboBox6 are handled separately below.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged, ComboBox2.SelectedIndexChanged, UdsViscosidadDinamica.SelectedIndexChanged, UdsPresion.SelectedIndexChanged, ComboBox3.SelectedIndexChanged
        calcular()
    End Sub

    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click

    End Sub

    ''' <summary>
    ''' Resets the highlight scheme, with inputs white and results LightBlue, whenever the mouse
    ''' moves over a main container. The result-control MouseMove handlers colour the inputs they
    ''' depend on LightCoral. Every such mouse move also reruns calcular.
    ''' </summary>
    Private Sub MoverRaton(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TabPrincipal.MouseMove, GroupBox5.MouseMove, GroupBox4.MouseMove, GroupBox3.MouseMove, GroupBox2.MouseMove, GroupBox1.MouseMove
        Q.BackColor = Color.White
        Densidad.BackColor = Color.White
        ViscosidadDinamica.BackColor = Color.White
        ViscosidadCinematica.BackColor = Color.White
        Diametro.BackColor = Color.White
        Velocidad.BackColor = Color.LightBlue
        Reynolds.BackColor = Color.LightBlue
        Rugosidad.BackColor = Color.White
        FactorFriccion.BackColor = Color.LightBlue
        Label9.BackColor = Color.LightBlue
        Longitud.BackColor = Color.White
        Label8.BackColor = Color.LightBlue
        Elevacion.BackColor = Color.White
        PCdesnivel.BackColor = Color.LightBlue
        Label18.BackColor = Color.LightBlue
        PC_TOTAL_m.BackColor = Color.LightBlue
        PC_TOTAL.BackColor = Color.LightBlue
        calcular()

    End Sub

    Private Sub Velocidad_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Q.BackColor = Color.LightCoral
        Diametro.BackColor = Color.LightCoral
    End Sub

    Private Sub Velocidad_MouseMove1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Velocidad.MouseMove
        Q.BackColor = Color.LightCoral
        Diametro.BackColor = Color.LightCoral
    End Sub

    ''' <summary>
    ''' Reynolds depends on density, viscosity, diameter and flow.
    ''' </summary>
    Private Sub Reynolds_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Reynolds.MouseMove
        Densidad.BackColor = Color.LightCoral
        ViscosidadDinamica.BackColor = Color.LightCoral
        Diametro.BackColor = Color.LightCoral
        Q.BackColor = Color.LightCoral

    End Sub

    ''' <summary>
    ''' The friction factor depends on roughness, diameter and Reynolds.
    ''' </summary>
    Private Sub FactorFriccion_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles FactorFriccion.MouseMove
        Rugosidad.BackColor = Color.LightCoral
        Diametro.BackColor = Color.LightCoral
        Reynolds.BackColor = Color.LightCoral

    End Sub

    Private Sub Label9_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label9.MouseMove
        Densidad.BackColor = Color.LightCoral
        Diametro.BackColor = Color.LightCoral
        Velocidad.BackColor = Color.LightCoral
        FactorFriccion.BackColor = Color.LightCoral
    End Sub

    Private Sub Label8_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label8.MouseMove
        Densidad.BackColor = Color.LightCoral
        Diametro.BackColor = Color.LightCoral
        Velocidad.BackColor = Color.LightCoral
        FactorFriccion.BackColor = Color.LightCoral
        Longitud.BackColor = Color.LightCoral

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If dens > 0 Then
            dens = CDbl(Densidad.Text)
            ViscosidadCinematica.Show()
        Else
            MsgBox("Density Value is needed")
        End If
    End Sub

    Private Sub Label19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label19_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Densidad.BackColor = Color.LightCoral
        Elevacion.BackColor = Color.LightCoral
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ChartDiametro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub


    Private Sub ChartDiametro_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)

    End Sub


    Private Sub TrackBar1_Scroll_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub CurvaD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ViscosidadCinematica.Show()
    End Sub


    ''' <summary>
    ''' FUNCION_FactorK takes the diameter, so the fitting K factors and losses are refreshed on
    ''' every edit of the diameter.
    ''' </summary>
    Private Sub Diametro_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Diametro.TextChanged
        Calcular_Accesorios()


    End Sub


    ''' <summary>
    ''' This reset works together with the Reynolds write in calcular. Each new Reynolds value
    ''' re-arms the transition-zone warning.
    ''' </summary>
    Private Sub Reynolds_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Reynolds.TextChanged
        Public_AdvertenciaZonacrítica = False
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        e.Graphics.DrawString(TabPrincipal.Text, Label1.Font, Brushes.Black, 100, 100)
        e.Graphics.PageUnit = GraphicsUnit.Inch

    End Sub


    ''' <summary>
    ''' GraficoSeleccionado = 1 selects the diameter chart. ShowDialog blocks until the chart form
    ''' closes, so Label1 is assigned after that.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Diametro.Click
        GraficoSeleccionado = 1
        Grafico_Diametro.Close()
        Grafico_Diametro.ShowDialog()
        Grafico_Diametro.Label1.Text = "PRESSURE DROP - INTERNAL DIAMETER"
    End Sub


    Private Sub GroupBox5_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox5.Enter

    End Sub

    Private Sub BotonNuevoAccesorio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BotonNuevoAccesorio.Click
        SeleccionAccesorio.ShowDialog()
    End Sub

    Private Sub Densidad_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Densidad.TextChanged

    End Sub


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Rugosidades.ShowDialog()
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub TabPage1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Accesorios.Click

    End Sub

    Private Sub TabPage1_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Accesorios.GotFocus
        Calcular_Accesorios()
    End Sub

    ''' <summary>
    ''' Deletes the current row only when more than one row exists and the current row is not the
    ''' last one, which is the new-row placeholder. Then the totals are recomputed.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click

        If DataGridView1.Rows.Count > 1 And DataGridView1.CurrentRow.Index + 1 <> DataGridView1.Rows.Count Then
            DataGridView1.Rows.RemoveAt(DataGridView1.CurrentRow.Index)
        End If
        Calcular_Accesorios()
    End Sub

    Private Sub Button6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Rugosidades.ShowDialog()
    End Sub

    Private Sub GroupBox3_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox3.Enter


    End Sub


    Private Sub DataGridView1_CellValueChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellValueChanged
    End Sub


    ''' <summary>
    ''' Entering a row recomputes the fittings, so values edited in the row just left appear in the
    ''' totals.
    ''' </summary>
    Private Sub DataGridView1_RowEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.RowEnter

        Calcular_Accesorios()
    End Sub

    Private Sub Label30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label30.Click

    End Sub

    Private Sub Label30_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label30.MouseMove
        Densidad.BackColor = Color.LightCoral
        Diametro.BackColor = Color.LightCoral
        Velocidad.BackColor = Color.LightCoral
        FactorFriccion.BackColor = Color.LightCoral
    End Sub

    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click

    End Sub

    Private Sub Label6_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label6.MouseMove
        Densidad.BackColor = Color.LightCoral
        Diametro.BackColor = Color.LightCoral
        Velocidad.BackColor = Color.LightCoral
        FactorFriccion.BackColor = Color.LightCoral
        Longitud.BackColor = Color.LightCoral
    End Sub

    ''' <summary>
    ''' GraficoSeleccionado 2, 3 and 4 select the flow, roughness and viscosity charts for the same
    ''' chart form.
    ''' </summary>
    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Caudal.Click
        GraficoSeleccionado = 2
        Grafico_Diametro.Close()
        Grafico_Diametro.ShowDialog()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Rugosidad.Click
        GraficoSeleccionado = 3
        Grafico_Diametro.Close()
        Grafico_Diametro.ShowDialog()
    End Sub

    Private Sub Button2_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Viscosidad.Click
        GraficoSeleccionado = 4
        Grafico_Diametro.Close()
        Grafico_Diametro.ShowDialog()
    End Sub

    Private Sub BotonNuevoAccesorio_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BotonNuevoAccesorio.GotFocus

        Calcular_Accesorios()
    End Sub


    ''' <summary>
    ''' The ComboBox5 unit is used only for the fittings pressure, so only the fittings are
    ''' recomputed.
    ''' </summary>
    Private Sub ComboBox5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox5.SelectedIndexChanged
        Calcular_Accesorios()
    End Sub


    Private Sub Label15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label15.Click

    End Sub

    ''' <summary>
    ''' Unlike the other inputs, elevation also accepts "-" and does not check that the result is
    ''' numeric. calcular compensates by clearing a non-numeric elevation before reading it.
    ''' </summary>
    Private Sub Elevacion_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Elevacion.KeyPress
        If InStr(1, "0123456789,.-" & ChrW(8), e.KeyChar) = 0 Then
            e.KeyChar = Chr(0)
        End If

        Dim coma As String = ","

        coma = Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator

        If coma = "." And e.KeyChar = "," Then
            e.KeyChar = "."
        End If

        If coma = "," And e.KeyChar = "." Then
            e.KeyChar = ","
        End If
    End Sub

    Private Sub Desnivel_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Elevacion.TextChanged

    End Sub

    Private Sub Label24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label24.Click

    End Sub

    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox4.SelectedIndexChanged

        calcular()
    End Sub

    Private Sub TabPage3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage3.Click

    End Sub

    Private Sub TabPrincipal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPrincipal.Click

    End Sub

    ''' <summary>
    ''' Moving the mouse over this tab reruns the full calculation.
    ''' </summary>
    Private Sub TabPage3_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TabPage3.MouseMove
        calcular()
    End Sub


    Private Sub PCdesnivel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PCdesnivel.Click

    End Sub

    Private Sub Label24_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label24.MouseMove
        calcular()
    End Sub

    Private Sub Label28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Rugosidad_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rugosidad.TextChanged

    End Sub

    Private Sub RichTextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RichTextBox7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ComboBox6_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox6.MouseLeave

    End Sub


    ''' <summary>
    ''' ComboBox6 sets the unit of the total pressure. The total is refreshed when the mouse moves
    ''' over it, not on selection.
    ''' </summary>
    Private Sub ComboBox6_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ComboBox6.MouseMove

        calcular()
    End Sub

    Private Sub ComboBox6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox6.SelectedIndexChanged

    End Sub

    Private Sub ComboBox6_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox6.SelectedValueChanged

    End Sub

    Private Sub Longitud_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Longitud.TextChanged

    End Sub

    Private Sub ViscosidadDinamica_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViscosidadDinamica.TextChanged

    End Sub

    ''' <summary>
    ''' After confirmation, clears the six flow inputs, sets elevation to 0 and deletes fitting rows
    ''' before recalculating.
    ''' </summary>
    Private Sub Button2_Click_3(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Dim mensaje As String

        mensaje = MsgBox("All the information will be deleted, including selected fittings and valves", MsgBoxStyle.OkCancel)
        If mensaje = MsgBoxResult.Ok Then

            Q.Text = ""
            ViscosidadDinamica.Text = ""
            Densidad.Text = ""
            Diametro.Text = ""
            Rugosidad.Text = ""
            Longitud.Text = ""

            Elevacion.Text = 0

            If DataGridView1.Rows.Count > 1 Then
                Dim conta As Integer

                ' The loop runs Count − 1 times and always removes row 0, so it keeps only the
                ' last row, the new-row placeholder. With 4 rows it removes 3.
                For conta = 0 To DataGridView1.Rows.Count - 1 - 1
                    DataGridView1.Rows.RemoveAt(0)
                Next
            End If

            calcular()
        End If


    End Sub

    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox2.Enter

    End Sub
End Class
