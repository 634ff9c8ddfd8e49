''' <summary>
''' Values shared by the forms. calcular resets and sets them on every recalculation; the graphs
''' and the transition-zone window read them.
''' </summary>
Public Module VariablesPublicas

    Public dens As Double 'Densidad (kg/m3)
    Public Vdin As Double 'Viscosidad dinámica (Pa·s)
    Public Vcin As Double 'Viscosidad cinemática (m2/s)
    Public Public_Q As Double 'Caudal (m3/h)
    Public Public_V As Double 'Velocidad (m/s)
    Public Public_diametro As Double 'Diámetro interior (mm)
    Public Public_Rugosidad As Double 'Rugosidad (mm)
    Public Public_Reynolds As Double
    Public Public_ffriccion As Double
    Public Public_PCargaMetro As Double 'mbar/m
    Public Public_PCargaAccesorios As Double 'Pérdida de carga total de los accesorios (m)
    Public Public_AdvertenciaZonacrítica As Boolean
    Public GraficoSeleccionado As Integer '1 diámetro, 2 caudal, 3 rugosidad, 4 viscosidad

End Module
