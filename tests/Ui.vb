Imports System.Collections.Concurrent
Imports System.Reflection
Imports System.Threading
Imports _100_Mexicanos.My

''' <summary>
''' Runs every test step on one UI thread, as the program does, and closes message boxes as a user
''' would, by clicking their button.
''' </summary>
Friend Module Ui
    Private ReadOnly Trabajos As New BlockingCollection(Of Action)
    Private ReadOnly Hilo As Thread = Arrancar()
    Friend Mensajes As New List(Of String)
    Private Cerrador As Windows.Forms.Timer

    ' Set by a test that ends the program: its thread's message queue has quit, so the next steps
    ' run on a new UI thread.
    Friend HiloTerminado As Boolean

    Private Function Arrancar() As Thread
        Dim t As New Thread(Sub()
                                For Each trabajo In Trabajos.GetConsumingEnumerable()
                                    trabajo()
                                    If HiloTerminado Then
                                        HiloTerminado = False
                                        Cerrador = Nothing
                                        Arrancar()
                                        Exit For
                                    End If
                                Next
                            End Sub)
        t.IsBackground = True
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        Return t
    End Function

    Friend Sub Run(paso As Action)
        Dim fallo As Exception = Nothing
        Dim listo As New ManualResetEventSlim()
        Trabajos.Add(Sub()
                         Try
                             If Cerrador Is Nothing Then
                                 Cerrador = New Windows.Forms.Timer With {.Interval = 50}
                                 AddHandler Cerrador.Tick, AddressOf Cerrar_Mensajes
                                 Cerrador.Start()
                             End If
                             paso()
                         Catch ex As Exception
                             fallo = ex
                         Finally
                             listo.Set()
                         End Try
                     End Sub)
        listo.Wait()
        If fallo IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(fallo).Throw()
    End Sub

    ' Clicks the button of each open message box and keeps its text.
    Private Sub Cerrar_Mensajes(sender As Object, e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible Then
                Mensajes.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                f.Controls.OfType(Of Button)().First().PerformClick()
            End If
        Next
    End Sub

    ''' <summary>Fires one tick of a form's timer, as its interval elapsing would.</summary>
    Friend Sub Tick(t As Windows.Forms.Timer)
        GetType(Windows.Forms.Timer).GetMethod("OnTick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(t, {EventArgs.Empty})
    End Sub

    ''' <summary>Lets the message loop run until the condition holds or the time is up.</summary>
    Friend Function Hasta(condicion As Func(Of Boolean), Optional ms As Integer = 5000) As Boolean
        Dim fin = Date.Now.AddMilliseconds(ms)
        Do Until condicion() OrElse Date.Now > fin
            Application.DoEvents()
            Thread.Sleep(5)
        Loop
        Return condicion()
    End Function

    ''' <summary>
    ''' Closes what is open, then opens the board and, through its "+" button, the panel, whose
    ''' trial greeting is closed by its button.
    ''' </summary>
    Friend Sub Abrir()
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Close()
        Next
        MyProject.Forms.Form1.Show()
        Mensajes.Clear()
        MyProject.Forms.Form1.Btn_Plus.PerformClick()
        Hasta(Function() MyProject.Forms.Form4.Visible)
        If PrimerSaludo Is Nothing Then
            PrimerSaludo = Mensajes(0)
            PrimeraCaducidad = MySettings.Default.fechaCaducidad
        End If
    End Sub

    ' The greeting and the expiry of the run's first opening of the panel.
    Friend PrimerSaludo As String
    Friend PrimeraCaducidad As Date
    Friend ReadOnly Inicio As Date = Date.Now

    ''' <summary>Stores 20 questions, P1 to P20, whose answers N.1 to N.5 give 40, 25, 15, 12 and 8.</summary>
    Friend Sub Llenar()
        For n As Integer = 1 To 20
            MySettings.Default("Pregunta" & n) = "P" & n
            For r As Integer = 1 To 5
                MySettings.Default("Pregunta" & n & "_Rta" & r) = "R" & n & "." & r
                MySettings.Default("Pregunta" & n & "_Rta" & r & "_Ptos") = {40, 25, 15, 12, 8}(r - 1)
            Next
        Next
    End Sub

    Friend Function Abierto(Of T As Form)() As Boolean
        Return Application.OpenForms.OfType(Of T).Any(Function(f) f.Visible)
    End Function
End Module
