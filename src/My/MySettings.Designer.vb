Namespace My
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "15.9.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
        
#Region "My.Settings Auto-Save Functionality"
#If _MyType = "WindowsForms" Then
    Private Shared addedHandler As Boolean

    Private Shared addedHandlerLockObject As New Object

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Shared Sub AutoSaveSettings(sender As Global.System.Object, e As Global.System.EventArgs)
        If My.Application.SaveMySettingsOnExit Then
            My.Settings.Save()
        End If
    End Sub
#End If
#End Region
        
        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                
#If _MyType = "WindowsForms" Then
               If Not addedHandler Then
                    SyncLock addedHandlerLockObject
                        If Not addedHandler Then
                            AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                            addedHandler = True
                        End If
                    End SyncLock
                End If
#End If
                Return defaultInstance
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100 Mexicanos Dijeron")>  _
        Public Property Title() As String
            Get
                Return CType(Me("Title"),String)
            End Get
            Set
                Me("Title") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta1() As String
            Get
                Return CType(Me("Pregunta1"),String)
            End Get
            Set
                Me("Pregunta1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta2() As String
            Get
                Return CType(Me("Pregunta2"),String)
            End Get
            Set
                Me("Pregunta2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta3() As String
            Get
                Return CType(Me("Pregunta3"),String)
            End Get
            Set
                Me("Pregunta3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta4() As String
            Get
                Return CType(Me("Pregunta4"),String)
            End Get
            Set
                Me("Pregunta4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta5() As String
            Get
                Return CType(Me("Pregunta5"),String)
            End Get
            Set
                Me("Pregunta5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta6() As String
            Get
                Return CType(Me("Pregunta6"),String)
            End Get
            Set
                Me("Pregunta6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta7() As String
            Get
                Return CType(Me("Pregunta7"),String)
            End Get
            Set
                Me("Pregunta7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta8() As String
            Get
                Return CType(Me("Pregunta8"),String)
            End Get
            Set
                Me("Pregunta8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta9() As String
            Get
                Return CType(Me("Pregunta9"),String)
            End Get
            Set
                Me("Pregunta9") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta10() As String
            Get
                Return CType(Me("Pregunta10"),String)
            End Get
            Set
                Me("Pregunta10") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta12() As String
            Get
                Return CType(Me("Pregunta12"),String)
            End Get
            Set
                Me("Pregunta12") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta13() As String
            Get
                Return CType(Me("Pregunta13"),String)
            End Get
            Set
                Me("Pregunta13") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta14() As String
            Get
                Return CType(Me("Pregunta14"),String)
            End Get
            Set
                Me("Pregunta14") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta15() As String
            Get
                Return CType(Me("Pregunta15"),String)
            End Get
            Set
                Me("Pregunta15") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta16() As String
            Get
                Return CType(Me("Pregunta16"),String)
            End Get
            Set
                Me("Pregunta16") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta17() As String
            Get
                Return CType(Me("Pregunta17"),String)
            End Get
            Set
                Me("Pregunta17") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta18() As String
            Get
                Return CType(Me("Pregunta18"),String)
            End Get
            Set
                Me("Pregunta18") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta19() As String
            Get
                Return CType(Me("Pregunta19"),String)
            End Get
            Set
                Me("Pregunta19") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta20() As String
            Get
                Return CType(Me("Pregunta20"),String)
            End Get
            Set
                Me("Pregunta20") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta1_Rta1() As String
            Get
                Return CType(Me("Pregunta1_Rta1"),String)
            End Get
            Set
                Me("Pregunta1_Rta1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta1_Rta2() As String
            Get
                Return CType(Me("Pregunta1_Rta2"),String)
            End Get
            Set
                Me("Pregunta1_Rta2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta1_Rta3() As String
            Get
                Return CType(Me("Pregunta1_Rta3"),String)
            End Get
            Set
                Me("Pregunta1_Rta3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta1_Rta4() As String
            Get
                Return CType(Me("Pregunta1_Rta4"),String)
            End Get
            Set
                Me("Pregunta1_Rta4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta1_Rta5() As String
            Get
                Return CType(Me("Pregunta1_Rta5"),String)
            End Get
            Set
                Me("Pregunta1_Rta5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta2_Rta1() As String
            Get
                Return CType(Me("Pregunta2_Rta1"),String)
            End Get
            Set
                Me("Pregunta2_Rta1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta2_Rta2() As String
            Get
                Return CType(Me("Pregunta2_Rta2"),String)
            End Get
            Set
                Me("Pregunta2_Rta2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta2_Rta3() As String
            Get
                Return CType(Me("Pregunta2_Rta3"),String)
            End Get
            Set
                Me("Pregunta2_Rta3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta2_Rta4() As String
            Get
                Return CType(Me("Pregunta2_Rta4"),String)
            End Get
            Set
                Me("Pregunta2_Rta4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta2_Rta5() As String
            Get
                Return CType(Me("Pregunta2_Rta5"),String)
            End Get
            Set
                Me("Pregunta2_Rta5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta3_Rta1() As String
            Get
                Return CType(Me("Pregunta3_Rta1"),String)
            End Get
            Set
                Me("Pregunta3_Rta1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta3_Rta2() As String
            Get
                Return CType(Me("Pregunta3_Rta2"),String)
            End Get
            Set
                Me("Pregunta3_Rta2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta3_Rta3() As String
            Get
                Return CType(Me("Pregunta3_Rta3"),String)
            End Get
            Set
                Me("Pregunta3_Rta3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta3_Rta4() As String
            Get
                Return CType(Me("Pregunta3_Rta4"),String)
            End Get
            Set
                Me("Pregunta3_Rta4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta3_Rta5() As String
            Get
                Return CType(Me("Pregunta3_Rta5"),String)
            End Get
            Set
                Me("Pregunta3_Rta5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta4_Rta1() As String
            Get
                Return CType(Me("Pregunta4_Rta1"),String)
            End Get
            Set
                Me("Pregunta4_Rta1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta4_Rta2() As String
            Get
                Return CType(Me("Pregunta4_Rta2"),String)
            End Get
            Set
                Me("Pregunta4_Rta2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta4_Rta3() As String
            Get
                Return CType(Me("Pregunta4_Rta3"),String)
            End Get
            Set
                Me("Pregunta4_Rta3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta4_Rta4() As String
            Get
                Return CType(Me("Pregunta4_Rta4"),String)
            End Get
            Set
                Me("Pregunta4_Rta4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta4_Rta5() As String
            Get
                Return CType(Me("Pregunta4_Rta5"),String)
            End Get
            Set
                Me("Pregunta4_Rta5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta6_Rta1() As String
            Get
                Return CType(Me("Pregunta6_Rta1"),String)
            End Get
            Set
                Me("Pregunta6_Rta1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta6_Rta2() As String
            Get
                Return CType(Me("Pregunta6_Rta2"),String)
            End Get
            Set
                Me("Pregunta6_Rta2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta6_Rta3() As String
            Get
                Return CType(Me("Pregunta6_Rta3"),String)
            End Get
            Set
                Me("Pregunta6_Rta3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta6_Rta4() As String
            Get
                Return CType(Me("Pregunta6_Rta4"),String)
            End Get
            Set
                Me("Pregunta6_Rta4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta6_Rta5() As String
            Get
                Return CType(Me("Pregunta6_Rta5"),String)
            End Get
            Set
                Me("Pregunta6_Rta5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta7_Rta1() As String
            Get
                Return CType(Me("Pregunta7_Rta1"),String)
            End Get
            Set
                Me("Pregunta7_Rta1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta7_Rta2() As String
            Get
                Return CType(Me("Pregunta7_Rta2"),String)
            End Get
            Set
                Me("Pregunta7_Rta2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta7_Rta3() As String
            Get
                Return CType(Me("Pregunta7_Rta3"),String)
            End Get
            Set
                Me("Pregunta7_Rta3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta7_Rta4() As String
            Get
                Return CType(Me("Pregunta7_Rta4"),String)
            End Get
            Set
                Me("Pregunta7_Rta4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta7_Rta5() As String
            Get
                Return CType(Me("Pregunta7_Rta5"),String)
            End Get
            Set
                Me("Pregunta7_Rta5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta8_Rta1() As String
            Get
                Return CType(Me("Pregunta8_Rta1"),String)
            End Get
            Set
                Me("Pregunta8_Rta1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta8_Rta2() As String
            Get
                Return CType(Me("Pregunta8_Rta2"),String)
            End Get
            Set
                Me("Pregunta8_Rta2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta8_Rta3() As String
            Get
                Return CType(Me("Pregunta8_Rta3"),String)
            End Get
            Set
                Me("Pregunta8_Rta3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta8_Rta4() As String
            Get
                Return CType(Me("Pregunta8_Rta4"),String)
            End Get
            Set
                Me("Pregunta8_Rta4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta8_Rta5() As String
            Get
                Return CType(Me("Pregunta8_Rta5"),String)
            End Get
            Set
                Me("Pregunta8_Rta5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta9_Rta1() As String
            Get
                Return CType(Me("Pregunta9_Rta1"),String)
            End Get
            Set
                Me("Pregunta9_Rta1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta9_Rta2() As String
            Get
                Return CType(Me("Pregunta9_Rta2"),String)
            End Get
            Set
                Me("Pregunta9_Rta2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta9_Rta3() As String
            Get
                Return CType(Me("Pregunta9_Rta3"),String)
            End Get
            Set
                Me("Pregunta9_Rta3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta9_Rta4() As String
            Get
                Return CType(Me("Pregunta9_Rta4"),String)
            End Get
            Set
                Me("Pregunta9_Rta4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta9_Rta5() As String
            Get
                Return CType(Me("Pregunta9_Rta5"),String)
            End Get
            Set
                Me("Pregunta9_Rta5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta10_Rta1() As String
            Get
                Return CType(Me("Pregunta10_Rta1"),String)
            End Get
            Set
                Me("Pregunta10_Rta1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta10_Rta2() As String
            Get
                Return CType(Me("Pregunta10_Rta2"),String)
            End Get
            Set
                Me("Pregunta10_Rta2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta10_Rta3() As String
            Get
                Return CType(Me("Pregunta10_Rta3"),String)
            End Get
            Set
                Me("Pregunta10_Rta3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta10_Rta4() As String
            Get
                Return CType(Me("Pregunta10_Rta4"),String)
            End Get
            Set
                Me("Pregunta10_Rta4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta10_Rta5() As String
            Get
                Return CType(Me("Pregunta10_Rta5"),String)
            End Get
            Set
                Me("Pregunta10_Rta5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta11_Rta1() As String
            Get
                Return CType(Me("Pregunta11_Rta1"),String)
            End Get
            Set
                Me("Pregunta11_Rta1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta11_Rta2() As String
            Get
                Return CType(Me("Pregunta11_Rta2"),String)
            End Get
            Set
                Me("Pregunta11_Rta2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta11_Rta3() As String
            Get
                Return CType(Me("Pregunta11_Rta3"),String)
            End Get
            Set
                Me("Pregunta11_Rta3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta11_Rta4() As String
            Get
                Return CType(Me("Pregunta11_Rta4"),String)
            End Get
            Set
                Me("Pregunta11_Rta4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta11_Rta5() As String
            Get
                Return CType(Me("Pregunta11_Rta5"),String)
            End Get
            Set
                Me("Pregunta11_Rta5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta12_Rta1() As String
            Get
                Return CType(Me("Pregunta12_Rta1"),String)
            End Get
            Set
                Me("Pregunta12_Rta1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta12_Rta2() As String
            Get
                Return CType(Me("Pregunta12_Rta2"),String)
            End Get
            Set
                Me("Pregunta12_Rta2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta12_Rta3() As String
            Get
                Return CType(Me("Pregunta12_Rta3"),String)
            End Get
            Set
                Me("Pregunta12_Rta3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta12_Rta4() As String
            Get
                Return CType(Me("Pregunta12_Rta4"),String)
            End Get
            Set
                Me("Pregunta12_Rta4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta12_Rta5() As String
            Get
                Return CType(Me("Pregunta12_Rta5"),String)
            End Get
            Set
                Me("Pregunta12_Rta5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta13_Rta1() As String
            Get
                Return CType(Me("Pregunta13_Rta1"),String)
            End Get
            Set
                Me("Pregunta13_Rta1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta13_Rta2() As String
            Get
                Return CType(Me("Pregunta13_Rta2"),String)
            End Get
            Set
                Me("Pregunta13_Rta2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta13_Rta3() As String
            Get
                Return CType(Me("Pregunta13_Rta3"),String)
            End Get
            Set
                Me("Pregunta13_Rta3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta13_Rta4() As String
            Get
                Return CType(Me("Pregunta13_Rta4"),String)
            End Get
            Set
                Me("Pregunta13_Rta4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta13_Rta5() As String
            Get
                Return CType(Me("Pregunta13_Rta5"),String)
            End Get
            Set
                Me("Pregunta13_Rta5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta14_Rta1() As String
            Get
                Return CType(Me("Pregunta14_Rta1"),String)
            End Get
            Set
                Me("Pregunta14_Rta1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta14_Rta2() As String
            Get
                Return CType(Me("Pregunta14_Rta2"),String)
            End Get
            Set
                Me("Pregunta14_Rta2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta14_Rta3() As String
            Get
                Return CType(Me("Pregunta14_Rta3"),String)
            End Get
            Set
                Me("Pregunta14_Rta3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta14_Rta4() As String
            Get
                Return CType(Me("Pregunta14_Rta4"),String)
            End Get
            Set
                Me("Pregunta14_Rta4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta14_Rta5() As String
            Get
                Return CType(Me("Pregunta14_Rta5"),String)
            End Get
            Set
                Me("Pregunta14_Rta5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta15_Rta1() As String
            Get
                Return CType(Me("Pregunta15_Rta1"),String)
            End Get
            Set
                Me("Pregunta15_Rta1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta15_Rta2() As String
            Get
                Return CType(Me("Pregunta15_Rta2"),String)
            End Get
            Set
                Me("Pregunta15_Rta2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta15_Rta3() As String
            Get
                Return CType(Me("Pregunta15_Rta3"),String)
            End Get
            Set
                Me("Pregunta15_Rta3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta15_Rta4() As String
            Get
                Return CType(Me("Pregunta15_Rta4"),String)
            End Get
            Set
                Me("Pregunta15_Rta4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta15_Rta5() As String
            Get
                Return CType(Me("Pregunta15_Rta5"),String)
            End Get
            Set
                Me("Pregunta15_Rta5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta16_Rta1() As String
            Get
                Return CType(Me("Pregunta16_Rta1"),String)
            End Get
            Set
                Me("Pregunta16_Rta1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta16_Rta2() As String
            Get
                Return CType(Me("Pregunta16_Rta2"),String)
            End Get
            Set
                Me("Pregunta16_Rta2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta16_Rta3() As String
            Get
                Return CType(Me("Pregunta16_Rta3"),String)
            End Get
            Set
                Me("Pregunta16_Rta3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta16_Rta4() As String
            Get
                Return CType(Me("Pregunta16_Rta4"),String)
            End Get
            Set
                Me("Pregunta16_Rta4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta16_Rta5() As String
            Get
                Return CType(Me("Pregunta16_Rta5"),String)
            End Get
            Set
                Me("Pregunta16_Rta5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta17_Rta1() As String
            Get
                Return CType(Me("Pregunta17_Rta1"),String)
            End Get
            Set
                Me("Pregunta17_Rta1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta17_Rta2() As String
            Get
                Return CType(Me("Pregunta17_Rta2"),String)
            End Get
            Set
                Me("Pregunta17_Rta2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta17_Rta3() As String
            Get
                Return CType(Me("Pregunta17_Rta3"),String)
            End Get
            Set
                Me("Pregunta17_Rta3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta17_Rta4() As String
            Get
                Return CType(Me("Pregunta17_Rta4"),String)
            End Get
            Set
                Me("Pregunta17_Rta4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta17_Rta5() As String
            Get
                Return CType(Me("Pregunta17_Rta5"),String)
            End Get
            Set
                Me("Pregunta17_Rta5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta18_Rta1() As String
            Get
                Return CType(Me("Pregunta18_Rta1"),String)
            End Get
            Set
                Me("Pregunta18_Rta1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta18_Rta2() As String
            Get
                Return CType(Me("Pregunta18_Rta2"),String)
            End Get
            Set
                Me("Pregunta18_Rta2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta18_Rta3() As String
            Get
                Return CType(Me("Pregunta18_Rta3"),String)
            End Get
            Set
                Me("Pregunta18_Rta3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta18_Rta4() As String
            Get
                Return CType(Me("Pregunta18_Rta4"),String)
            End Get
            Set
                Me("Pregunta18_Rta4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta18_Rta5() As String
            Get
                Return CType(Me("Pregunta18_Rta5"),String)
            End Get
            Set
                Me("Pregunta18_Rta5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta19_Rta1() As String
            Get
                Return CType(Me("Pregunta19_Rta1"),String)
            End Get
            Set
                Me("Pregunta19_Rta1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta19_Rta2() As String
            Get
                Return CType(Me("Pregunta19_Rta2"),String)
            End Get
            Set
                Me("Pregunta19_Rta2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta19_Rta3() As String
            Get
                Return CType(Me("Pregunta19_Rta3"),String)
            End Get
            Set
                Me("Pregunta19_Rta3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta19_Rta4() As String
            Get
                Return CType(Me("Pregunta19_Rta4"),String)
            End Get
            Set
                Me("Pregunta19_Rta4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta19_Rta5() As String
            Get
                Return CType(Me("Pregunta19_Rta5"),String)
            End Get
            Set
                Me("Pregunta19_Rta5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta20_Rta1() As String
            Get
                Return CType(Me("Pregunta20_Rta1"),String)
            End Get
            Set
                Me("Pregunta20_Rta1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta20_Rta2() As String
            Get
                Return CType(Me("Pregunta20_Rta2"),String)
            End Get
            Set
                Me("Pregunta20_Rta2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta20_Rta3() As String
            Get
                Return CType(Me("Pregunta20_Rta3"),String)
            End Get
            Set
                Me("Pregunta20_Rta3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta20_Rta4() As String
            Get
                Return CType(Me("Pregunta20_Rta4"),String)
            End Get
            Set
                Me("Pregunta20_Rta4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta20_Rta5() As String
            Get
                Return CType(Me("Pregunta20_Rta5"),String)
            End Get
            Set
                Me("Pregunta20_Rta5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta1_Rta1_Ptos() As Integer
            Get
                Return CType(Me("Pregunta1_Rta1_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta1_Rta1_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta1_Rta2_Ptos() As Integer
            Get
                Return CType(Me("Pregunta1_Rta2_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta1_Rta2_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta1_Rta3_Ptos() As Integer
            Get
                Return CType(Me("Pregunta1_Rta3_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta1_Rta3_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta1_Rta4_Ptos() As Integer
            Get
                Return CType(Me("Pregunta1_Rta4_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta1_Rta4_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta1_Rta5_Ptos() As Integer
            Get
                Return CType(Me("Pregunta1_Rta5_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta1_Rta5_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta2_Rta1_Ptos() As Integer
            Get
                Return CType(Me("Pregunta2_Rta1_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta2_Rta1_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta2_Rta2_Ptos() As Integer
            Get
                Return CType(Me("Pregunta2_Rta2_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta2_Rta2_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta2_Rta3_Ptos() As Integer
            Get
                Return CType(Me("Pregunta2_Rta3_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta2_Rta3_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta2_Rta4_Ptos() As Integer
            Get
                Return CType(Me("Pregunta2_Rta4_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta2_Rta4_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta2_Rta5_Ptos() As Integer
            Get
                Return CType(Me("Pregunta2_Rta5_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta2_Rta5_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta3_Rta1_Ptos() As Integer
            Get
                Return CType(Me("Pregunta3_Rta1_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta3_Rta1_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta3_Rta2_Ptos() As Integer
            Get
                Return CType(Me("Pregunta3_Rta2_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta3_Rta2_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta3_Rta3_Ptos() As Integer
            Get
                Return CType(Me("Pregunta3_Rta3_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta3_Rta3_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta3_Rta4_Ptos() As Integer
            Get
                Return CType(Me("Pregunta3_Rta4_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta3_Rta4_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta3_Rta5_Ptos() As Integer
            Get
                Return CType(Me("Pregunta3_Rta5_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta3_Rta5_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta4_Rta1_Ptos() As Integer
            Get
                Return CType(Me("Pregunta4_Rta1_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta4_Rta1_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta4_Rta2_Ptos() As Integer
            Get
                Return CType(Me("Pregunta4_Rta2_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta4_Rta2_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta4_Rta3_Ptos() As Integer
            Get
                Return CType(Me("Pregunta4_Rta3_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta4_Rta3_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta4_Rta4_Ptos() As Integer
            Get
                Return CType(Me("Pregunta4_Rta4_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta4_Rta4_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta4_Rta5_Ptos() As Integer
            Get
                Return CType(Me("Pregunta4_Rta5_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta4_Rta5_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta5_Rta1_Ptos() As Integer
            Get
                Return CType(Me("Pregunta5_Rta1_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta5_Rta1_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta5_Rta2_Ptos() As Integer
            Get
                Return CType(Me("Pregunta5_Rta2_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta5_Rta2_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta5_Rta3_Ptos() As Integer
            Get
                Return CType(Me("Pregunta5_Rta3_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta5_Rta3_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta5_Rta4_Ptos() As Integer
            Get
                Return CType(Me("Pregunta5_Rta4_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta5_Rta4_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta5_Rta5_Ptos() As Integer
            Get
                Return CType(Me("Pregunta5_Rta5_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta5_Rta5_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta6_Rta1_Ptos() As Integer
            Get
                Return CType(Me("Pregunta6_Rta1_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta6_Rta1_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta6_Rta2_Ptos() As Integer
            Get
                Return CType(Me("Pregunta6_Rta2_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta6_Rta2_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta6_Rta3_Ptos() As Integer
            Get
                Return CType(Me("Pregunta6_Rta3_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta6_Rta3_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta6_Rta4_Ptos() As Integer
            Get
                Return CType(Me("Pregunta6_Rta4_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta6_Rta4_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta6_Rta5_Ptos() As Integer
            Get
                Return CType(Me("Pregunta6_Rta5_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta6_Rta5_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta7_Rta1_Ptos() As Integer
            Get
                Return CType(Me("Pregunta7_Rta1_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta7_Rta1_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta7_Rta2_Ptos() As Integer
            Get
                Return CType(Me("Pregunta7_Rta2_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta7_Rta2_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta7_Rta3_Ptos() As Integer
            Get
                Return CType(Me("Pregunta7_Rta3_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta7_Rta3_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta7_Rta4_Ptos() As Integer
            Get
                Return CType(Me("Pregunta7_Rta4_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta7_Rta4_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta7_Rta5_Ptos() As Integer
            Get
                Return CType(Me("Pregunta7_Rta5_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta7_Rta5_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta8_Rta1_Ptos() As Integer
            Get
                Return CType(Me("Pregunta8_Rta1_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta8_Rta1_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta8_Rta2_Ptos() As Integer
            Get
                Return CType(Me("Pregunta8_Rta2_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta8_Rta2_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta8_Rta3_Ptos() As Integer
            Get
                Return CType(Me("Pregunta8_Rta3_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta8_Rta3_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta8_Rta4_Ptos() As Integer
            Get
                Return CType(Me("Pregunta8_Rta4_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta8_Rta4_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta8_Rta5_Ptos() As Integer
            Get
                Return CType(Me("Pregunta8_Rta5_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta8_Rta5_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta9_Rta1_Ptos() As Integer
            Get
                Return CType(Me("Pregunta9_Rta1_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta9_Rta1_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta9_Rta2_Ptos() As Integer
            Get
                Return CType(Me("Pregunta9_Rta2_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta9_Rta2_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta9_Rta3_Ptos() As Integer
            Get
                Return CType(Me("Pregunta9_Rta3_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta9_Rta3_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta9_Rta4_Ptos() As Integer
            Get
                Return CType(Me("Pregunta9_Rta4_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta9_Rta4_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta9_Rta5_Ptos() As Integer
            Get
                Return CType(Me("Pregunta9_Rta5_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta9_Rta5_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta10_Rta1_Ptos() As Integer
            Get
                Return CType(Me("Pregunta10_Rta1_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta10_Rta1_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta10_Rta2_Ptos() As Integer
            Get
                Return CType(Me("Pregunta10_Rta2_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta10_Rta2_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta10_Rta3_Ptos() As Integer
            Get
                Return CType(Me("Pregunta10_Rta3_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta10_Rta3_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta10_Rta4_Ptos() As Integer
            Get
                Return CType(Me("Pregunta10_Rta4_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta10_Rta4_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta10_Rta5_Ptos() As Integer
            Get
                Return CType(Me("Pregunta10_Rta5_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta10_Rta5_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta11_Rta1_Ptos() As Integer
            Get
                Return CType(Me("Pregunta11_Rta1_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta11_Rta1_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta11_Rta2_Ptos() As Integer
            Get
                Return CType(Me("Pregunta11_Rta2_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta11_Rta2_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta11_Rta3_Ptos() As Integer
            Get
                Return CType(Me("Pregunta11_Rta3_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta11_Rta3_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta11_Rta4_Ptos() As Integer
            Get
                Return CType(Me("Pregunta11_Rta4_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta11_Rta4_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta11_Rta5_Ptos() As Integer
            Get
                Return CType(Me("Pregunta11_Rta5_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta11_Rta5_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta12_Rta1_Ptos() As Integer
            Get
                Return CType(Me("Pregunta12_Rta1_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta12_Rta1_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta12_Rta2_Ptos() As Integer
            Get
                Return CType(Me("Pregunta12_Rta2_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta12_Rta2_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta12_Rta3_Ptos() As Integer
            Get
                Return CType(Me("Pregunta12_Rta3_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta12_Rta3_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta12_Rta4_Ptos() As Integer
            Get
                Return CType(Me("Pregunta12_Rta4_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta12_Rta4_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta12_Rta5_Ptos() As Integer
            Get
                Return CType(Me("Pregunta12_Rta5_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta12_Rta5_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta13_Rta1_Ptos() As Integer
            Get
                Return CType(Me("Pregunta13_Rta1_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta13_Rta1_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta13_Rta2_Ptos() As Integer
            Get
                Return CType(Me("Pregunta13_Rta2_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta13_Rta2_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta13_Rta3_Ptos() As Integer
            Get
                Return CType(Me("Pregunta13_Rta3_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta13_Rta3_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta13_Rta4_Ptos() As Integer
            Get
                Return CType(Me("Pregunta13_Rta4_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta13_Rta4_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta13_Rta5_Ptos() As Integer
            Get
                Return CType(Me("Pregunta13_Rta5_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta13_Rta5_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta14_Rta1_Ptos() As Integer
            Get
                Return CType(Me("Pregunta14_Rta1_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta14_Rta1_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta14_Rta2_Ptos() As Integer
            Get
                Return CType(Me("Pregunta14_Rta2_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta14_Rta2_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta14_Rta3_Ptos() As Integer
            Get
                Return CType(Me("Pregunta14_Rta3_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta14_Rta3_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta14_Rta4_Ptos() As Integer
            Get
                Return CType(Me("Pregunta14_Rta4_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta14_Rta4_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta14_Rta5_Ptos() As Integer
            Get
                Return CType(Me("Pregunta14_Rta5_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta14_Rta5_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta15_Rta1_Ptos() As Integer
            Get
                Return CType(Me("Pregunta15_Rta1_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta15_Rta1_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta15_Rta2_Ptos() As Integer
            Get
                Return CType(Me("Pregunta15_Rta2_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta15_Rta2_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta15_Rta3_Ptos() As Integer
            Get
                Return CType(Me("Pregunta15_Rta3_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta15_Rta3_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta15_Rta4_Ptos() As Integer
            Get
                Return CType(Me("Pregunta15_Rta4_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta15_Rta4_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta15_Rta5_Ptos() As Integer
            Get
                Return CType(Me("Pregunta15_Rta5_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta15_Rta5_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta16_Rta1_Ptos() As Integer
            Get
                Return CType(Me("Pregunta16_Rta1_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta16_Rta1_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta16_Rta2_Ptos() As Integer
            Get
                Return CType(Me("Pregunta16_Rta2_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta16_Rta2_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta16_Rta3_Ptos() As Integer
            Get
                Return CType(Me("Pregunta16_Rta3_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta16_Rta3_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta16_Rta4_Ptos() As Integer
            Get
                Return CType(Me("Pregunta16_Rta4_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta16_Rta4_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta16_Rta5_Ptos() As Integer
            Get
                Return CType(Me("Pregunta16_Rta5_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta16_Rta5_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta17_Rta1_Ptos() As Integer
            Get
                Return CType(Me("Pregunta17_Rta1_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta17_Rta1_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta17_Rta2_Ptos() As Integer
            Get
                Return CType(Me("Pregunta17_Rta2_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta17_Rta2_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta17_Rta3_Ptos() As Integer
            Get
                Return CType(Me("Pregunta17_Rta3_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta17_Rta3_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta17_Rta4_Ptos() As Integer
            Get
                Return CType(Me("Pregunta17_Rta4_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta17_Rta4_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta17_Rta5_Ptos() As Integer
            Get
                Return CType(Me("Pregunta17_Rta5_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta17_Rta5_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta18_Rta1_Ptos() As Integer
            Get
                Return CType(Me("Pregunta18_Rta1_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta18_Rta1_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta18_Rta2_Ptos() As Integer
            Get
                Return CType(Me("Pregunta18_Rta2_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta18_Rta2_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta18_Rta3_Ptos() As Integer
            Get
                Return CType(Me("Pregunta18_Rta3_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta18_Rta3_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta18_Rta4_Ptos() As Integer
            Get
                Return CType(Me("Pregunta18_Rta4_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta18_Rta4_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta18_Rta5_Ptos() As Integer
            Get
                Return CType(Me("Pregunta18_Rta5_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta18_Rta5_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta19_Rta1_Ptos() As Integer
            Get
                Return CType(Me("Pregunta19_Rta1_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta19_Rta1_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta19_Rta2_Ptos() As Integer
            Get
                Return CType(Me("Pregunta19_Rta2_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta19_Rta2_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta19_Rta3_Ptos() As Integer
            Get
                Return CType(Me("Pregunta19_Rta3_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta19_Rta3_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta19_Rta4_Ptos() As Integer
            Get
                Return CType(Me("Pregunta19_Rta4_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta19_Rta4_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta19_Rta5_Ptos() As Integer
            Get
                Return CType(Me("Pregunta19_Rta5_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta19_Rta5_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta20_Rta1_Ptos() As Integer
            Get
                Return CType(Me("Pregunta20_Rta1_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta20_Rta1_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta20_Rta2_Ptos() As Integer
            Get
                Return CType(Me("Pregunta20_Rta2_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta20_Rta2_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta20_Rta3_Ptos() As Integer
            Get
                Return CType(Me("Pregunta20_Rta3_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta20_Rta3_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta20_Rta4_Ptos() As Integer
            Get
                Return CType(Me("Pregunta20_Rta4_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta20_Rta4_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Pregunta20_Rta5_Ptos() As Integer
            Get
                Return CType(Me("Pregunta20_Rta5_Ptos"),Integer)
            End Get
            Set
                Me("Pregunta20_Rta5_Ptos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta5_Rta1() As String
            Get
                Return CType(Me("Pregunta5_Rta1"),String)
            End Get
            Set
                Me("Pregunta5_Rta1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta5_Rta2() As String
            Get
                Return CType(Me("Pregunta5_Rta2"),String)
            End Get
            Set
                Me("Pregunta5_Rta2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta5_Rta3() As String
            Get
                Return CType(Me("Pregunta5_Rta3"),String)
            End Get
            Set
                Me("Pregunta5_Rta3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta5_Rta4() As String
            Get
                Return CType(Me("Pregunta5_Rta4"),String)
            End Get
            Set
                Me("Pregunta5_Rta4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta5_Rta5() As String
            Get
                Return CType(Me("Pregunta5_Rta5"),String)
            End Get
            Set
                Me("Pregunta5_Rta5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pregunta11() As String
            Get
                Return CType(Me("Pregunta11"),String)
            End Get
            Set
                Me("Pregunta11") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Total_Left() As Integer
            Get
                Return CType(Me("Total_Left"),Integer)
            End Get
            Set
                Me("Total_Left") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Total_Right() As Integer
            Get
                Return CType(Me("Total_Right"),Integer)
            End Get
            Set
                Me("Total_Right") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Total_Errores() As Integer
            Get
                Return CType(Me("Total_Errores"),Integer)
            End Get
            Set
                Me("Total_Errores") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Puntos_Asignados() As Integer
            Get
                Return CType(Me("Puntos_Asignados"),Integer)
            End Get
            Set
                Me("Puntos_Asignados") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Equipo1_Name() As String
            Get
                Return CType(Me("Equipo1_Name"),String)
            End Get
            Set
                Me("Equipo1_Name") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Equipo2_Name() As String
            Get
                Return CType(Me("Equipo2_Name"),String)
            End Get
            Set
                Me("Equipo2_Name") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Total_Head() As Integer
            Get
                Return CType(Me("Total_Head"),Integer)
            End Get
            Set
                Me("Total_Head") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Risas() As Integer
            Get
                Return CType(Me("Risas"),Integer)
            End Get
            Set
                Me("Risas") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property Turno() As Integer
            Get
                Return CType(Me("Turno"),Integer)
            End Get
            Set
                Me("Turno") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property Robo() As Integer
            Get
                Return CType(Me("Robo"),Integer)
            End Get
            Set
                Me("Robo") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Iniciar() As Integer
            Get
                Return CType(Me("Iniciar"),Integer)
            End Get
            Set
                Me("Iniciar") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ProductoRegistrado() As Boolean
            Get
                Return CType(Me("ProductoRegistrado"),Boolean)
            End Get
            Set
                Me("ProductoRegistrado") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Haingresado() As Boolean
            Get
                Return CType(Me("Haingresado"),Boolean)
            End Get
            Set
                Me("Haingresado") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fechaCaducidad() As Date
            Get
                Return CType(Me("fechaCaducidad"),Date)
            End Get
            Set
                Me("fechaCaducidad") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SERIAL_PLACEHOLDER")>  _
        Public Property Serial() As String
            Get
                Return CType(Me("Serial"),String)
            End Get
            Set
                Me("Serial") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Serial_Part1() As String
            Get
                Return CType(Me("Serial_Part1"),String)
            End Get
            Set
                Me("Serial_Part1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Serial_Part2() As String
            Get
                Return CType(Me("Serial_Part2"),String)
            End Get
            Set
                Me("Serial_Part2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Serial_Part3() As String
            Get
                Return CType(Me("Serial_Part3"),String)
            End Get
            Set
                Me("Serial_Part3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Serial_Part4() As String
            Get
                Return CType(Me("Serial_Part4"),String)
            End Get
            Set
                Me("Serial_Part4") = value
            End Set
        End Property
    End Class
End Namespace
