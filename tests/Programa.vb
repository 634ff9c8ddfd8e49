Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the program's forms on one UI thread, as the program does: My.Forms keeps one set of
''' default instances per thread. A Timer answers the modal dialogs that a step opens.
''' </summary>
Public NotInheritable Class Programa

    Private Shared ReadOnly Hilo As Control = CrearHilo()

    Private Shared Function CrearHilo() As Control
        Dim Marshal As Control = Nothing
        Dim Listo As New ManualResetEvent(False)
        Dim Ui As New Thread(Sub()
                                 Marshal = New Control()
                                 Dim Manejador As IntPtr = Marshal.Handle 'Invoke needs the handle
                                 Listo.Set()
                                 System.Windows.Forms.Application.Run()
                             End Sub)
        Ui.SetApartmentState(ApartmentState.STA)
        Ui.IsBackground = True
        Ui.Start()
        Listo.WaitOne()
        Return Marshal
    End Function

    ''' <summary>
    ''' The default instances of the UI thread; call it inside Ejecutar.
    ''' </summary>
    Friend Shared ReadOnly Property Formularios As Global.WindowsApplication1.My.MyProject.MyForms
        Get
            Return Global.WindowsApplication1.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' Runs Paso on the UI thread. Each modal dialog that opens meanwhile gets the next answer; one
    ''' more than the answers given, or one whose answer throws, is closed and fails the step.
    ''' </summary>
    Public Shared Sub Ejecutar(ByVal Paso As Action, ByVal ParamArray Respuestas() As Action(Of Form))
        Hilo.Invoke(Sub()
                        Dim Respondidas As Integer
                        Dim Abiertos As New List(Of Form) 'answered and still shown
                        Dim Fallo As Exception = Nothing
                        Dim Reloj As New System.Windows.Forms.Timer With {.Interval = 50}
                        AddHandler Reloj.Tick, Sub()
                                                   For Each f As Form In System.Windows.Forms.Application.OpenForms.Cast(Of Form).ToList()
                                                       If f.Modal AndAlso f.Visible AndAlso Not Abiertos.Contains(f) Then
                                                           Abiertos.Add(f)
                                                           AddHandler f.VisibleChanged, Sub() If Not f.Visible Then Abiertos.Remove(f)
                                                           Respondidas += 1
                                                           Dim Respuesta As Action(Of Form) = If(Respondidas <= Respuestas.Length, Respuestas(Respondidas - 1), Sub(x) x.Close())
                                                           ' Posted, not called: an answer that opens another dialog leaves the Timer free to answer it.
                                                           Hilo.BeginInvoke(Sub()
                                                                                Try
                                                                                    Respuesta(f)
                                                                                Catch ex As Exception
                                                                                    ' A failed answer closes its dialog, so that the step ends and fails.
                                                                                    Fallo = ex
                                                                                    f.Close()
                                                                                End Try
                                                                            End Sub)
                                                           Exit For
                                                       End If
                                                   Next
                                               End Sub
                        Reloj.Start()
                        Try
                            Paso()
                        Finally
                            Reloj.Dispose()
                        End Try
                        If Fallo IsNot Nothing Then Throw New Exception("A dialog's answer failed", Fallo)
                        Assert.Equal(Respuestas.Length, Respondidas)
                    End Sub)
    End Sub

    ''' <summary>
    ''' Keeps a message box's text (Mono holds it in a private field) and presses Boton.
    ''' </summary>
    Public Shared Function Mensaje(ByVal Textos As List(Of String), ByVal Boton As DialogResult) As Action(Of Form)
        Return Sub(f)
                   Dim Campo As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                   Textos.Add(If(Campo Is Nothing, f.Text, CStr(Campo.GetValue(f))))
                   f.DialogResult = Boton
               End Sub
    End Function

    ''' <summary>
    ''' A fresh main window, opened as the program opens it: Form1_Load shows the startup dialog,
    ''' whose Accept closes it.
    ''' </summary>
    Public Shared Function Iniciar() As L_Flow
        Dim Principal As L_Flow = Nothing
        Ejecutar(Sub()
                     Formularios.L_Flow.Dispose()
                     Principal = Formularios.L_Flow
                     Principal.Show()
                 End Sub,
                 Sub(f) CType(f, FormularioInicial).Button1.PerformClick())
        Return Principal
    End Function

    ''' <summary>
    ''' Water at 20 °C, 10 m3/h, 0.045 mm and 100 m: the check of PROJECT.md.
    ''' </summary>
    Public Shared Sub Agua(ByVal Principal As L_Flow)
        Principal.Q.Text = "10"
        Principal.Densidad.Text = "998.2"
        Principal.ViscosidadDinamica.Text = "0.001002"
        Principal.Rugosidad.Text = "0.045"
        Principal.Longitud.Text = "100"
        Principal.calcular()
    End Sub

End Class
