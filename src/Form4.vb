' Declares the designer half of a Windows Forms form: nineteen buttons, one label, eighteen timers
' and an Integer field. All controls and timers are WithEvents, so handlers with Handles clauses
' attach whenever InitializeComponent assigns them. Disposal frees the components container, then
' lets the base Form finish.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form4
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Assigning a new control to one of these WithEvents fields moves its Handles-bound handlers
    ''' from the old control to the new one.
    ''' </summary>
    Friend WithEvents Btn_Puntaje As Button
    Friend WithEvents Btn_Risas As Button
    Friend WithEvents Btn_Aplausos As Button
    Friend WithEvents Light_Right As Button
    Friend WithEvents Light_Left As Button
    Friend WithEvents Btn_Salir As Button
    Friend WithEvents Btn_Error1 As Button
    Friend WithEvents Btn_Start As Button
    Friend WithEvents Btn_Right As Button
    Friend WithEvents Btn_Left As Button
    Friend WithEvents Btn_Forward As Button
    Friend WithEvents Btn_Answer5 As Button
    Friend WithEvents Btn_Answer4 As Button
    Friend WithEvents Btn_Answer3 As Button
    Friend WithEvents Btn_Answer2 As Button
    Friend WithEvents Btn_Answer1 As Button
    Friend WithEvents Btn_Plus As Button
    Friend WithEvents Btn_Back As Button
    Friend WithEvents Btn_Configuracion As Button
    Friend WithEvents Label_Pregunta As Label
    Friend WithEvents Error1 As Timer
    Friend WithEvents Error2 As Timer
    Friend WithEvents Error3 As Timer
    Friend WithEvents Timer_Error_Stop As Timer
    Friend WithEvents Timer_Rondas As Timer
    Friend WithEvents Timer_Stop As Timer
    Friend WithEvents Error3_Campana As Timer
    Friend WithEvents Timer_Termina As Timer
    Friend WithEvents Timer_Completado As Timer
    Friend WithEvents Timer_Campana As Timer
    Friend WithEvents Timer1 As Timer
    Friend WithEvents Timer_Win As Timer
    Friend WithEvents Timer_Win_Off As Timer
    Friend WithEvents Timer_Resize1 As Timer
    Friend WithEvents Timer_Resize2 As Timer
    Friend WithEvents Timer_Resize3 As Timer
    Friend WithEvents Timer_Resize4 As Timer
    Friend WithEvents Timer_Resize5 As Timer

    ''' <summary>
    ''' As an instance Integer field, Suma starts at zero for each new form and is not shared
    ''' between forms.
    ''' </summary>
    Dim Suma As Integer

    ''' <summary>
    ''' Every WithEvents control and timer above is Nothing until InitializeComponent assigns it, so
    ''' no handler can use them before that call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes MyBase.Dispose run even if disposing the container throws.
        Try
            ' When disposing is False, other managed objects are left alone and only the base
            ' cleanup runs.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
