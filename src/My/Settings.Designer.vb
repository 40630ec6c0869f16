Option Strict On
Option Explicit On

Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "16.0.0.0"),  _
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
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property dCredits() As Double
            Get
                Return CType(Me("dCredits"),Double)
            End Get
            Set
                Me("dCredits") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property dTotalWon() As Double
            Get
                Return CType(Me("dTotalWon"),Double)
            End Get
            Set
                Me("dTotalWon") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property dTotalLost() As Double
            Get
                Return CType(Me("dTotalLost"),Double)
            End Get
            Set
                Me("dTotalLost") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property dTotalDealt() As Double
            Get
                Return CType(Me("dTotalDealt"),Double)
            End Get
            Set
                Me("dTotalDealt") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property dProgressiveMaxDWPoker() As Double
            Get
                Return CType(Me("dProgressiveMaxDWPoker"),Double)
            End Get
            Set
                Me("dProgressiveMaxDWPoker") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property dProgressiveMaxLPoker() As Double
            Get
                Return CType(Me("dProgressiveMaxLPoker"),Double)
            End Get
            Set
                Me("dProgressiveMaxLPoker") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property dProgressiveMaxLsPoker() As Double
            Get
                Return CType(Me("dProgressiveMaxLsPoker"),Double)
            End Get
            Set
                Me("dProgressiveMaxLsPoker") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property dProgressiveMaxNormalKeno() As Double
            Get
                Return CType(Me("dProgressiveMaxNormalKeno"),Double)
            End Get
            Set
                Me("dProgressiveMaxNormalKeno") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property dProgressiveMaxSuperBallKeno() As Double
            Get
                Return CType(Me("dProgressiveMaxSuperBallKeno"),Double)
            End Get
            Set
                Me("dProgressiveMaxSuperBallKeno") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property dProgressiveMinDWPoker() As Double
            Get
                Return CType(Me("dProgressiveMinDWPoker"),Double)
            End Get
            Set
                Me("dProgressiveMinDWPoker") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property dProgressiveMinLPoker() As Double
            Get
                Return CType(Me("dProgressiveMinLPoker"),Double)
            End Get
            Set
                Me("dProgressiveMinLPoker") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property dProgressiveMinLsPoker() As Double
            Get
                Return CType(Me("dProgressiveMinLsPoker"),Double)
            End Get
            Set
                Me("dProgressiveMinLsPoker") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property dProgressiveMinNormalKeno() As Double
            Get
                Return CType(Me("dProgressiveMinNormalKeno"),Double)
            End Get
            Set
                Me("dProgressiveMinNormalKeno") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property dProgressiveMinSuperBallKeno() As Double
            Get
                Return CType(Me("dProgressiveMinSuperBallKeno"),Double)
            End Get
            Set
                Me("dProgressiveMinSuperBallKeno") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property dNKenoProgressiveCount() As Double
            Get
                Return CType(Me("dNKenoProgressiveCount"),Double)
            End Get
            Set
                Me("dNKenoProgressiveCount") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property dSBKenoProgressiveCount() As Double
            Get
                Return CType(Me("dSBKenoProgressiveCount"),Double)
            End Get
            Set
                Me("dSBKenoProgressiveCount") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property dLPokerProgressiveCount() As Double
            Get
                Return CType(Me("dLPokerProgressiveCount"),Double)
            End Get
            Set
                Me("dLPokerProgressiveCount") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property dDWPokerProgressiveCount() As Double
            Get
                Return CType(Me("dDWPokerProgressiveCount"),Double)
            End Get
            Set
                Me("dDWPokerProgressiveCount") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property dLsPokerProgressiveCount() As Double
            Get
                Return CType(Me("dLsPokerProgressiveCount"),Double)
            End Get
            Set
                Me("dLsPokerProgressiveCount") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property NKTotalKenoWon() As Double
            Get
                Return CType(Me("NKTotalKenoWon"),Double)
            End Get
            Set
                Me("NKTotalKenoWon") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property NKTotalKenoLost() As Double
            Get
                Return CType(Me("NKTotalKenoLost"),Double)
            End Get
            Set
                Me("NKTotalKenoLost") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property NKTotalKenoDealt() As Double
            Get
                Return CType(Me("NKTotalKenoDealt"),Double)
            End Get
            Set
                Me("NKTotalKenoDealt") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property SBTotalKenoWon() As Double
            Get
                Return CType(Me("SBTotalKenoWon"),Double)
            End Get
            Set
                Me("SBTotalKenoWon") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property SBTotalKenoLost() As Double
            Get
                Return CType(Me("SBTotalKenoLost"),Double)
            End Get
            Set
                Me("SBTotalKenoLost") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property SBTotalKenoDealt() As Double
            Get
                Return CType(Me("SBTotalKenoDealt"),Double)
            End Get
            Set
                Me("SBTotalKenoDealt") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property FCTotalKenoWon() As Double
            Get
                Return CType(Me("FCTotalKenoWon"),Double)
            End Get
            Set
                Me("FCTotalKenoWon") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property FCTotalKenoLost() As Double
            Get
                Return CType(Me("FCTotalKenoLost"),Double)
            End Get
            Set
                Me("FCTotalKenoLost") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property FCTotalKenoDealt() As Double
            Get
                Return CType(Me("FCTotalKenoDealt"),Double)
            End Get
            Set
                Me("FCTotalKenoDealt") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property LTotalPokerWon() As Double
            Get
                Return CType(Me("LTotalPokerWon"),Double)
            End Get
            Set
                Me("LTotalPokerWon") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property LTotalPokerLost() As Double
            Get
                Return CType(Me("LTotalPokerLost"),Double)
            End Get
            Set
                Me("LTotalPokerLost") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property LTotalPokerDealt() As Double
            Get
                Return CType(Me("LTotalPokerDealt"),Double)
            End Get
            Set
                Me("LTotalPokerDealt") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property DWTotalPokerWon() As Double
            Get
                Return CType(Me("DWTotalPokerWon"),Double)
            End Get
            Set
                Me("DWTotalPokerWon") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property DWTotalPokerLost() As Double
            Get
                Return CType(Me("DWTotalPokerLost"),Double)
            End Get
            Set
                Me("DWTotalPokerLost") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property DWTotalPokerDealt() As Double
            Get
                Return CType(Me("DWTotalPokerDealt"),Double)
            End Get
            Set
                Me("DWTotalPokerDealt") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property MPTotalPokerWon() As Double
            Get
                Return CType(Me("MPTotalPokerWon"),Double)
            End Get
            Set
                Me("MPTotalPokerWon") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property MPTotalPokerLost() As Double
            Get
                Return CType(Me("MPTotalPokerLost"),Double)
            End Get
            Set
                Me("MPTotalPokerLost") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property MPTotalPokerDealt() As Double
            Get
                Return CType(Me("MPTotalPokerDealt"),Double)
            End Get
            Set
                Me("MPTotalPokerDealt") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property bNewStats() As Boolean
            Get
                Return CType(Me("bNewStats"),Boolean)
            End Get
            Set
                Me("bNewStats") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property bToolTips() As Boolean
            Get
                Return CType(Me("bToolTips"),Boolean)
            End Get
            Set
                Me("bToolTips") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property bSoundEnabled() As Boolean
            Get
                Return CType(Me("bSoundEnabled"),Boolean)
            End Get
            Set
                Me("bSoundEnabled") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property iCountMultipier() As Integer
            Get
                Return CType(Me("iCountMultipier"),Integer)
            End Get
            Set
                Me("iCountMultipier") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property iLuckyBonusCount() As Integer
            Get
                Return CType(Me("iLuckyBonusCount"),Integer)
            End Get
            Set
                Me("iLuckyBonusCount") = value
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
        Friend ReadOnly Property Settings() As Global.MegaKenoPlus.My.MySettings
            Get
                Return Global.MegaKenoPlus.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
