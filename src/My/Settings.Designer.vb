Option Strict On
Option Explicit On


Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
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
         Global.System.Configuration.DefaultSettingValueAttribute("192.168.23.51")>  _
        Public Property IPG1() As String
            Get
                Return CType(Me("IPG1"),String)
            End Get
            Set
                Me("IPG1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("192.168.23.52")>  _
        Public Property IPG2() As String
            Get
                Return CType(Me("IPG2"),String)
            End Get
            Set
                Me("IPG2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("192.168.23.53")>  _
        Public Property IPG3() As String
            Get
                Return CType(Me("IPG3"),String)
            End Get
            Set
                Me("IPG3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("192.168.23.54")>  _
        Public Property IPG4() As String
            Get
                Return CType(Me("IPG4"),String)
            End Get
            Set
                Me("IPG4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("192.168.23.55")>  _
        Public Property IPG5() As String
            Get
                Return CType(Me("IPG5"),String)
            End Get
            Set
                Me("IPG5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("192.168.23.56")>  _
        Public Property IPG6() As String
            Get
                Return CType(Me("IPG6"),String)
            End Get
            Set
                Me("IPG6") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("192.168.23.57")>  _
        Public Property IPG7() As String
            Get
                Return CType(Me("IPG7"),String)
            End Get
            Set
                Me("IPG7") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1937")>  _
        Public Property UDPPort() As Integer
            Get
                Return CType(Me("UDPPort"),Integer)
            End Get
            Set
                Me("UDPPort") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("192.168.23.51")>  _
        Public Property IPtoSend() As String
            Get
                Return CType(Me("IPtoSend"),String)
            End Get
            Set
                Me("IPtoSend") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property NoOfVFDG1() As Short
            Get
                Return CType(Me("NoOfVFDG1"),Short)
            End Get
            Set
                Me("NoOfVFDG1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property NoOfVFDG2() As Short
            Get
                Return CType(Me("NoOfVFDG2"),Short)
            End Get
            Set
                Me("NoOfVFDG2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property NoOfVFDG3() As Short
            Get
                Return CType(Me("NoOfVFDG3"),Short)
            End Get
            Set
                Me("NoOfVFDG3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property NoOfVFDG4() As Short
            Get
                Return CType(Me("NoOfVFDG4"),Short)
            End Get
            Set
                Me("NoOfVFDG4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property NoOfVFDG5() As Short
            Get
                Return CType(Me("NoOfVFDG5"),Short)
            End Get
            Set
                Me("NoOfVFDG5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property NoOfVFDG6() As Short
            Get
                Return CType(Me("NoOfVFDG6"),Short)
            End Get
            Set
                Me("NoOfVFDG6") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property NoOfVFDG7() As Short
            Get
                Return CType(Me("NoOfVFDG7"),Short)
            End Get
            Set
                Me("NoOfVFDG7") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property G1V1Freq() As Double
            Get
                Return CType(Me("G1V1Freq"),Double)
            End Get
            Set
                Me("G1V1Freq") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property G1V2Freq() As Double
            Get
                Return CType(Me("G1V2Freq"),Double)
            End Get
            Set
                Me("G1V2Freq") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property G1V3Freq() As Double
            Get
                Return CType(Me("G1V3Freq"),Double)
            End Get
            Set
                Me("G1V3Freq") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property G1V4Freq() As Double
            Get
                Return CType(Me("G1V4Freq"),Double)
            End Get
            Set
                Me("G1V4Freq") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property G1V5Freq() As Double
            Get
                Return CType(Me("G1V5Freq"),Double)
            End Get
            Set
                Me("G1V5Freq") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property G1V6Freq() As Double
            Get
                Return CType(Me("G1V6Freq"),Double)
            End Get
            Set
                Me("G1V6Freq") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property G1V7Freq() As Double
            Get
                Return CType(Me("G1V7Freq"),Double)
            End Get
            Set
                Me("G1V7Freq") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property G1V8Freq() As Double
            Get
                Return CType(Me("G1V8Freq"),Double)
            End Get
            Set
                Me("G1V8Freq") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property G2V1Freq() As Double
            Get
                Return CType(Me("G2V1Freq"),Double)
            End Get
            Set
                Me("G2V1Freq") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property G2V2Freq() As Double
            Get
                Return CType(Me("G2V2Freq"),Double)
            End Get
            Set
                Me("G2V2Freq") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property G2V3Freq() As Double
            Get
                Return CType(Me("G2V3Freq"),Double)
            End Get
            Set
                Me("G2V3Freq") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property G2V4Freq() As Double
            Get
                Return CType(Me("G2V4Freq"),Double)
            End Get
            Set
                Me("G2V4Freq") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property G2V5Freq() As Double
            Get
                Return CType(Me("G2V5Freq"),Double)
            End Get
            Set
                Me("G2V5Freq") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property G2V6Freq() As Double
            Get
                Return CType(Me("G2V6Freq"),Double)
            End Get
            Set
                Me("G2V6Freq") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property G2V7Freq() As Double
            Get
                Return CType(Me("G2V7Freq"),Double)
            End Get
            Set
                Me("G2V7Freq") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property G2V8Freq() As Double
            Get
                Return CType(Me("G2V8Freq"),Double)
            End Get
            Set
                Me("G2V8Freq") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property G3V1Freq() As Double
            Get
                Return CType(Me("G3V1Freq"),Double)
            End Get
            Set
                Me("G3V1Freq") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property G3V2Freq() As Double
            Get
                Return CType(Me("G3V2Freq"),Double)
            End Get
            Set
                Me("G3V2Freq") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property G3V3Freq() As Double
            Get
                Return CType(Me("G3V3Freq"),Double)
            End Get
            Set
                Me("G3V3Freq") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property G3V4Freq() As Double
            Get
                Return CType(Me("G3V4Freq"),Double)
            End Get
            Set
                Me("G3V4Freq") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property G3V5Freq() As Double
            Get
                Return CType(Me("G3V5Freq"),Double)
            End Get
            Set
                Me("G3V5Freq") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property G3V6Freq() As Double
            Get
                Return CType(Me("G3V6Freq"),Double)
            End Get
            Set
                Me("G3V6Freq") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property G3V7Freq() As Double
            Get
                Return CType(Me("G3V7Freq"),Double)
            End Get
            Set
                Me("G3V7Freq") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property G3V8Freq() As Double
            Get
                Return CType(Me("G3V8Freq"),Double)
            End Get
            Set
                Me("G3V8Freq") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property G4V1Freq() As Double
            Get
                Return CType(Me("G4V1Freq"),Double)
            End Get
            Set
                Me("G4V1Freq") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property G4V2Freq() As Double
            Get
                Return CType(Me("G4V2Freq"),Double)
            End Get
            Set
                Me("G4V2Freq") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property G4V3Freq() As Double
            Get
                Return CType(Me("G4V3Freq"),Double)
            End Get
            Set
                Me("G4V3Freq") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property G4V4Freq() As Double
            Get
                Return CType(Me("G4V4Freq"),Double)
            End Get
            Set
                Me("G4V4Freq") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property G4V5Freq() As Double
            Get
                Return CType(Me("G4V5Freq"),Double)
            End Get
            Set
                Me("G4V5Freq") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property G4V6Freq() As Double
            Get
                Return CType(Me("G4V6Freq"),Double)
            End Get
            Set
                Me("G4V6Freq") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property G4V7Freq() As Double
            Get
                Return CType(Me("G4V7Freq"),Double)
            End Get
            Set
                Me("G4V7Freq") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property G4V8Freq() As Double
            Get
                Return CType(Me("G4V8Freq"),Double)
            End Get
            Set
                Me("G4V8Freq") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property G5V1Freq() As Double
            Get
                Return CType(Me("G5V1Freq"),Double)
            End Get
            Set
                Me("G5V1Freq") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property G5V2Freq() As Double
            Get
                Return CType(Me("G5V2Freq"),Double)
            End Get
            Set
                Me("G5V2Freq") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property G5V3Freq() As Double
            Get
                Return CType(Me("G5V3Freq"),Double)
            End Get
            Set
                Me("G5V3Freq") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property G5V4Freq() As Double
            Get
                Return CType(Me("G5V4Freq"),Double)
            End Get
            Set
                Me("G5V4Freq") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property G5V5Freq() As Double
            Get
                Return CType(Me("G5V5Freq"),Double)
            End Get
            Set
                Me("G5V5Freq") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property G5V6Freq() As Double
            Get
                Return CType(Me("G5V6Freq"),Double)
            End Get
            Set
                Me("G5V6Freq") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property G5V7Freq() As Double
            Get
                Return CType(Me("G5V7Freq"),Double)
            End Get
            Set
                Me("G5V7Freq") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property G5V8Freq() As Double
            Get
                Return CType(Me("G5V8Freq"),Double)
            End Get
            Set
                Me("G5V8Freq") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property G6V1Freq() As Double
            Get
                Return CType(Me("G6V1Freq"),Double)
            End Get
            Set
                Me("G6V1Freq") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property G6V2Freq() As Double
            Get
                Return CType(Me("G6V2Freq"),Double)
            End Get
            Set
                Me("G6V2Freq") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property G6V3Freq() As Double
            Get
                Return CType(Me("G6V3Freq"),Double)
            End Get
            Set
                Me("G6V3Freq") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property G6V4Freq() As Double
            Get
                Return CType(Me("G6V4Freq"),Double)
            End Get
            Set
                Me("G6V4Freq") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property G6V5Freq() As Double
            Get
                Return CType(Me("G6V5Freq"),Double)
            End Get
            Set
                Me("G6V5Freq") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property G6V6Freq() As Double
            Get
                Return CType(Me("G6V6Freq"),Double)
            End Get
            Set
                Me("G6V6Freq") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property G6V7Freq() As Double
            Get
                Return CType(Me("G6V7Freq"),Double)
            End Get
            Set
                Me("G6V7Freq") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property G6V8Freq() As Double
            Get
                Return CType(Me("G6V8Freq"),Double)
            End Get
            Set
                Me("G6V8Freq") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property G7V1Freq() As Double
            Get
                Return CType(Me("G7V1Freq"),Double)
            End Get
            Set
                Me("G7V1Freq") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property G7V2Freq() As Double
            Get
                Return CType(Me("G7V2Freq"),Double)
            End Get
            Set
                Me("G7V2Freq") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property G7V3Freq() As Double
            Get
                Return CType(Me("G7V3Freq"),Double)
            End Get
            Set
                Me("G7V3Freq") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property G7V4Freq() As Double
            Get
                Return CType(Me("G7V4Freq"),Double)
            End Get
            Set
                Me("G7V4Freq") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property G7V5Freq() As Double
            Get
                Return CType(Me("G7V5Freq"),Double)
            End Get
            Set
                Me("G7V5Freq") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property G7V6Freq() As Double
            Get
                Return CType(Me("G7V6Freq"),Double)
            End Get
            Set
                Me("G7V6Freq") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property G7V7Freq() As Double
            Get
                Return CType(Me("G7V7Freq"),Double)
            End Get
            Set
                Me("G7V7Freq") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property G7V8Freq() As Double
            Get
                Return CType(Me("G7V8Freq"),Double)
            End Get
            Set
                Me("G7V8Freq") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.VFD_Controller.My.MySettings
            Get
                Return Global.VFD_Controller.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
